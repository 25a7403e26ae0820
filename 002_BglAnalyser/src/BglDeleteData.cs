/*
 * Holds the delete instructions of one airport: two flags and the runway idents to remove. It is
 * built from a parsed delete sub-record or read back from a cache stream in the order that dump
 * writes.
 */
namespace BglAnalyser
{
    using BglAnalyser;
    using System;
    using System.Collections.Generic;
    using System.IO;

    public class BglDeleteData
    {
        private bool _deleteAllRunways;
        private bool _deleteAllTaxiways;
        private List<string> _runwaysToDelete = new List<string>();

        internal BglDeleteData(AirportDeleteRecord rec)
        {
            _deleteAllRunways = rec.deleteAllRunways;
            _deleteAllTaxiways = rec.deleteAllTaxiways;
            // The record's list object is taken over rather than copied, so both objects see the
            // same idents.
            _runwaysToDelete = rec.runwaysToDelete;
        }

        internal BglDeleteData(BinaryReader stream)
        {
            _deleteAllRunways = stream.ReadBoolean();
            _deleteAllTaxiways = stream.ReadBoolean();
            // The count written by dump tells how many ident strings follow; zero leaves the list
            // empty.
            int count = stream.ReadInt32();
            for (int i = 0; i < count; i++)
            {
                _runwaysToDelete.Add(stream.ReadString());
            }
        }

        internal void dump(BinaryWriter stream)
        {
            stream.Write(_deleteAllRunways);
            stream.Write(_deleteAllTaxiways);
            stream.Write(_runwaysToDelete.Count);
            for (int i = 0; i < _runwaysToDelete.Count; i++)
            {
                stream.Write(_runwaysToDelete[i]);
            }
        }

        public bool deleteAllRunways =>
            _deleteAllRunways;

        public bool deleteAllTaxiways =>
            _deleteAllTaxiways;

        public List<string> runwaysToDelete =>
            _runwaysToDelete;
    }
}
