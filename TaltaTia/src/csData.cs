/*
 * Wraps access to a VistaDB database for callers that set properties, call a method, then read the
 * results. The Fill methods run the SQL property and put the rows in DataOut or DataSetOut.
 * UpdateDataVistaDB and InsertDataVistaDB run the SQL property as a non-query. The SetCommand,
 * SetParameter and Execute methods build and run one parameterized command in three steps, keeping
 * the command and its connection in fields between the calls. Each connection string is the
 * ConnVistaDB prefix with a database file name appended, and the database methods catch their
 * exceptions and leave the message in ErrorReturn instead of throwing. SearchOperatorSQL and
 * SearchValue turn a search operator template into parameter SQL and the matching parameter value.
 */
using System;
using System.Data;
using VistaDB.Provider;

namespace TaltaTia
{
    public class csData
    {
        /// <summary>
        /// Kept for callers through SQLPass; none of the methods here read it.
        /// </summary>
        private string sSQLPass = "";
        /// <summary>
        /// Holds the message of the last caught exception; callers must check it after each call,
        /// since no database method reports failure any other way.
        /// </summary>
        private string sErrorReturn = "";
        private string sDataBaseName = "PCInvXE.vdb3";
        /// <summary>
        /// Used only by FillDataTableVistaDBClean, and no property exposes it.
        /// </summary>
        private string sDataBaseNameClean = "PCInvXEClean.vdb3";
        /// <summary>
        /// Folder prefix of the connection string; each database method appends a file name to it
        /// before it connects.
        /// </summary>
        private string sConnVistaDB = "Data Source = C:\\BackInfo\\Dealership Director USE ME\\Bin\\Data\\";
        private System.Data.DataTable dtDataOut;
        private System.Data.DataSet dsDataOut;
        private string sSQL;
        /// <summary>
        /// Shared by UpdateDataVistaDB, InsertDataVistaDB and the SetCommand and Execute methods; a
        /// successful run sets it to null.
        /// </summary>
        private VistaDBConnection oConn = new VistaDBConnection();
        /// <summary>
        /// The pending command, created by a SetCommand method, filled by the SetParameter methods
        /// and run and cleared by an Execute method.
        /// </summary>
        private VistaDBCommand cmd;
        /// <summary>
        /// Set only by ExecuteInsertSQL, from the RETURN_VALUE parameter that SetCommandInsert
        /// adds.
        /// </summary>
        private int iInsertID;

        public int InsertID
        {
            get { return iInsertID; }
        }
        public string SQLPass
        {
            get { return this.sSQLPass; }
            set { this.sSQLPass = value; }
        }

        public string ErrorReturn
        {
            get { return this.sErrorReturn; }
            set { this.sErrorReturn = value; }
        }

        public string ConnVistaDB
        {
            get { return this.sConnVistaDB; }
            set { this.sConnVistaDB = value; }
        }

        public string DatabaseName
        {
            get { return this.sDataBaseName; }
            set { this.sDataBaseName = value; }
        }

        public DataTable DataOut
        {
            get { return this.dtDataOut; }
            set { this.dtDataOut = value; }
        }

        public DataSet DataSetOut
        {
            get { return this.dsDataOut; }
            set { this.dsDataOut = value; }
        }

        public string SQL
        {
            get { return this.sSQL; }
            set { this.sSQL = value; }
        }

        //Fill datatable
        public void FillDataTableVistaDB()
        {
            try
            {
                // The table is named "FillDate" here and in every other Fill method; DataOut is
                // replaced only after Fill succeeds, so after a failure it still holds the earlier
                // result.
                DataTable dtToFill = new DataTable("FillDate");
                // A fresh local connection is left closed, so the data adapter opens and closes it
                // around Fill without touching the shared oConn.
                VistaDBConnection oConnVistaDB = new VistaDBConnection();
                sConnVistaDB += sDataBaseName;
                oConnVistaDB.ConnectionString = sConnVistaDB;
                VistaDBDataAdapter odaVistaDB = new VistaDBDataAdapter();
                odaVistaDB.SelectCommand = new VistaDBCommand(sSQL, oConnVistaDB);
                odaVistaDB.Fill(dtToFill);
                this.dtDataOut = dtToFill;
                odaVistaDB = null;
                oConnVistaDB = null;
            }
            catch (Exception ErrorInfo)
            {
                this.sErrorReturn = ErrorInfo.Message;
                ErrorInfo = null;
            }
        } //FillDataTableVistaDB
        public void FillDataTableVistaDBClean()
        {
            try
            {
                // Same steps as FillDataTableVistaDB, but against the clean database file.
                DataTable dtToFill = new DataTable("FillDate");
                VistaDBConnection oConnVistaDB = new VistaDBConnection();
                sConnVistaDB += sDataBaseNameClean;
                oConnVistaDB.ConnectionString = sConnVistaDB;
                VistaDBDataAdapter odaVistaDB = new VistaDBDataAdapter();
                odaVistaDB.SelectCommand = new VistaDBCommand(sSQL, oConnVistaDB);
                odaVistaDB.Fill(dtToFill);
                this.dtDataOut = dtToFill;
                odaVistaDB = null;
                oConnVistaDB = null;
            }
            catch (Exception ErrorInfo)
            {
                this.sErrorReturn = ErrorInfo.Message;
                ErrorInfo = null;
            }
        } //FillDataTableVistaDBClean

        //Fill dataset
        public void FillDataSetVistaDB()
        {
            try
            {
                // A DataSet is filled instead of a table, so a batch that returns several results
                // can give several tables in DataSetOut.
                DataSet dsToFill = new DataSet("FillDate");
                VistaDBConnection oConnVistaDB = new VistaDBConnection();
                sConnVistaDB += sDataBaseName;
                oConnVistaDB.ConnectionString = sConnVistaDB;
                VistaDBDataAdapter odaVistaDB = new VistaDBDataAdapter();
                odaVistaDB.SelectCommand = new VistaDBCommand(sSQL, oConnVistaDB);
                odaVistaDB.Fill(dsToFill);
                this.dsDataOut = dsToFill;
                odaVistaDB = null;
                oConnVistaDB = null;
            }
            catch (Exception ErrorInfo)
            {
                this.sErrorReturn = ErrorInfo.Message;
                ErrorInfo = null;
            }
        } //FillDataSetVistaDB

        public void UpdateDataVistaDB()
        {
            try
            {
                // Uses the shared connection, which it opens itself, because ExecuteNonQuery needs
                // an open connection, unlike the data adapter in the Fill methods.
                sConnVistaDB += sDataBaseName;
                oConn.ConnectionString = sConnVistaDB;
                // Made with empty text; the SQL is put in after the connection opens.
                VistaDBCommand cmdVistaDB = new VistaDBCommand("", oConn);
                sSQL.Replace("''", "NULL");
                cmdVistaDB.Connection.Open();
                cmdVistaDB.CommandText = sSQL;
                cmdVistaDB.ExecuteNonQuery();
                cmdVistaDB.Connection.Close();
                cmdVistaDB = null;
                oConn = null;
            }
            catch (Exception ErrorInfo)
            {
                // Closes the shared connection if it is still set, so a failed statement does not
                // leave it open.
                this.sErrorReturn = ErrorInfo.Message;
                if (oConn != null)
                    oConn.Close();
                ErrorInfo = null;
            }
        } //UpdateDataVistaDB

        /// <summary>
        /// First step of a stored procedure insert: opens the connection now and keeps it open
        /// through the SetParameter calls until ExecuteInsertSQL closes it.
        /// </summary>
        public void SetCommandInsert(string sProcedure)
        {
            try
            {
                sConnVistaDB += sDataBaseName;
                oConn.ConnectionString = sConnVistaDB;
                cmd = new VistaDBCommand(sProcedure, oConn);
                cmd.Connection.Open();
                cmd.CommandType = CommandType.StoredProcedure;
                // Adds a return value parameter that receives the procedure's return value, which
                // ExecuteInsertSQL later reads into InsertID.
                VistaDBParameter returnValue = cmd.Parameters.Add("RETURN_VALUE", VistaDB.VistaDBType.Int);
                returnValue.Direction = ParameterDirection.ReturnValue;
            }
            catch (Exception ErrorInfo)
            {
                this.sErrorReturn = ErrorInfo.Message;
                ErrorInfo = null;
            }
            
        } //SetCommandInsert

        /// <summary>
        /// Same as SetCommandInsert but without the return value parameter; ExecuteUpdateSQL runs
        /// the result.
        /// </summary>
        public void SetCommandUpdate(string sProcedure)
        {
            try
            {
                sConnVistaDB += sDataBaseName;
                oConn.ConnectionString = sConnVistaDB;
                cmd = new VistaDBCommand(sProcedure, oConn);
                cmd.Connection.Open();
                cmd.CommandType = CommandType.StoredProcedure;
            }
            catch (Exception ErrorInfo)
            {
                this.sErrorReturn = ErrorInfo.Message;
                ErrorInfo = null;
            }

        }

        /// <summary>
        /// Starts a select that takes its values as parameters: a stored procedure call such as
        /// "sp_Customers_Select @Customer_ID", or a query naming its values as @parameters. Add
        /// them with the SetParameter methods, then call ExecuteSelectSQL, all on this instance.
        /// </summary>
        public void SetCommandSelect(string sSelect)
        {
            // Reuses the update setup to open the connection and create cmd.
            SetCommandUpdate(sSelect);
            // Switching to Text makes the select string run as written, with its @names bound to
            // the parameters that are added next.
            if (cmd != null)
                cmd.CommandType = CommandType.Text;
        }

        /// <summary>
        /// Runs the select begun by SetCommandSelect and keeps its rows in DataOut.
        /// </summary>
        public void ExecuteSelectSQL()
        {
            try
            {
                DataTable dtToFill = new DataTable("FillDate");
                VistaDBDataAdapter odaVistaDB = new VistaDBDataAdapter();
                // Runs the prepared command, whose connection SetCommandSelect already opened, so
                // the connection is closed explicitly afterwards.
                odaVistaDB.SelectCommand = cmd;
                odaVistaDB.Fill(dtToFill);
                this.dtDataOut = dtToFill;
                cmd.Connection.Close();
                oConn = null;
                cmd = null;
            }
            catch (Exception ErrorInfo)
            {
                this.sErrorReturn = ErrorInfo.Message;
                if (oConn != null)
                    oConn.Close();
                ErrorInfo = null;
            }
        } //ExecuteSelectSQL

        /// <summary>
        /// The search operator templates (" Like '%&lt;value&gt;%'", " = '&lt;value&gt;'",
        /// " &gt;= &lt;value&gt;", or a bare operator such as "=") with the parameter @SearchText
        /// in place of the value; SearchValue gives what that parameter holds.
        /// </summary>
        public static string SearchOperatorSQL(string sSearchOperator)
        {
            // A bare operator gets the parameter after it: "=" gives " = @SearchText".
            if (!sSearchOperator.Contains("<value>"))
                return " " + sSearchOperator.Trim() + " @SearchText";
            // The pattern swallows any quotes and the characters around <value> up to a space or
            // quote, so " Like '%<value>%'" gives " Like @SearchText", and " >= <value>" gives "
            // >= @SearchText".
            return System.Text.RegularExpressions.Regex.Replace(sSearchOperator, "'?[^' ]*<value>[^' ]*'?", "@SearchText");
        }

        public static string SearchValue(string sSearchOperator, string sSearchText)
        {
            // Captures the text inside the quotes before and after <value>: " Like '%<value>%'"
            // gives "%" and "%", so the search text "abc" becomes "%abc%".
            System.Text.RegularExpressions.Match mValue = System.Text.RegularExpressions.Regex.Match(sSearchOperator, "'([^']*)<value>([^']*)'");
            // A template without quotes, such as " >= <value>" or a bare operator, passes the
            // search text through unchanged.
            if (!mValue.Success)
                return sSearchText ?? "";
            return mValue.Groups[1].Value + (sSearchText ?? "") + mValue.Groups[2].Value;
        }

        /// <summary>
        /// Each SetParameter method adds one named parameter of the given SqlDbType to cmd, so it
        /// must follow a SetCommand call; if cmd is null, the caught exception's message goes to
        /// ErrorReturn.
        /// </summary>
        public void SetParameterVarChar(string sParameter, string oValue)
        {
            try
            {
                cmd.Parameters.Add(sParameter, System.Data.SqlDbType.VarChar).Value = oValue;
            }
            catch (Exception ErrorInfo)
            {
                this.sErrorReturn = ErrorInfo.Message;
                ErrorInfo = null;
            }
        } //SetParameterVarChar

        public void SetParameterInt(string sParameter, int oValue)
        {
            try
            {
                cmd.Parameters.Add(sParameter, System.Data.SqlDbType.Int).Value = oValue;
            }
            catch (Exception ErrorInfo)
            {
                this.sErrorReturn = ErrorInfo.Message;
                ErrorInfo = null;
            }
        } //SetParameterInt

        public void SetParameterDouble(string sParameter, double oValue)
        {
            try
            {
                cmd.Parameters.Add(sParameter, System.Data.SqlDbType.Float).Value = oValue;
            }
            catch (Exception ErrorInfo)
            {
                this.sErrorReturn = ErrorInfo.Message;
                ErrorInfo = null;
            }
        } //SetParameterDouble

        public void SetParameterDecimal(string sParameter, decimal oValue)
        {
            try
            {
                cmd.Parameters.Add(sParameter, System.Data.SqlDbType.Decimal).Value = oValue;
            }
            catch (Exception ErrorInfo)
            {
                this.sErrorReturn = ErrorInfo.Message;
                ErrorInfo = null;
            }
        } //SetParameterDecimal

        public void SetParameterDateTime(string sParameter, DateTime oValue)
        {
            try
            {
                cmd.Parameters.Add(sParameter, System.Data.SqlDbType.DateTime).Value = oValue;
            }
            catch (Exception ErrorInfo)
            {
                this.sErrorReturn = ErrorInfo.Message;
                ErrorInfo = null;
            }
        } //SetParameterDateTime

        public void SetParameterBit(string sParameter, bool oValue)
        {
            try
            {
                cmd.Parameters.Add(sParameter, System.Data.SqlDbType.Bit).Value = oValue;
            }
            catch (Exception ErrorInfo)
            {
                this.sErrorReturn = ErrorInfo.Message;
                ErrorInfo = null;
            }
        } //SetParameterBit

        /// <summary>
        /// Takes the byte array by ref, but the method only stores it as the parameter value.
        /// </summary>
        public void SetParameterImage(string sParameter, ref byte[] oValue)
        {
            try
            {
                cmd.Parameters.Add(sParameter, System.Data.SqlDbType.Image).Value = oValue;
            }
            catch (Exception ErrorInfo)
            {
                this.sErrorReturn = ErrorInfo.Message;
                ErrorInfo = null;
            }
        } //SetParameterImage

        /// <summary>
        /// Last step of the insert sequence, which must follow SetCommandInsert and the
        /// SetParameter calls on the same instance.
        /// </summary>
        public void ExecuteInsertSQL()
        {
            try
            {
                cmd.ExecuteNonQuery();
                cmd.Connection.Close();
                // The return value parameter is read after the command has run, which is when it
                // holds the procedure's result.
                iInsertID = (int)cmd.Parameters["RETURN_VALUE"].Value;
                oConn = null;
                cmd = null;
            }
            catch (Exception ErrorInfo)
            {
                // Appends instead of replacing, so any message already left by SetCommandInsert or
                // a SetParameter call stays in front of this one.
                this.sErrorReturn += ErrorInfo.Message;
                if (oConn != null)
                    oConn.Close();
                ErrorInfo = null;
            }
        } //ExecuteInsertSQL

        /// <summary>
        /// Last step of the update sequence, which must follow SetCommandUpdate and the
        /// SetParameter calls.
        /// </summary>
        public void ExecuteUpdateSQL()
        {
            try
            {
                cmd.ExecuteNonQuery();
                cmd.Connection.Close();
                oConn = null;
                cmd = null;
            }
            catch (Exception ErrorInfo)
            {
                this.sErrorReturn = ErrorInfo.Message;
                if (oConn != null)
                    oConn.Close();
                ErrorInfo = null;
            }
        } //ExecuteUpdateSQL

        public void InsertDataVistaDB()
        {
            try
            {
                sConnVistaDB += sDataBaseName;
                oConn.ConnectionString = sConnVistaDB;
                VistaDBCommand cmdVistaDB = new VistaDBCommand("", oConn);
                DataTable dtToFill = new DataTable("FillDate");
                sSQL.Replace("''", "NULL");
                cmdVistaDB.Connection.Open();
                cmdVistaDB.CommandText = sSQL;
                cmdVistaDB.ExecuteNonQuery();
                // The identity query runs on the same open connection before it closes, after the
                // insert statement.
                VistaDBDataAdapter odaVistaDB = new VistaDBDataAdapter("SELECT @@IDENTITY", oConn);
                odaVistaDB.Fill(dtToFill);
                this.dtDataOut = dtToFill;
                oConn.Close();
                cmdVistaDB = null;
                oConn = null;
            }
            catch (Exception ErrorInfo)
            {
                // Closes the shared connection if it is still set, so a failed insert does not
                // leave it open.
                this.sErrorReturn = ErrorInfo.Message;
                if (oConn != null)
                    oConn.Close();
                ErrorInfo = null;
            }
        } //InsertDataVistaDB
    } //Class
} //Namespace
