// Stand-in for VistaDB's SQL engine (commercial, not available here): runs the T-SQL-style text
// this program sends on SQLite. It handles Select Top n, @@IDENTITY, INSERT without INTO,
// ';'-separated batches, and stored procedures: CREATE PROCEDURE / DROP PROCEDURE are kept in the
// [database schema] catalog (TypeID 14), and a procedure is called by its bare name with literal
// or @parameter arguments, or by name with named parameters; RETURN fills the RETURN_VALUE slot.
// Procedure bodies are written in SQLite's dialect and read their arguments as @names.
using System;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.Text;
using System.Text.RegularExpressions;
using Mono.Data.Sqlite;

namespace VistaDB.Provider
{
    internal class SqlEngine
    {
        private const int ProcedureTypeID = 14;
        private readonly SqliteConnection oConn;
        private readonly VistaDBParameterCollection oParameters;

        public SqlEngine(SqliteConnection oConnection, VistaDBParameterCollection oCommandParameters)
        {
            oConn = oConnection;
            oParameters = oCommandParameters;
        }

        #region Batches

        public int RunBatch(string sText, List<DataTable> tables)
        {
            int iRows = 0;
            foreach (string sStatement in SplitStatements(sText))
                iRows += RunStatement(sStatement, tables);
            return iRows;
        }

        private int RunStatement(string sStatement, List<DataTable> tables)
        {
            List<Token> tokens = Tokenize(sStatement);
            if (tokens.Count == 0)
                return 0;
            string sFirst = tokens[0].Upper;
            string sSecond = tokens.Count > 1 ? tokens[1].Upper : "";

            if (sFirst == "CREATE" && (sSecond == "PROCEDURE" || sSecond == "PROC"))
                return CreateProcedure(tokens, sStatement);
            if (sFirst == "DROP" && (sSecond == "PROCEDURE" || sSecond == "PROC"))
                return DropProcedure(Unbracket(tokens[2].Text));

            int iName = (sFirst == "EXEC" || sFirst == "EXECUTE") ? 1 : 0;
            if (tokens.Count > iName && tokens[iName].Kind == TokenKind.Word)
            {
                string sDefinition = FindProcedure(Unbracket(tokens[iName].Text));
                if (sDefinition != null)
                    return CallProcedure(sDefinition, ParseArguments(tokens, iName + 1, sStatement), null, tables);
            }

            Dictionary<string, object> values = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
            foreach (VistaDBParameter p in oParameters)
                if (p.Direction != ParameterDirection.ReturnValue)
                    values[p.ParameterName.TrimStart('@')] = p.Value;
            return Execute(Translate(sStatement), values, tables);
        }

        /// <summary>Turns the T-SQL forms the program uses into SQLite's.</summary>
        private static string Translate(string sStatement)
        {
            string sSql = sStatement.Trim();
            Match mTop = Regex.Match(sSql, @"^SELECT\s+TOP\s+\(?(\d+)\)?\s+", RegexOptions.IgnoreCase);
            if (mTop.Success)
                sSql = "SELECT " + sSql.Substring(mTop.Length) + " LIMIT " + mTop.Groups[1].Value;
            sSql = Regex.Replace(sSql, @"^INSERT\s+(?!INTO\b)", "INSERT INTO ", RegexOptions.IgnoreCase);
            sSql = Regex.Replace(sSql, @"@@IDENTITY", "last_insert_rowid()", RegexOptions.IgnoreCase);
            return sSql;
        }

        /// <summary>Runs one SQLite statement; a statement that returns columns adds a table.</summary>
        private int Execute(string sSql, Dictionary<string, object> values, List<DataTable> tables)
        {
            using (SqliteCommand cmd = oConn.CreateCommand())
            {
                cmd.CommandText = sSql;
                foreach (Match m in Regex.Matches(StripLiterals(sSql), @"@(\w+)"))
                {
                    string sName = m.Groups[1].Value;
                    if (cmd.Parameters.Contains("@" + sName))
                        continue;
                    object oValue;
                    values.TryGetValue(sName, out oValue);
                    cmd.Parameters.Add(new SqliteParameter("@" + sName, oValue ?? DBNull.Value));
                }
                using (SqliteDataReader reader = cmd.ExecuteReader())
                {
                    if (reader.FieldCount > 0)
                        tables.Add(ReadTable(reader));
                    return Math.Max(reader.RecordsAffected, 0);
                }
            }
        }

        /// <summary>Column types follow the declared column type (BIT, DECIMAL, FLOAT, DATETIME, ...);
        /// an expression column takes the type its values share.</summary>
        private static DataTable ReadTable(SqliteDataReader reader)
        {
            DataTable dt = new DataTable();
            List<object[]> rows = new List<object[]>();
            while (reader.Read())
            {
                object[] row = new object[reader.FieldCount];
                reader.GetValues(row);
                rows.Add(row);
            }
            for (int i = 0; i < reader.FieldCount; i++)
            {
                string sName = reader.GetName(i);
                string sUnique = sName;
                for (int n = 1; dt.Columns.Contains(sUnique); n++)
                    sUnique = sName + n;
                dt.Columns.Add(sUnique, ColumnType(reader, rows, i));
            }
            foreach (object[] row in rows)
                dt.Rows.Add(row);
            dt.AcceptChanges();
            return dt;
        }

        /// <summary>
        /// Here a column's type comes from the values actually read. A column whose non-null values
        /// share one type takes that type, and longs mixed with doubles become double (for example,
        /// 1 and 2.5 give double). Any other mix becomes string, and only a column with no non-null
        /// values falls back to GetFieldType. A typed ADO.NET provider's reader reports a column's
        /// type from the result schema whatever the rows hold, so here the same query can give a
        /// column another type when its data changes.
        /// </summary>
        private static Type ColumnType(SqliteDataReader reader, List<object[]> rows, int i)
        {
            Type tFound = null;
            foreach (object[] row in rows)
            {
                if (row[i] == null || row[i] is DBNull)
                    continue;
                Type t = row[i].GetType();
                if (tFound == null || tFound == t)
                    tFound = t;
                else if ((tFound == typeof(long) || tFound == typeof(double)) && (t == typeof(long) || t == typeof(double)))
                    tFound = typeof(double);
                else
                    return typeof(string);
            }
            if (tFound != null)
                return tFound;
            Type tDeclared = reader.GetFieldType(i);
            return tDeclared == typeof(object) ? typeof(string) : tDeclared;
        }

        #endregion

        #region Procedures

        public int RunProcedureByName(string sName, List<DataTable> tables)
        {
            string sDefinition = FindProcedure(Unbracket(sName));
            if (sDefinition == null)
                throw new VistaDBException("Stored procedure not found: " + sName);
            Dictionary<string, object> named = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
            VistaDBParameter oReturn = null;
            foreach (VistaDBParameter p in oParameters)
            {
                if (p.Direction == ParameterDirection.ReturnValue)
                    oReturn = p;
                else
                    named[p.ParameterName.TrimStart('@')] = p.Value;
            }
            // Parameters other than the ReturnValue one are only read as inputs, and none of them
            // is written back after the call, whereas an ADO.NET provider sets the final values of
            // Output and InputOutput parameters on the command once a procedure has run.
            return CallProcedure(sDefinition, null, named, tables, oReturn);
        }

        private int CallProcedure(string sDefinition, List<object> positional, Dictionary<string, object> named,
            List<DataTable> tables, VistaDBParameter oReturn = null)
        {
            List<Token> tokens = Tokenize(sDefinition);
            int iAs = tokens.FindIndex(t => t.Upper == "AS");
            if (iAs < 0)
                throw new VistaDBException("Procedure definition has no AS.");

            // Header: CREATE PROCEDURE name @a TYPE [= default], ...
            Dictionary<string, object> values = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
            int iPosition = 0;
            for (int i = 3; i < iAs; i++)
            {
                if (tokens[i].Kind != TokenKind.Parameter)
                    continue;
                string sParam = tokens[i].Text.Substring(1);
                string sType = i + 1 < iAs ? tokens[i + 1].Upper : "";
                object oDefault = DBNull.Value;
                int j = i + 1;
                while (j < iAs && tokens[j].Text != "," && tokens[j].Text != "=" && tokens[j].Kind != TokenKind.Parameter)
                    j++;
                if (j < iAs && tokens[j].Text == "=")
                    oDefault = LiteralValue(tokens[j + 1]);
                object oValue = oDefault;
                if (positional != null && iPosition < positional.Count)
                    oValue = positional[iPosition];
                else if (named != null && named.ContainsKey(sParam))
                    oValue = named[sParam];
                values[sParam] = ConvertTo(oValue, sType);
                iPosition++;
            }

            int iBodyStart = tokens[iAs].End;
            int iBodyEnd = sDefinition.Length;
            if (iAs + 1 < tokens.Count && tokens[iAs + 1].Upper == "BEGIN")
            {
                iBodyStart = tokens[iAs + 1].End;
                Token last = tokens.FindLast(t => t.Upper == "END");
                iBodyEnd = last.Start;
            }

            int iRows = 0;
            foreach (string sStatement in SplitStatements(sDefinition.Substring(iBodyStart, iBodyEnd - iBodyStart)))
            {
                Match mReturn = Regex.Match(sStatement, @"^\s*RETURN\b\s*(.*)$", RegexOptions.IgnoreCase | RegexOptions.Singleline);
                if (mReturn.Success)
                {
                    if (oReturn != null && mReturn.Groups[1].Value.Trim() != "")
                    {
                        List<DataTable> result = new List<DataTable>();
                        Execute("SELECT " + Translate(mReturn.Groups[1].Value), values, result);
                        oReturn.Value = Convert.ToInt32(result[0].Rows[0][0], CultureInfo.InvariantCulture);
                    }
                    break;
                }
                iRows += Execute(Translate(sStatement), values, tables);
            }
            return iRows;
        }

        /// <summary>Arguments as the procedure declares them: text such as a date is read in this machine's culture.</summary>
        private static object ConvertTo(object oValue, string sType)
        {
            if (oValue == null || oValue is DBNull)
                return DBNull.Value;
            string sText = Convert.ToString(oValue, CultureInfo.CurrentCulture);
            switch (sType)
            {
                case "INT": case "INTEGER": case "BIGINT": case "SMALLINT":
                    return oValue is string ? Convert.ToInt64(decimal.Parse(sText, CultureInfo.CurrentCulture)) : Convert.ToInt64(oValue);
                case "BIT":
                    if (oValue is string)
                        return sText == "1" || sText.Equals("True", StringComparison.OrdinalIgnoreCase);
                    return Convert.ToBoolean(oValue);
                case "DECIMAL": case "MONEY": case "NUMERIC":
                    return oValue is string ? decimal.Parse(sText, CultureInfo.CurrentCulture) : Convert.ToDecimal(oValue);
                case "FLOAT": case "REAL":
                    return oValue is string ? double.Parse(sText, CultureInfo.CurrentCulture) : Convert.ToDouble(oValue);
                case "DATETIME": case "DATE":
                    return oValue is string ? DateTime.Parse(sText, CultureInfo.CurrentCulture) : Convert.ToDateTime(oValue);
                default:
                    return oValue is string ? oValue : sText;
            }
        }

        private List<object> ParseArguments(List<Token> tokens, int iStart, string sStatement)
        {
            List<object> args = new List<object>();
            for (int i = iStart; i < tokens.Count; i++)
            {
                if (tokens[i].Text == ",")
                    continue;
                if (tokens[i].Kind == TokenKind.Parameter)
                {
                    VistaDBParameter p = oParameters[tokens[i].Text];
                    args.Add(p == null ? DBNull.Value : p.Value);
                }
                else if (tokens[i].Text == "-" && i + 1 < tokens.Count)
                {
                    args.Add(LiteralValue(new Token(TokenKind.Number, "-" + tokens[i + 1].Text, 0, 0)));
                    i++;
                }
                else
                    args.Add(LiteralValue(tokens[i]));
            }
            return args;
        }

        private static object LiteralValue(Token t)
        {
            switch (t.Kind)
            {
                case TokenKind.String:
                    return t.Text.Substring(1, t.Text.Length - 2).Replace("''", "'");
                case TokenKind.Number:
                    if (t.Text.Contains("."))
                        return decimal.Parse(t.Text, CultureInfo.InvariantCulture);
                    return long.Parse(t.Text, CultureInfo.InvariantCulture);
                default:
                    if (t.Upper == "NULL") return DBNull.Value;
                    if (t.Upper == "TRUE") return true;
                    if (t.Upper == "FALSE") return false;
                    return t.Text;
            }
        }

        private int CreateProcedure(List<Token> tokens, string sStatement)
        {
            string sName = Unbracket(tokens[2].Text);
            EnsureCatalog();
            if (FindProcedure(sName) != null)
                throw new VistaDBException("Stored procedure already exists: " + sName);
            Dictionary<string, object> values = new Dictionary<string, object>();
            values["Name"] = sName;
            values["TypeID"] = ProcedureTypeID;
            values["Definition"] = sStatement.Trim();
            return Execute("INSERT INTO [database schema] (Name, TypeID, Definition) VALUES (@Name, @TypeID, @Definition)", values, new List<DataTable>());
        }

        private int DropProcedure(string sName)
        {
            if (FindProcedure(sName) == null)
                throw new VistaDBException("Stored procedure not found: " + sName);
            Dictionary<string, object> values = new Dictionary<string, object>();
            values["Name"] = sName;
            values["TypeID"] = ProcedureTypeID;
            return Execute("DELETE FROM [database schema] WHERE Name = @Name COLLATE NOCASE AND TypeID = @TypeID", values, new List<DataTable>());
        }

        private void EnsureCatalog()
        {
            Execute("CREATE TABLE IF NOT EXISTS [database schema] (Name NVARCHAR NOT NULL, TypeID INT NOT NULL, Definition NTEXT)",
                new Dictionary<string, object>(), new List<DataTable>());
        }

        /// <summary>The stored definition of a procedure, or null when there is none.</summary>
        private string FindProcedure(string sName)
        {
            List<DataTable> result = new List<DataTable>();
            Execute("SELECT name FROM sqlite_master WHERE type = 'table' AND name = 'database schema'", new Dictionary<string, object>(), result);
            if (result[0].Rows.Count == 0)
                return null;
            Dictionary<string, object> values = new Dictionary<string, object>();
            values["Name"] = sName;
            values["TypeID"] = ProcedureTypeID;
            result.Clear();
            Execute("SELECT Definition FROM [database schema] WHERE Name = @Name COLLATE NOCASE AND TypeID = @TypeID", values, result);
            return result[0].Rows.Count == 0 ? null : result[0].Rows[0][0].ToString();
        }

        #endregion

        #region Text

        private enum TokenKind { Word, String, Number, Parameter, Symbol }

        private class Token
        {
            public Token(TokenKind eKind, string sText, int iStart, int iEnd)
            {
                Kind = eKind; Text = sText; Start = iStart; End = iEnd;
                Upper = sText.ToUpperInvariant();
            }
            public TokenKind Kind;
            public string Text;
            public string Upper;
            public int Start;
            public int End;
        }

        private static List<Token> Tokenize(string s)
        {
            List<Token> tokens = new List<Token>();
            int i = 0;
            while (i < s.Length)
            {
                char c = s[i];
                int iStart = i;
                if (char.IsWhiteSpace(c)) { i++; continue; }
                if (c == '-' && i + 1 < s.Length && s[i + 1] == '-')
                {
                    while (i < s.Length && s[i] != '\n') i++;
                    continue;
                }
                if (c == '/' && i + 1 < s.Length && s[i + 1] == '*')
                {
                    int iClose = s.IndexOf("*/", i + 2, StringComparison.Ordinal);
                    i = iClose < 0 ? s.Length : iClose + 2;
                    continue;
                }
                TokenKind eKind;
                if (c == '\'')
                {
                    i++;
                    while (i < s.Length && !(s[i] == '\'' && (i + 1 >= s.Length || s[i + 1] != '\''))) i += s[i] == '\'' ? 2 : 1;
                    i++;
                    eKind = TokenKind.String;
                }
                else if (c == '[')
                {
                    while (i < s.Length && s[i] != ']') i++;
                    i++;
                    eKind = TokenKind.Word;
                }
                else if (c == '@' || char.IsLetter(c) || c == '_' || c == '#')
                {
                    i++;
                    while (i < s.Length && (char.IsLetterOrDigit(s[i]) || s[i] == '_' || s[i] == '@' || s[i] == '#' || s[i] == '$')) i++;
                    eKind = c == '@' ? TokenKind.Parameter : TokenKind.Word;
                }
                else if (char.IsDigit(c) || (c == '.' && i + 1 < s.Length && char.IsDigit(s[i + 1])))
                {
                    while (i < s.Length && (char.IsDigit(s[i]) || s[i] == '.')) i++;
                    eKind = TokenKind.Number;
                }
                else
                {
                    i++;
                    eKind = TokenKind.Symbol;
                }
                tokens.Add(new Token(eKind, s.Substring(iStart, Math.Min(i, s.Length) - iStart), iStart, Math.Min(i, s.Length)));
            }
            return tokens;
        }

        /// <summary>Splits at top-level ';'. A CREATE PROCEDURE runs to the END that closes its BEGIN.</summary>
        private static List<string> SplitStatements(string s)
        {
            List<string> statements = new List<string>();
            List<Token> tokens = Tokenize(s);
            int iStatementStart = 0;
            int iFirst = 0;
            int iDepth = 0;
            bool bProcedure = false;
            for (int i = 0; i < tokens.Count; i++)
            {
                Token t = tokens[i];
                if (i == iFirst)
                    bProcedure = t.Upper == "CREATE" && i + 1 < tokens.Count && (tokens[i + 1].Upper == "PROCEDURE" || tokens[i + 1].Upper == "PROC");
                if (bProcedure)
                {
                    if (t.Upper == "BEGIN" || t.Upper == "CASE")
                        iDepth++;
                    else if (t.Upper == "END" && --iDepth == 0)
                    {
                        statements.Add(s.Substring(iStatementStart, t.End - iStatementStart));
                        iStatementStart = t.End;
                        iFirst = i + 1;
                        if (i + 1 < tokens.Count && tokens[i + 1].Text == ";")
                        {
                            iStatementStart = tokens[i + 1].End;
                            iFirst = i + 2;
                            i++;
                        }
                    }
                    continue;
                }
                if (t.Text == ";")
                {
                    statements.Add(s.Substring(iStatementStart, t.Start - iStatementStart));
                    iStatementStart = t.End;
                    iFirst = i + 1;
                }
            }
            statements.Add(s.Substring(iStatementStart));
            return statements.FindAll(x => Tokenize(x).Count > 0);
        }

        private static string StripLiterals(string s)
        {
            StringBuilder sb = new StringBuilder();
            int iLast = 0;
            foreach (Token t in Tokenize(s))
            {
                if (t.Kind != TokenKind.String && !(t.Kind == TokenKind.Word && t.Text.StartsWith("[")))
                    continue;
                sb.Append(s, iLast, t.Start - iLast);
                sb.Append(' ');
                iLast = t.End;
            }
            sb.Append(s, iLast, s.Length - iLast);
            return sb.ToString();
        }

        private static string Unbracket(string sName)
        {
            return sName.Trim().TrimStart('[').TrimEnd(']');
        }

        #endregion
    }
}
