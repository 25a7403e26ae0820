/*
 * Builds a throwaway simulator tree for each test: a scenery.cfg, a World layer and an Addon layer
 * with EGLL, and an inactive layer with EGZZ. It then loads the tree through BglFiles.loadAirports
 * in several modes, or file by file through BglFile. Each test rewrites .bgl files as it needs
 * before loading, and Dispose deletes the whole tree. Tests run one at a time because the code
 * under test keeps static state.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using Xunit;

// BglFiles and SzUtils keep their state in static fields.
[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace BglAnalyser.Tests
{
    /// <summary>
    /// The reads behind "Import Scenery": a scenery.cfg with two active layers (listed out of
    /// layer order) and one inactive, each layer a Scenery folder with one .bgl.
    /// </summary>
    public class SceneryImportTests : IDisposable
    {
        /// <summary>
        /// The GUID gives each test instance, and so each test, its own folder.
        /// </summary>
        private readonly string _root = Path.Combine(Path.GetTempPath(), "bgltest-" + Guid.NewGuid().ToString("N"));
        private readonly List<string> _errors = new List<string>();

        private string Fs => Path.Combine(_root, "fs");
        private string Cfg => Path.Combine(_root, "scenery.cfg");
        private string Work => Path.Combine(_root, "work");
        private string WorldBgl => Path.Combine(Fs, "World", "Scenery", "world.bgl");
        private string AddonBgl => Path.Combine(Fs, "Addon", "Scenery", "addon.bgl");

        public SceneryImportTests()
        {
            foreach (string dir in new[] { "World", "Addon", "Off" })
                Directory.CreateDirectory(Path.Combine(Fs, dir, "Scenery"));
            Directory.CreateDirectory(Work);
            // Area.001 comes first but has Layer 2, so the loader must sort by Layer for the
            // add-on to override World. Area.003 is inactive, so EGZZ must never appear.
            File.WriteAllText(Cfg,
                "[General]\r\nTitle=FS World\r\n\r\n" +
                "[Area.001]\r\nTitle=Addon\r\nLocal=Addon\r\nLayer=2\r\nActive=TRUE\r\n\r\n" +
                "[Area.002]\r\nTitle=Default Terrain\r\nLocal=World\r\nLayer=1\r\nActive=TRUE\r\n\r\n" +
                "[Area.003]\r\nTitle=Disabled\r\nLocal=Off\r\nLayer=3\r\nActive=FALSE\r\n");

            // The first runway yields 09L/27R with ILS "ILL" on 09L, and the second yields
            // 09R/27L, which the add-on deletes. Parking spots are (name, type, number, lat, lon,
            // heading).
            new BglWriter()
                .Section(0x03, BglWriter.Airport("EGLL", 51.4775, -0.461389, 25,
                    BglWriter.Runway(9, 1, 27, 2, "ILL", 51.4775, -0.4843, 3902, 50, 89.7f),
                    BglWriter.Runway(9, 2, 27, 1, "", 51.4647, -0.4826, 3660, 50, 269.7f),
                    BglWriter.Parking(Tuple.Create(12, 9, 1, 51.4710, -0.4560, 90f),
                                      Tuple.Create(1, 2, 7, 51.4720, -0.4570, 180f))))
                .Section(0x27, BglWriter.Namelist("EGLL", "EG", "United Kingdom", "England", "London", "Heathrow"))
                .Section(0x13, BglWriter.Ils("EGLL", "EG", "ILL", 110300000, 51.4775, -0.4343, "IILL"))
                .Save(WorldBgl);
            WriteAddon(true);
            new BglWriter()
                .Section(0x03, BglWriter.Airport("EGZZ", 50, 1, 10))
                .Save(Path.Combine(Fs, "Off", "Scenery", "off.bgl"));
        }

        /// <summary>The add-on layer deletes 09R/27L of EGLL (when asked) and adds 05/23.</summary>
        private void WriteAddon(bool withDelete)
        {
            var subrecords = new List<byte[]>();
            // The bytes are primary 9, secondary 27 and a designator byte, which the reader
            // matches to 09R/27L.
            if (withDelete) subrecords.Add(BglWriter.Delete(0, new byte[] { 9, 27, 0x12 }));
            subrecords.Add(BglWriter.Runway(5, 0, 23, 0, "", 51.47, -0.45, 1200, 30, 50f));
            new BglWriter()
                .Section(0x03, BglWriter.Airport("EGLL", 51.4775, -0.461389, 25, subrecords.ToArray()))
                .Save(AddonBgl);
        }

        public void Dispose()
        {
            Directory.Delete(_root, true);
        }

        private DirAirportData Load(BglFiles.LoadMode mode)
        {
            var airports = new DirAirportData();
            // Progress is ignored, and both error callbacks collect into _errors so the tests can
            // assert no errors.
            BglFiles.loadAirports(Cfg, Fs, Work, airports, mode, (total, done) => { }, null, null,
                                  file => _errors.Add("wrong type " + file), (file, err) => _errors.Add(file + ": " + err));
            return airports;
        }

        [Fact]
        public void ImportModeMergesLayersWithoutNamesOrIls()
        {
            // Both passes run the same checks, so the cached result must match the result read
            // from the files.
            for (int pass = 0; pass < 2; pass++) // the second pass is served from the cache
            {
                DirAirportData airports = Load(BglFiles.LoadMode.AirportNoNamesOrILS);

                Assert.Empty(_errors);
                Assert.Equal(new[] { "EGLL" }, airports.Keys);
                BglAirportData egll = airports["EGLL"];
                Assert.Equal(51.4775, egll.lat, 4);
                Assert.Equal(-0.461389, egll.lon, 4);
                // The elevation is written as 25000 mm; 25 m is about 82.02 ft, which gives 82.
                Assert.Equal(82, egll.elevInFt);
                // This mode skips namelists, so the name and city stay empty.
                Assert.Equal("", egll.name);
                Assert.Equal("", egll.city);

                // 09R/27L deleted by the higher layer, 05/23 added by it.
                Assert.Equal(new[] { "05", "09L", "23", "27R" }, egll.RwyIx.Keys);
                BglRunwayData r09L = egll.RwyIx["09L"], r27R = egll.RwyIx["27R"];
                Assert.Equal(9, r09L.number);
                Assert.Equal(27, r27R.number);
                Assert.Equal(89.7, r09L.hdg, 3);
                Assert.Equal(269.7, r27R.hdg, 3);
                // The 3902 m length passes through a float, so a range is checked.
                Assert.InRange(r27R.lengthInMeters, 3901, 3902);
                Assert.Equal("Asphalt", r27R.surfaceStr);
                Assert.True(r09L.hasILS);
                Assert.False(r27R.hasILS);
                // The runway knows it has an ILS, but the frequency stays 0 because this mode
                // reads no ILS records.
                Assert.Equal(0, r09L.ilsFrequency);
                Assert.True(r09L.HasLights);

                Assert.Equal(2, egll.ParkIx.Count);
                // Spot (12, 9, 1) becomes "Gate Medium" number 1, and (1, 2, 7) becomes "Ramp GA
                // Small" number 7, in file order.
                Assert.Equal("Gate Medium", egll.ParkIx[0].type);
                Assert.Equal(1, egll.ParkIx[0].parkNumber);
                Assert.Equal(90, egll.ParkIx[0].hdg, 3);
                Assert.Equal("Ramp GA Small", egll.ParkIx[1].type);
                Assert.Equal(7, egll.ParkIx[1].parkNumber);
                Assert.Equal(51.472, egll.ParkIx[1].lat, 4);
            }

            // A complete load is not served this mode's cache, which lacks the names.
            Assert.Equal("Heathrow", Load(BglFiles.LoadMode.ReadCacheChecked)["EGLL"].name);

            // A changed .bgl is read again instead of the cache.
            WriteAddon(false);
            // Without the delete record, both World runways survive next to 05/23, which gives six
            // ends.
            Assert.Equal(new[] { "05", "09L", "09R", "23", "27L", "27R" },
                         Load(BglFiles.LoadMode.AirportNoNamesOrILS)["EGLL"].RwyIx.Keys);
            Assert.Empty(_errors);
        }

        [Fact]
        public void HigherLayerRunwayAcrossNorthReplacesTheShorterOne()
        {
            // Runway 18/36 at true heading 182 in the default layer, and at 178 and longer in the add-on:
            // both match their numbers within 2 degrees, so the longer one is kept.
            new BglWriter()
                .Section(0x03, BglWriter.Airport("EGLL", 51.4775, -0.461389, 25,
                    BglWriter.Runway(18, 0, 36, 0, "", 51.47, -0.46, 2000, 45, 182f)))
                .Save(WorldBgl);
            new BglWriter()
                .Section(0x03, BglWriter.Airport("EGLL", 51.4775, -0.461389, 25,
                    BglWriter.Runway(18, 0, 36, 0, "", 51.47, -0.46, 3000, 45, 178f)))
                .Save(AddonBgl);

            BglAirportData egll = Load(BglFiles.LoadMode.AirportNoNamesOrILS)["EGLL"];
            Assert.Empty(_errors);
            Assert.Equal(178, egll.RwyIx["18"].hdg, 3);
            // The far end is 178 + 180 = 358, and the length is 3000. Both show the add-on runway
            // won; the World one would give 2 and 2000.
            Assert.Equal(358, egll.RwyIx["36"].hdg, 3);
            Assert.InRange(egll.RwyIx["36"].lengthInMeters, 2999, 3001);
        }

        [Fact]
        public void FileByFileImportGivesNamesAndIlsFrequency()
        {
            // The MFS import reads each .bgl itself and combines after every file.
            var airports = new DirAirportData();
            var names = new DirNamelist();
            var ils = new DirIls();
            foreach (string file in new[] { WorldBgl, AddonBgl })
            {
                // Combining after each file attaches World's names and ILS before the add-on is
                // merged.
                Assert.True(BglFile.extractAirports(file, airports, names, ils));
                BglFile.combineAirportData(airports, names, ils);
            }

            BglAirportData egll = airports["EGLL"];
            Assert.Equal("Heathrow", egll.name);
            Assert.Equal("London", egll.city);
            Assert.Equal("England", egll.state_Prov);
            Assert.Equal("United Kingdom", egll.country);
            Assert.Equal(new[] { "05", "09L", "23", "27R" }, egll.RwyIx.Keys);
            // 110300000 Hz is written and read back as 110.3 MHz.
            Assert.Equal(110.3, egll.RwyIx["09L"].ilsFrequency, 6);
            Assert.Equal(0, egll.RwyIx["27R"].ilsFrequency);
        }
    }
}
