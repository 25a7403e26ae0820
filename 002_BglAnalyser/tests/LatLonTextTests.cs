using System;
using System.Globalization;
using dorronor.Utils;
using Xunit;

namespace BglAnalyser.Tests
{
    /// <summary>
    /// The degree-minute text of 003 that 002 hands out as LatitudeString and LongitudeString,
    /// which the import stores as raw lat/lon after turning '*' into a space and ',' into '.'.
    /// </summary>
    public class LatLonTextTests
    {
        [Fact]
        public void DegreeMinuteTextFollowsTheFormatProvider()
        {
            IFormatProvider old = SzUtils.LatLonFormatProvider;
            try
            {
                SzUtils.LatLonFormatProvider = CultureInfo.InvariantCulture;
                Assert.Equal("N51*28.65'", SzUtils.latFltToStrDegMin(51.4775));
                Assert.Equal("W0*27.68'", SzUtils.lonFltToStrDegMin(-0.461389));
                Assert.Equal("S33*56.77'", SzUtils.latFltToStrDegMin(-33.9461));
                Assert.Equal("E151*05.00'", SzUtils.lonFltToStrDegMin(151.083333));

                SzUtils.LatLonFormatProvider = new CultureInfo("de-DE");
                Assert.Equal("N51*28,65'", SzUtils.latFltToStrDegMin(51.4775));
            }
            finally
            {
                SzUtils.LatLonFormatProvider = old;
            }
        }
    }
}
