/*
 * Writes test .bgl files. Save lays out a 0x38-byte header, a 20-byte entry per section, a 16-byte
 * subsection entry per section, and then every record in the order the sections were added. The
 * static helpers build single records through Record, which puts a 6-byte id and size header in
 * front of the content. Coordinates go through Lon and Lat, and codes through Icao.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Text;

namespace BglAnalyser.Tests
{
    /// <summary>
    /// Builds small .bgl files in the layout the readers of 002 expect: file header, section
    /// pointers, one subsection per section, then the records.
    /// </summary>
    internal class BglWriter
    {
        private readonly List<KeyValuePair<uint, byte[][]>> _sections = new List<KeyValuePair<uint, byte[][]>>();

        public BglWriter Section(uint type, params byte[][] records)
        {
            _sections.Add(new KeyValuePair<uint, byte[][]>(type, records));
            return this;
        }

        public void Save(string path)
        {
            const int headerSize = 0x38;
            // The records begin after the header and both tables. With 3 sections that is 0x38 +
            // 60 + 48 = 164.
            int pos = headerSize + 20 * _sections.Count + 16 * _sections.Count;
            var body = new MemoryStream();
            var w = new BinaryWriter(body);
            // Two fixed ushorts, the header size and 12 zero bytes take 24 (0x18) bytes, so the
            // section count sits at offset 0x14 and the zero fill pads the header to 0x38.
            w.Write((ushort)0x0201); w.Write((ushort)0x1992); w.Write(headerSize);
            w.Write(new byte[12]); w.Write(_sections.Count);
            w.Write(new byte[headerSize - 0x18]);
            for (int i = 0; i < _sections.Count; i++)
            {
                // Each section entry holds its type, a zero, one subsection, the file offset of
                // that subsection's entry and that entry's size of 16.
                w.Write(_sections[i].Key); w.Write(0); w.Write(1);
                w.Write(headerSize + 20 * _sections.Count + 16 * i); w.Write(16);
            }
            foreach (var section in _sections)
            {
                int size = section.Value.Sum(r => r.Length);
                // Each subsection entry holds a zero, the record count, the records' file offset
                // and their total size. Because pos grows by each size in the same order as the
                // writing loop below, each offset lands on its own records.
                w.Write(0); w.Write(section.Value.Length); w.Write(pos); w.Write(size);
                pos += size;
            }
            foreach (var section in _sections)
                foreach (byte[] record in section.Value) w.Write(record);
            File.WriteAllBytes(path, body.ToArray());
        }

        // --- records ---

        public static byte[] Airport(string icao, double lat, double lon, double altMeters, params byte[][] subrecords)
        {
            // The subrecords are written inside the content, so the size that Record computes
            // covers them.
            return Record(3, w =>
            {
                w.Write(new byte[6]);
                w.Write(Lon(lon)); w.Write(Lat(lat)); w.Write((int)(altMeters * 1000));
                w.Write(new byte[12]); w.Write(0f);
                w.Write(Icao(icao) << 5); w.Write(new byte[8]);
                foreach (byte[] sub in subrecords) w.Write(sub);
            });
        }

        public static byte[] Runway(byte primary, byte primaryDesignator, byte secondary, byte secondaryDesignator,
                                    string primaryIls, double lat, double lon, float lengthM, float widthM, float heading)
        {
            return Record(4, w =>
            {
                w.Write((ushort)BglRunwayData.Surface.Asphalt);
                w.Write(primary); w.Write(primaryDesignator); w.Write(secondary); w.Write(secondaryDesignator);
                w.Write(Icao(primaryIls)); w.Write(0u);
                w.Write(Lon(lon)); w.Write(Lat(lat)); w.Write(25000);
                w.Write(lengthM); w.Write(widthM); w.Write(heading);
                w.Write(new byte[6]); w.Write((byte)1); w.Write((byte)0);
            });
        }

        /// <summary>FSX parking list (0x3d); each spot is (name, type, number, lat, lon, heading).</summary>
        public static byte[] Parking(params Tuple<int, int, int, double, double, float>[] spots)
        {
            return Record(0x3d, w =>
            {
                w.Write((ushort)spots.Length);
                foreach (var s in spots)
                {
                    // The name goes in the low byte, the type from bit 8 and the number from bit
                    // 12, since << binds tighter than |. (12, 9, 1) gives 12 + 2304 + 4096 = 6412.
                    w.Write((uint)(s.Item1 | s.Item2 << 8 | s.Item3 << 12));
                    w.Write(20f); w.Write(s.Item6); w.Write(new byte[16]);
                    w.Write(Lon(s.Item5)); w.Write(Lat(s.Item4));
                }
            });
        }

        /// <summary>Delete record (0x33) listing runways as (primary, secondary, designators).</summary>
        public static byte[] Delete(ushort flags, params byte[][] runways)
        {
            return Record(0x33, w =>
            {
                w.Write(flags); w.Write((byte)runways.Length); w.Write(new byte[3]);
                // Each runway entry is a surface byte followed by the caller's bytes.
                foreach (byte[] r in runways) { w.Write((byte)BglRunwayData.Surface.Asphalt); w.Write(r); }
            });
        }

        /// <summary>Namelist (0x27) with one entry: region, country, state, city, airport name.</summary>
        public static byte[] Namelist(string icao, string region, string country, string state, string city, string name)
        {
            var tables = new MemoryStream();
            var t = new BinaryWriter(tables);
            var offsets = new List<int>();
            foreach (string s in new[] { region, country, state, city, name })
            {
                // Offsets count from the start of the record. The 6-byte record header, six
                // ushorts (12) and six ints (24) make 42. Each entry is 4 zero bytes followed by
                // NUL-terminated UTF-8 text.
                offsets.Add(42 + (int)tables.Length);
                t.Write(0); t.Write(Encoding.UTF8.GetBytes(s)); t.Write((byte)0);
            }
            // The sixth offset points at the closing entry, which carries the airport code.
            offsets.Add(42 + (int)tables.Length);
            t.Write((byte)0); t.Write((byte)0); t.Write((ushort)0); t.Write((ushort)0); t.Write((ushort)0);
            t.Write(Icao(icao) << 5); t.Write(new byte[8]);

            return Record(0x27, w =>
            {
                for (int i = 0; i < 6; i++) w.Write((ushort)1);
                foreach (int o in offsets) w.Write(o);
                w.Write(tables.ToArray());
            });
        }

        /// <summary>ILS (0x13, type 4) with its NAME subrecord.</summary>
        public static byte[] Ils(string airport, string region, string ident, int frequencyHz, double lat, double lon, string name)
        {
            return Record(0x13, w =>
            {
                w.Write((byte)4); w.Write((byte)0);
                w.Write(Lon(lon)); w.Write(Lat(lat)); w.Write(0); w.Write(frequencyHz);
                w.Write(20000f); w.Write(0f);
                // The airport code is shifted 11 bits and ORed with the region. A two-letter
                // region is below 38² = 1444, so it fits in the low 11 bits.
                w.Write(Icao(ident) << 5); w.Write(Icao(airport) << 11 | Icao(region));
                byte[] text = Encoding.ASCII.GetBytes(name + "\0");
                // This is the NAME subrecord (0x19). Its size counts its 6-byte header and the
                // text including its NUL.
                w.Write((ushort)0x19); w.Write(6 + text.Length); w.Write(text);
            });
        }

        // --- encodings ---

        private static byte[] Record(ushort id, Action<BinaryWriter> content)
        {
            var ms = new MemoryStream();
            var w = new BinaryWriter(ms);
            content(w);
            byte[] data = ms.ToArray();
            var rec = new MemoryStream();
            var r = new BinaryWriter(rec);
            // The size field counts the 6-byte id and size header as well as the data.
            r.Write(id); r.Write(6 + data.Length); r.Write(data);
            return rec.ToArray();
        }

        /// <summary>
        /// Lon maps -180..180 onto 0..3·2²⁸, so longitude 0 gives 402653184. Lat counts down from
        /// 90, so latitude 0 gives 2²⁸ = 268435456. Both maxima fit in an int.
        /// </summary>
        private static int Lon(double lon) { return (int)Math.Round((lon + 180) * 3 * 0x10000000 / 360.0); }
        private static int Lat(double lat) { return (int)Math.Round((90 - lat) * 2 * 0x10000000 / 180.0); }

        private static uint Icao(string code)
        {
            uint v = 0;
            foreach (char c in code)
                v = v * 38 + (uint)(char.IsDigit(c) ? c - '0' + 2 : c - 'A' + 12);
            return v;
        }
    }
}
