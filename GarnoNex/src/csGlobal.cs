/*
 * Builds a connection string naming a folder under the shared application-data directory, and
 * tests whether an object's text parses as a number or boolean.
 */
using System;

namespace GarnoNex
{
	public class csGlobal 
	{
		private string sConn = "";

		public string Conn
		{
				
			get
			{
				// Each read rebuilds sConn from scratch.
				GetConn();
				return sConn;
			}
		}

		private void GetConn()
		{
			sConn = "Data Source = ";
			sConn += System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonApplicationData);
			sConn += "\\EvraTix\\";
		}

		public bool IsNumeric(object value)
		{
			try
			{
				// NumberStyles.Any also accepts currency symbols, group separators and exponents.
				double.Parse(value.ToString(),System.Globalization.NumberStyles.Any);
				return true;
			}
			catch (System.FormatException)
			{
				return false;
			}
		}

		public bool IsBool(object value)
		{
			try
			{
				// Only "true" or "false", in any case, parse.
				bool.Parse(value.ToString());
				return true;
			}
			catch (System.FormatException)
			{
				return false;
			}
		}
	}
}
