//**********************************************************************
//csProductCategories
//
// Component Description:
// Data Component Module for product categories: the list the grids and
// combos show, and adding or renaming a category.
//**********************************************************************
using System;
using System.Data;

namespace ProductCategories {

	/// <summary>
	/// tblProductCategories: the list (Category_ID, [Category Name]) and one category's insert and
	/// rename.
	/// </summary>
	public class csProductCategories {

		#region Local Variables, Constants and Enums
		DataTable dtProductCategories;
		string sErrorReturn = "";
		long lngCategory_ID = 0;
		string strCategory_Name = "";
		#endregion

		#region Public Methods
		/// <summary>
		/// Category_ID first (hidden by the grids, the combos' ValueMember), then [Category Name].
		/// </summary>
		public DataTable ProductCategories
		{
			get { return dtProductCategories; }
		}

		public string ErrorReturn
		{
			get { return sErrorReturn; }
			set { sErrorReturn = value; }
		}

		public long Category_ID
		{
			get { return lngCategory_ID; }
			set { lngCategory_ID = value; }
		}

		public string Category_Name
		{
			get { return strCategory_Name; }
			set { strCategory_Name = value; }
		}
		#endregion

		#region Methods
		public void SelectProductCategoriesAll()
		{
			string strSQL = "sp_ProductCategories_Select_All";
			GarnoNex.csGlobal clsGlobal = new GarnoNex.csGlobal();
			TaltaTia.csData clsData = new TaltaTia.csData();

			clsData.ConnVistaDB = clsGlobal.Conn.ToString();
			clsData.SQL = strSQL;
			clsData.FillDataTableVistaDB();
			if (clsData.ErrorReturn == "") {
				dtProductCategories = clsData.DataOut;
			}
			else {
				sErrorReturn = clsData.ErrorReturn + " " + strSQL;
			}

			clsData = null;
		}

		/// <summary>
		/// Adds a category named Category_Name and sets Category_ID to the new id.
		/// </summary>
		public void InsertProductCategories()
		{
			GarnoNex.csGlobal clsGlobal = new GarnoNex.csGlobal();
			TaltaTia.csData clsData = new TaltaTia.csData();
			clsData.ConnVistaDB = clsGlobal.Conn.ToString();

			clsData.SetCommandInsert("sp_ProductCategories_Insert");
			clsData.SetParameterVarChar("@Category_Name", this.strCategory_Name);
			clsData.ExecuteInsertSQL();
			if (clsData.ErrorReturn == "") {
				this.Category_ID = clsData.InsertID;
			}
			else {
				this.ErrorReturn = clsData.ErrorReturn;
			}

			clsData = null;
		}

		/// <summary>
		/// Renames the category Category_ID to Category_Name.
		/// </summary>
		public void UpdateProductCategories()
		{
			GarnoNex.csGlobal clsGlobal = new GarnoNex.csGlobal();
			TaltaTia.csData clsData = new TaltaTia.csData();
			clsData.ConnVistaDB = clsGlobal.Conn.ToString();

			clsData.SetCommandUpdate("sp_ProductCategories_Update");
			clsData.SetParameterInt("@Category_ID", Convert.ToInt32(this.lngCategory_ID));
			clsData.SetParameterVarChar("@Category_Name", this.strCategory_Name);
			clsData.ExecuteUpdateSQL();
			if (clsData.ErrorReturn != "") {
				this.ErrorReturn = clsData.ErrorReturn;
			}

			clsData = null;
		}
		#endregion
	}
}
