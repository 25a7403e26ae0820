// Stands in for Devart's SQLite provider (Devart.Data.SQLite.SQLiteDataAdapter, SQLiteCommandBuilder,
// SQLiteDataSet): ADO.NET's own adapter and builder over this provider's commands, which hand on
// to Mono.Data.Sqlite.
using System;
using System.Data;
using System.Data.Common;

namespace Devart.Data.SQLite
{
    public class SQLiteDataAdapter : DbDataAdapter
    {
        public SQLiteDataAdapter() { }

        public SQLiteDataAdapter(string selectCommandText, SQLiteConnection connection)
        {
            SelectCommand = new SQLiteCommand(selectCommandText, connection);
        }

        public new SQLiteCommand SelectCommand
        {
            get { return (SQLiteCommand)base.SelectCommand; }
            set { base.SelectCommand = value; }
        }

        public new SQLiteCommand InsertCommand
        {
            get { return (SQLiteCommand)base.InsertCommand; }
            set { base.InsertCommand = value; }
        }

        public new SQLiteCommand UpdateCommand
        {
            get { return (SQLiteCommand)base.UpdateCommand; }
            set { base.UpdateCommand = value; }
        }

        public new SQLiteCommand DeleteCommand
        {
            get { return (SQLiteCommand)base.DeleteCommand; }
            set { base.DeleteCommand = value; }
        }

        // A command builder fills in missing commands from here.
        public event EventHandler<RowUpdatingEventArgs> RowUpdating;

        protected override void OnRowUpdating(RowUpdatingEventArgs value) => RowUpdating?.Invoke(this, value);
    }

    public class SQLiteCommandBuilder : DbCommandBuilder
    {
        public SQLiteCommandBuilder(SQLiteDataAdapter adapter)
        {
            QuotePrefix = "\"";
            QuoteSuffix = "\"";
            DataAdapter = adapter;
        }

        protected override void ApplyParameterInfo(DbParameter parameter, DataRow row, StatementType statementType, bool whereClause)
        {
            parameter.DbType = (DbType)row[SchemaTableColumn.ProviderType];
        }

        protected override string GetParameterName(int parameterOrdinal) => "@param" + parameterOrdinal;
        protected override string GetParameterName(string parameterName) => "@" + parameterName;
        protected override string GetParameterPlaceholder(int parameterOrdinal) => "@param" + parameterOrdinal;

        protected override void SetRowUpdatingHandler(DbDataAdapter adapter)
        {
            var own = (SQLiteDataAdapter)adapter;
            if (adapter == DataAdapter) own.RowUpdating -= Handler;
            else own.RowUpdating += Handler;
        }

        private void Handler(object sender, RowUpdatingEventArgs e) => RowUpdatingHandler(e);
    }

    public class SQLiteDataSet : DataSet
    {
    }
}
