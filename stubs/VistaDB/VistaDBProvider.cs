// Stand-in for VistaDB.Provider (commercial, not available here): a small working replacement,
// written from this program's calls, that hands the work to SQLite through Mono.Data.Sqlite.
// SqlEngine.cs turns the program's T-SQL-style text and stored procedure calls into SQLite.
using System;
using System.Collections.Generic;
using System.Data;
using Mono.Data.Sqlite;

namespace VistaDB
{
    public enum VistaDBType
    {
        Int
    }
}

namespace VistaDB.Provider
{
    public class VistaDBConnection
    {
        private SqliteConnection oInner;

        public VistaDBConnection() { }
        public VistaDBConnection(string sConnectionString) { ConnectionString = sConnectionString; }

        /// <summary>"Data Source = &lt;folder&gt;\&lt;file&gt;", with Windows separators turned into this machine's.</summary>
        public string ConnectionString { get; set; }

        public ConnectionState State
        {
            get { return oInner == null ? ConnectionState.Closed : oInner.State; }
        }

        internal SqliteConnection Inner { get { return oInner; } }

        public void Open()
        {
            string sFile = (ConnectionString ?? "").Trim();
            int iEquals = sFile.IndexOf('=');
            if (iEquals >= 0 && sFile.Substring(0, iEquals).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase))
                sFile = sFile.Substring(iEquals + 1).Trim();
            sFile = sFile.Replace('\\', System.IO.Path.DirectorySeparatorChar);
            string sDouble = new string(System.IO.Path.DirectorySeparatorChar, 2);
            while (sFile.Contains(sDouble))
                sFile = sFile.Replace(sDouble, System.IO.Path.DirectorySeparatorChar.ToString());
            if (!System.IO.File.Exists(sFile))
                throw new VistaDBException("Database file not found: " + sFile);
            oInner = new SqliteConnection("Data Source=" + sFile);
            oInner.Open();
        }

        public void Close()
        {
            if (oInner != null)
            {
                oInner.Close();
                oInner = null;
            }
        }
    }

    public class VistaDBException : Exception
    {
        public VistaDBException(string sMessage) : base(sMessage) { }
    }

    public class VistaDBParameter
    {
        public VistaDBParameter(string sName, DbType eType)
        {
            ParameterName = sName;
            DbType = eType;
            Direction = ParameterDirection.Input;
        }

        public string ParameterName { get; set; }
        public DbType DbType { get; set; }
        public ParameterDirection Direction { get; set; }
        public object Value { get; set; }
    }

    public class VistaDBParameterCollection : List<VistaDBParameter>
    {
        /// <summary>
        /// The type argument is ignored and every parameter added this way is Int32. This stub's
        /// VistaDBType has only Int, whereas VistaDB's own enum lists many types and its Add gives
        /// the parameter the type passed in.
        /// </summary>
        public VistaDBParameter Add(string sName, VistaDB.VistaDBType eType)
        {
            return Add(sName, DbType.Int32);
        }

        public VistaDBParameter Add(string sName, SqlDbType eType)
        {
            switch (eType)
            {
                case SqlDbType.Int: return Add(sName, DbType.Int32);
                case SqlDbType.Bit: return Add(sName, DbType.Boolean);
                case SqlDbType.Decimal: return Add(sName, DbType.Decimal);
                case SqlDbType.Float: return Add(sName, DbType.Double);
                case SqlDbType.DateTime: return Add(sName, DbType.DateTime);
                case SqlDbType.Image: return Add(sName, DbType.Binary);
                default: return Add(sName, DbType.String);
            }
        }

        private VistaDBParameter Add(string sName, DbType eType)
        {
            VistaDBParameter oParameter = new VistaDBParameter(sName, eType);
            Add(oParameter);
            return oParameter;
        }

        public VistaDBParameter this[string sName]
        {
            get
            {
                string sKey = sName.TrimStart('@');
                return Find(p => p.ParameterName.TrimStart('@').Equals(sKey, StringComparison.OrdinalIgnoreCase));
            }
        }
    }

    public class VistaDBCommand
    {
        private readonly VistaDBParameterCollection oParameters = new VistaDBParameterCollection();

        public VistaDBCommand() { CommandType = CommandType.Text; }
        public VistaDBCommand(string sCommandText, VistaDBConnection oConnection) : this()
        {
            CommandText = sCommandText;
            Connection = oConnection;
        }

        public string CommandText { get; set; }
        public CommandType CommandType { get; set; }
        public VistaDBConnection Connection { get; set; }
        public VistaDBParameterCollection Parameters { get { return oParameters; } }

        public int ExecuteNonQuery()
        {
            return Run(new List<DataTable>());
        }

        /// <summary>Runs the command on its open connection; each result set is added to tables.</summary>
        internal int Run(List<DataTable> tables)
        {
            if (Connection == null || Connection.Inner == null)
                throw new VistaDBException("The connection is not open.");
            SqlEngine oEngine = new SqlEngine(Connection.Inner, oParameters);
            if (CommandType == CommandType.StoredProcedure)
                return oEngine.RunProcedureByName(CommandText.Trim(), tables);
            return oEngine.RunBatch(CommandText ?? "", tables);
        }
    }

    public class VistaDBDataAdapter
    {
        public VistaDBDataAdapter() { }
        public VistaDBDataAdapter(string sSelect, VistaDBConnection oConnection)
        {
            SelectCommand = new VistaDBCommand(sSelect, oConnection);
        }

        public VistaDBCommand SelectCommand { get; set; }

        /// <summary>Fills the table from the first result set; opens and closes the connection when it was closed.</summary>
        public int Fill(DataTable dtFill)
        {
            List<DataTable> tables = RunSelect();
            if (tables.Count == 0)
                return 0;
            dtFill.Merge(tables[0], false, MissingSchemaAction.Add);
            return tables[0].Rows.Count;
        }

        /// <summary>Each result set becomes its own table, named Table, Table1, ...</summary>
        public int Fill(DataSet dsFill)
        {
            List<DataTable> tables = RunSelect();
            int iRows = 0;
            for (int i = 0; i < tables.Count; i++)
            {
                tables[i].TableName = i == 0 ? "Table" : "Table" + i;
                dsFill.Tables.Add(tables[i]);
                iRows += tables[i].Rows.Count;
            }
            return iRows;
        }

        private List<DataTable> RunSelect()
        {
            List<DataTable> tables = new List<DataTable>();
            VistaDBConnection oConnection = SelectCommand.Connection;
            bool bOpened = oConnection.State != ConnectionState.Open;
            if (bOpened)
                oConnection.Open();
            try
            {
                SelectCommand.Run(tables);
            }
            finally
            {
                if (bOpened)
                    oConnection.Close();
            }
            return tables;
        }
    }
}
