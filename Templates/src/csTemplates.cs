//**********************************************************************
//csTemplates
//
// Component Description:
// Data Component Module for the report, invoice and quote templates:
// the templates of one category, and one template by name.
//**********************************************************************
using System;
using System.Data;

namespace Templates {

	/// <summary>
	/// tblTemplates. SelectTemplatesAll lists one category; SelectTemplates finds one template by
	/// name and category and gives its file name and contents.
	/// </summary>
	public class csTemplates {

		#region Local Variables, Constants and Enums
		DataTable dtTemplates;
		string sErrorReturn = "";
		string strTemplate_Name = "";
		string strTemplate_Category = "";
		string strTemplate_File_Name = "";
		string strTemplate_Contents = "";
		#endregion

		#region Public Methods
		/// <summary>
		/// The six columns of tblTemplates in order: Template_ID, Template_Name, Template_Category,
		/// Template_File_Name, Template_Contents, Template_Description. The combos hide all but
		/// column 1 by position.
		/// </summary>
		public DataTable Templates
		{
			get { return dtTemplates; }
		}

		/// <summary>
		/// Empty after a select that worked; each select clears it first.
		/// </summary>
		public string ErrorReturn
		{
			get { return sErrorReturn; }
			set { sErrorReturn = value; }
		}

		public string Template_Name
		{
			get { return strTemplate_Name; }
			set { strTemplate_Name = value; }
		}

		/// <summary>
		/// "Report", "Invoice" or "Quote". Callers of SelectTemplatesAll pass it wrapped in single
		/// quotes ("'Report'"); the quotes are taken off before it is used.
		/// </summary>
		public string Template_Category
		{
			get { return strTemplate_Category; }
			set { strTemplate_Category = value; }
		}

		public string Template_File_Name
		{
			get { return strTemplate_File_Name; }
		}

		public string Template_Contents
		{
			get { return strTemplate_Contents; }
		}
		#endregion

		#region Private Functions
		/// <summary>
		/// The value without the single quotes the callers wrap it in: "'Report'" gives "Report".
		/// </summary>
		private static string Unquote(string sValue)
		{
			string sText = (sValue ?? "").Trim();
			if (sText.Length >= 2 && sText.StartsWith("'") && sText.EndsWith("'")) {
				sText = sText.Substring(1, sText.Length - 2);
			}
			return sText;
		}
		#endregion

		#region Methods
		/// <summary>
		/// Fills Templates with the templates of Template_Category, by name.
		/// </summary>
		public void SelectTemplatesAll()
		{
			GarnoNex.csGlobal clsGlobal = new GarnoNex.csGlobal();
			TaltaTia.csData clsData = new TaltaTia.csData();
			sErrorReturn = "";

			clsData.ConnVistaDB = clsGlobal.Conn.ToString();
			clsData.SetCommandSelect("sp_Templates_Select_All @Template_Category");
			clsData.SetParameterVarChar("@Template_Category", Unquote(this.strTemplate_Category));
			clsData.ExecuteSelectSQL();
			if (clsData.ErrorReturn == "") {
				dtTemplates = clsData.DataOut;
			}
			else {
				sErrorReturn = clsData.ErrorReturn;
			}

			clsData = null;
		}

		/// <summary>
		/// Finds the template named Template_Name in Template_Category and fills Template_File_Name
		/// and Template_Contents; when there is none, ErrorReturn says so and both are empty.
		/// </summary>
		public void SelectTemplates()
		{
			GarnoNex.csGlobal clsGlobal = new GarnoNex.csGlobal();
			TaltaTia.csData clsData = new TaltaTia.csData();
			string sCategory = Unquote(this.strTemplate_Category);
			sErrorReturn = "";
			strTemplate_File_Name = "";
			strTemplate_Contents = "";

			clsData.ConnVistaDB = clsGlobal.Conn.ToString();
			clsData.SetCommandSelect("sp_Templates_Select @Template_Name, @Template_Category");
			clsData.SetParameterVarChar("@Template_Name", this.strTemplate_Name);
			clsData.SetParameterVarChar("@Template_Category", sCategory);
			clsData.ExecuteSelectSQL();
			if (clsData.ErrorReturn == "") {
				dtTemplates = clsData.DataOut;
				if (dtTemplates.Rows.Count > 0) {
					DataRow drTemp = dtTemplates.Rows[0];
					strTemplate_File_Name = drTemp["Template_File_Name"].ToString();
					strTemplate_Contents = drTemp["Template_Contents"].ToString();
				}
				else {
					sErrorReturn = "There is no " + sCategory + " template named '" + this.strTemplate_Name + "'.";
				}
			}
			else {
				sErrorReturn = clsData.ErrorReturn;
			}

			clsData = null;
		}
		#endregion
	}
}
