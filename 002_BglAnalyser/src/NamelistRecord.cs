/*
 * Builds a DirNamelist from a namelist record. The header supplies counts and offsets, relative to
 * the record start, for five string tables and one ICAO table. extractNamelist reads the five
 * tables into lists, then for each ICAO entry looks up five names by index and adds them under the
 * decoded ICAO code. The constructor only keeps the reader, so the reader must sit at the record
 * start when extractNamelist is called. Afterwards the reader is left just past the last ICAO
 * entry.
 */
using System.Collections.Generic;
using System.IO;
using System.Text;

namespace BglAnalyser
{
    class NamelistRecord
    {
        /// <summary>
        /// Number of name strings stored per ICAO entry.
        /// </summary>
        public const int NrValueStrings = 5;

        #region Constructor/Destructor

        /// <summary>
        /// Creates a namelist record reader.
        /// Assumes the BinaryReader is already positioned at begin of the namelist record.
        /// </summary>
        /// <param name="reader">Reader.</param>
        public NamelistRecord(BinaryReader reader)
        {
            _reader = reader;
        }

        /// <summary>
        /// Extracts the namelist.
        /// </summary>
        public void extractNamelist(DirNamelist namelist)
        {
            var regions = new List<string>();
            var countries = new List<string>();
            var states = new List<string>();
            var cities = new List<string>();
            var airports = new List<string>();

            // Captured before the header because every table offset counts from here; for example,
            // start 1000 and offsetRegions 0x40 give position 1064.
            long start = _reader.BaseStream.Position;
            NamelistRecordHeader header = new NamelistRecordHeader(_reader);

            _reader.BaseStream.Seek(start + header.offsetRegions, SeekOrigin.Begin);
            decompileStringList(regions, _reader, header.nrRegions);

            _reader.BaseStream.Seek(start + header.offsetContries, SeekOrigin.Begin);
            decompileStringList(countries, _reader, header.nrContries);

            _reader.BaseStream.Seek(start + header.offsetStates, SeekOrigin.Begin);
            decompileStringList(states, _reader, header.nrStates);

            _reader.BaseStream.Seek(start + header.offsetCities, SeekOrigin.Begin);
            decompileStringList(cities, _reader, header.nrCities);

            _reader.BaseStream.Seek(start + header.offsetAiports, SeekOrigin.Begin);
            decompileStringList(airports, _reader, header.nrAiports);

            _reader.BaseStream.Seek(start + header.offsetIcaos, SeekOrigin.Begin);
            // Entries follow each other, so one seek serves the whole loop; each
            // NamelistRecordICAO consumes 20 bytes.
            for (int nrIcao = 0; nrIcao < header.nrIcaos; nrIcao++)
            {
                var names = new string[NamelistRecord.NrValueStrings];
                var record = new NamelistRecordICAO(_reader);

                // An index beyond its table's count throws ArgumentOutOfRangeException from the
                // list indexer.
                var region = regions[record.indexRegion];
                var country = countries[record.indexCountry];
                var state = states[record.indexState];
                var city = cities[record.indexCity];
                var airport = airports[record.indexAirport];
                var icao = record.icao;

                // Position in the array carries the meaning: 0 is region, 1 country, 2 state, 3
                // city and 4 airport.
                names[0] = region;
                names[1] = country;
                names[2] = state;
                names[3] = city;
                names[4] = airport;

                namelist.Add(icao, names);
            }
        }
        #endregion // Methods (public)
        #region Methods (private)

        /// <summary>
        /// Decompiles a stream of an arry of string offsets.
        /// The stream gives offset to each string.
        /// </summary>
        /// <param name="listToFill">List to fill.</param>
        /// <param name="reader">Reader. The position is already positioned at begin of the array of ofsets.</param>
        /// <param name="nrStrings">Nr strings</param>
        private void decompileStringList(List<string> listToFill, BinaryReader reader, ushort nrStrings)
        {
            var offsets = new List<uint>();
            for (ushort nrString = 0; nrString < nrStrings; nrString++)
            {
                offsets.Add(reader.ReadUInt32());
            }

            // String offsets count from the end of the offset array: with 3 strings and the array
            // at 500, the base is 512 and offset 7 points to 519.
            var start = reader.BaseStream.Position;
            foreach (var offset in offsets)
            {
                reader.BaseStream.Seek(start + offset, SeekOrigin.Begin);
                var lString = new StringBuilder();
                char value;
                // There is no length bound, so a missing NUL reads on until the stream ends and
                // ReadChar throws.
                while ((value = reader.ReadChar()) != 0)
                {
                    lString.Append(value);
                }
                listToFill.Add(lString.ToString());
            }
        }

        #endregion // Methods (private)

        #region Fields

        protected BinaryReader _reader;

        #endregion // Fields

    }
}
