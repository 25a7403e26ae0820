/*
 * Holds an ILS's airport code, ILS code and frequency, taken either from a parsed record header or
 * from a cached stream; dump writes the three fields in the order the stream constructor reads
 * them.
 */
using System.IO;

namespace BglAnalyser
{
    public class IlsData
    {
        protected string _icaoAirport;
        protected string _icaoIls;
        protected double _frequency;

        internal IlsData(IlsRecordHeader ils)
        {
            _icaoAirport = ils.airportIcao;
            _icaoIls = ils.ilsIcao;
            _frequency = ils.frequency;
        }

        #region dump/load
        internal IlsData(BinaryReader stream)
        {
            _icaoAirport = stream.ReadString();
            _icaoIls = stream.ReadString();
            _frequency = stream.ReadDouble();
        }
        internal void dump(BinaryWriter stream)
        {
            stream.Write(_icaoAirport);
            stream.Write(_icaoIls);
            stream.Write(_frequency);
        }
        #endregion

        public string airport { get { return _icaoAirport; } }
        public string ILS { get { return _icaoIls; } }
        /// <summary>
        /// Used as the DirIls key, e.g. airport "AAA" and ILS "IBB" give "AAA_IBB".
        /// </summary>
        public string airport_ILS { get { return _icaoAirport + "_" + _icaoIls; } }
        public double frequency { get { return _frequency; } }
    }
}
