//**********************************************************************
//csProducts
//
// Component Description:
// Data Component Module for products maintenance.
//**********************************************************************
using System;
using System.Data;
using System.Windows.Forms;

namespace Products {

	/// <summary>
	/// Summary description for csProductSearch.
	/// </summary>
	public class csProductSearch {

		#region Local Variables, Constants and Enums
		DataTable dtProductSearch;
		bool bActive = false;
        /// <summary>
        /// The bService and bProduct flags work as a pair when the query is built: only one of them
        /// set adds a Service filter, and both set or both clear adds none.
        /// </summary>
        bool bService = false;
        bool bProduct = false;
		private string sErrorReturn = "";
		/// <summary>
		/// Kept as text because it is pasted straight after "Select Top". The value "All" is
		/// swapped for a very large count when the query is built.
		/// </summary>
		private string sRecords = "25";							//Records to be returned
		private string sSearchBy = "Product_Name";				//Return Products with first;
		/// <summary>
		/// A template in which the placeholder &lt;value&gt; is replaced by the search text with
		/// its quotes doubled, so any operator string that holds the placeholder can be used.
		/// </summary>
		private string sSearchOperator = " Like '%<value>%'";	//Return Products with op - Like, Not Like, Greater, Less, Equals;
		private string sSearchText = "";						//Return Products with text;
		private string sSearchOrderBy = "Product_Name";			//Sort Options
		#endregion

		#region Public Methods
		/// <summary>
		/// Write-only, and read once per query build: when true, only rows whose Status is 'Active'
		/// are returned.
		/// </summary>
		public bool Active
		{
			set {bActive = value; }
		}

        public bool Service {
            set { bService = value; }
        }

        public bool Product {
            set { bProduct = value; }
        }

		/// <summary>
		/// Pass a number as text or "All". Once "All" has been used, the setter is called again
		/// with the large count, so that count stays for later searches.
		/// </summary>
		public string Records
		{
			set {sRecords = value; }
		}

		public string SearchBy
		{
			set {sSearchBy = value; }
		}

		public string SearchOperator
		{
			set {sSearchOperator = value; }
		}

		public string SearchText
		{
			set {sSearchText = value; }
		}

		public string SearchOrderBy
		{
			set {sSearchOrderBy = value; }
		}

		/// <summary>
		/// Holds the table from whichever of SearchProducts or ProductDrop last succeeded. It is
		/// null until one of them succeeds.
		/// </summary>
		public DataTable ProductSearch
		{
			get { return dtProductSearch;}
		}

		/// <summary>
		/// Only ever appended to by a failed call and never cleared here, so a message can remain
		/// after a later successful search.
		/// </summary>
		public string ErrorReturn
		{
			get { return sErrorReturn;}
		}
		#endregion

		#region SqlParameters
		/// <summary>
		/// Builds the full search statement from the current settings on every read. It gives the
		/// Top clause, the fixed column list with display aliases, the join to categories, the
		/// WHERE condition from SearchBy plus the filled operator template, the optional filters
		/// and the ORDER BY.
		/// </summary>
		private string ReturnProductSearch {
            get {
                // "All" is written back through the Records setter rather than a local. The field
                // therefore holds "1000000000" after the first build, and the string compare no
                // longer matches.
                if (sRecords == "All") {
                    Records = "1000000000";
                }
                string strSQL = "";
                strSQL = strSQL + "Select Top " + sRecords;
                strSQL = strSQL + "    Product_ID ";
                // Adds a constant False column named Selected to every returned row, ahead of the
                // product data.
                strSQL = strSQL + "    , False as [Selected] ";
                strSQL = strSQL + "    , Product_Number as [Product Number] ";
                strSQL = strSQL + "    , SKU ";
                strSQL = strSQL + "    , Product_Name as [Product Name] ";
                strSQL = strSQL + "    , Description ";
                strSQL = strSQL + "    , Category_Name as [Category] ";
                strSQL = strSQL + "    , Stock ";
                strSQL = strSQL + "    , Price ";
                strSQL = strSQL + "    , Bin_Location as [Location] ";
                strSQL = strSQL + "From tblProducts ";
                // A left outer join keeps products that have no matching category. Their Category
                // column comes back empty instead of the row being dropped.
                strSQL = strSQL + "Left Outer Join tblProductCategories On tblProductCategories.Category_ID = tblProducts.Category_ID ";
                // Doubles single quotes so the text cannot end the SQL string literal. A null
                // search text becomes empty. Example: SearchBy "SKU", text "O'Neil" and the
                // default operator give "WHERE SKU Like '%O''Neil%'".
                string sSafeText = (sSearchText ?? "").Replace("'", "''");
                // SearchBy and the operator are inserted as given, so they must form valid SQL
                // together. With an empty search text the default operator becomes Like '%%',
                // which matches every non-null value.
                strSQL = strSQL + "WHERE " + sSearchBy.ToString() + sSearchOperator.Replace("<value>", sSafeText);
                if (bActive) {
                    strSQL = strSQL + " And Status = 'Active'";
                }
                // Product only gives non-service rows, Service only gives service rows, and when
                // both or neither are set no Service filter is added.
                if (bProduct && !bService) {
                    strSQL = strSQL + " And Service = False";
                }
                if (bService && !bProduct) {
                    strSQL = strSQL + " And Service = True";
                }
                strSQL = strSQL + " ORDER BY " + sSearchOrderBy;
                return strSQL;
            }
        }
        #endregion

		#region Methods
		/// <summary>
		/// Runs the built statement through the data helper. On success the result replaces
		/// ProductSearch. On failure ProductSearch keeps its old table and the SQL text is appended
		/// to the error for diagnosis.
		/// </summary>
		public void SearchProducts()
		{
			String strSQL = ReturnProductSearch;
            GarnoNex.csGlobal clsGlobal = new GarnoNex.csGlobal();

            TaltaTia.csData clsData = new TaltaTia.csData();

            // The connection string is read from a new global settings object on every call, so
            // each search uses whatever connection that object holds at the time.
            clsData.ConnVistaDB = clsGlobal.Conn.ToString();
            clsData.SQL = strSQL;
            clsData.FillDataTableVistaDB();
            if (clsData.ErrorReturn == "") {
                dtProductSearch = clsData.DataOut;
            }
            else {
                sErrorReturn = clsData.ErrorReturn + " " + strSQL;
            }

            clsData = null;
		}

        /// <summary>
        /// Runs the stored procedure named below with no parameters. It fills the same table field
        /// as SearchProducts, so the two calls overwrite each other's result.
        /// </summary>
        public void ProductDrop()
        {
			string strSQL = "sp_Products_Select_DropDown";
            GarnoNex.csGlobal clsGlobal = new GarnoNex.csGlobal();

            TaltaTia.csData clsData = new TaltaTia.csData();

            clsData.ConnVistaDB = clsGlobal.Conn.ToString();
            clsData.SQL = strSQL;
            clsData.FillDataTableVistaDB();
            if (clsData.ErrorReturn == "")
            {
                dtProductSearch = clsData.DataOut;
            }
            else
            {
                sErrorReturn = clsData.ErrorReturn + " " + strSQL;
            }

            clsData = null;
		}
		#endregion
	}

	/// <summary>
	/// Summary description for csProducts.
	/// </summary>
	public class csProducts {
		
		#region Local Variables, Constants and Enums
		/// <summary>
		/// Filled by SelectProducts with the raw result rows. Its first row also sets the
		/// individual field values below.
		/// </summary>
		DataTable dtProducts;
		string sErrorReturn = "";
		/// <summary>
		/// Zero until set by the caller or by InsertProducts, which writes back the new identity.
		/// </summary>
		long lngProduct_ID = 0;
		long lngCategory_ID = 0;
		/// <summary>
		/// New objects default to Active, so InsertProducts sends 'Active' unless the caller
		/// changes it.
		/// </summary>
		string strStatus = "Active";
		string strProduct_Number = "";
		string strProduct_Name = "";
		string strSKU = "";
		string strDescription = "";
		long lngStock = 0;
		long lngLow_Limit = 0;
		decimal decPrice = 0;
		decimal decCost = 0;
		decimal decShipping =0;
		bool blTaxable = false;
		bool blTaxable2 = false;
		bool blService = false;
		string strPrivate_Notes = "";
		string strBin_Location = "";
		#endregion
		
		#region Public Methods
		public DataTable Products
		{
			get { return dtProducts;}
			set { dtProducts = value;}
		}

		/// <summary>
		/// Settable by callers so they can reset it. The methods below only assign it on failure
		/// and never clear it.
		/// </summary>
		public string ErrorReturn
		{
			get { return sErrorReturn;}
			set { sErrorReturn = value;}
		}

		public long Product_ID
		{
			get { return lngProduct_ID;}
			set { lngProduct_ID = value;}
		}

		public long Category_ID
		{
			get { return lngCategory_ID;}
			set { lngCategory_ID = value;}
		}

		public string Status
		{
			get { return strStatus;}
			set { strStatus = value;}
		}

		public string Product_Number
		{
			get { return strProduct_Number;}
			set { strProduct_Number = value;}
		}

		public string Product_Name
		{
			get { return strProduct_Name;}
			set { strProduct_Name = value;}
		}

		public string SKU
		{
			get { return strSKU;}
			set { strSKU = value;}
		}

		public string Description
		{
			get { return strDescription;}
			set { strDescription = value;}
		}

		public long Stock
		{
			get { return lngStock;}
			set { lngStock = value;}
		}

		public long Low_Limit
		{
			get { return lngLow_Limit;}
			set { lngLow_Limit = value;}
		}

		public decimal Price
		{
			get { return decPrice;}
			set { decPrice = value;}
		}

		public decimal Cost
		{
			get { return decCost;}
			set { decCost = value;}
		}

		public decimal Shipping
		{
			get { return decShipping;}
			set { decShipping = value;}
		}

		public bool Taxable
		{
			get { return blTaxable;}
			set { blTaxable = value;}
		}

		public bool Taxable2
		{
			get { return blTaxable2;}
			set { blTaxable2 = value;}
		}

		public bool Service
		{
			get { return blService;}
			set { blService = value;}
		}

		public string Private_Notes
		{
			get { return strPrivate_Notes;}
			set { strPrivate_Notes = value;}
		}

		public string Bin_Location
		{
			get { return strBin_Location;}
			set { strBin_Location = value;}
		}
		#endregion
		
		#region Methods
		/// <summary>
		/// Loads a single product by Product_ID into the fields. The ID is appended as text after
		/// the procedure name, so ID 42 gives "sp_Products_Select 42".
		/// </summary>
		public void SelectProducts()
		{
			string strSQL = "sp_Products_Select " + Product_ID;
            GarnoNex.csGlobal clsGlobal = new GarnoNex.csGlobal();

			TaltaTia.csData clsData = new TaltaTia.csData();
			DataRow drTemp;

            clsData.ConnVistaDB = clsGlobal.Conn.ToString();
            clsData.SQL = strSQL;
            clsData.FillDataTableVistaDB();

            if (clsData.ErrorReturn == "") {
                dtProducts = clsData.DataOut;
                // With no rows returned, the fields keep their current values and nothing signals
                // that the product was not found.
                if (dtProducts.Rows.Count > 0) {
                    drTemp = dtProducts.Rows[0];
                    // A DBNull column gives "" from ToString, so a null or empty column leaves
                    // that field at its previous or default value rather than clearing it.
                    if (drTemp["Category_ID"].ToString() != "") {
                        this.Category_ID = Convert.ToInt64(drTemp["Category_ID"].ToString() );
                    }
                    if (drTemp["Status"].ToString() != "") {
                        this.Status = drTemp["Status"].ToString() ;
                    }
                    if (drTemp["Product_Number"].ToString() != "") {
                        this.Product_Number = drTemp["Product_Number"].ToString() ;
                    }
                    if (drTemp["Product_Name"].ToString() != "") {
                        this.Product_Name = drTemp["Product_Name"].ToString() ;
                    }
                    if (drTemp["SKU"].ToString() != "") {
                        this.SKU = drTemp["SKU"].ToString() ;
                    }
                    if (drTemp["Description"].ToString() != "") {
                        this.Description = drTemp["Description"].ToString() ;
                    }
                    if (drTemp["Stock"].ToString() != "") {
                        // The text is converted back to a number, so a value such as "12" becomes
                        // 12. Text that is not numeric throws a FormatException.
                        this.Stock = Convert.ToInt64(drTemp["Stock"].ToString());
                    }
                    if (drTemp["Low_Limit"].ToString() != "") {
                        this.Low_Limit = Convert.ToInt64(drTemp["Low_Limit"].ToString());
                    }
                    if (drTemp["Price"].ToString() != "") {
                        this.Price = Convert.ToDecimal(drTemp["Price"].ToString());
                    }
                    if (drTemp["Cost"].ToString() != "") {
                        this.Cost = Convert.ToDecimal(drTemp["Cost"].ToString());
                    }
                    if (drTemp["Shipping"].ToString() != "") {
                        this.Shipping = Convert.ToDecimal(drTemp["Shipping"].ToString());
                    }
                    if (drTemp["Taxable"].ToString() != "") {
                        // Convert.ToBoolean on a string accepts only "True" or "False" in any
                        // letter case. Other text throws a FormatException.
                        this.Taxable = Convert.ToBoolean(drTemp["Taxable"].ToString());
                    }
                    if (drTemp["Taxable2"].ToString() != "") {
                        this.Taxable2 = Convert.ToBoolean(drTemp["Taxable2"].ToString());
                    }
                    if (drTemp["Service"].ToString() != "") {
                        this.Service = Convert.ToBoolean(drTemp["Service"].ToString());
                    }
                    if (drTemp["Private_Notes"].ToString() != "") {
                        this.Private_Notes = drTemp["Private_Notes"].ToString() ;
                    }
                    if (drTemp["Bin_Location"].ToString() != "") {
                        this.Bin_Location = drTemp["Bin_Location"].ToString() ;
					}
                }
            }
            else {
                this.ErrorReturn = clsData.ErrorReturn;
            }

			clsData = null;
		}

		/// <summary>
		/// Writes every field to the update procedure, including ones the caller never set, so they
		/// are saved with their current or default values.
		/// </summary>
		public void UpdateProducts()
		{
            GarnoNex.csGlobal clsGlobal = new GarnoNex.csGlobal();

			TaltaTia.csData clsData = new TaltaTia.csData();
            clsData.ConnVistaDB = clsGlobal.Conn.ToString();

			clsData.SetCommandUpdate("sp_Products_Update");
			// The long fields are narrowed to int. An ID, category, stock or limit outside the
			// Int32 range throws an OverflowException before anything is executed.
			clsData.SetParameterInt("@Product_ID" , Convert.ToInt32(this.lngProduct_ID));
			clsData.SetParameterInt("@Category_ID" , Convert.ToInt32(this.lngCategory_ID));
			clsData.SetParameterVarChar("@Status" , this.strStatus );
			clsData.SetParameterVarChar("@Product_Number" , this.strProduct_Number );
			clsData.SetParameterVarChar("@Product_Name" , this.strProduct_Name );
			clsData.SetParameterVarChar("@SKU" , this.strSKU );
			clsData.SetParameterVarChar("@Description" , this.strDescription );
			clsData.SetParameterInt("@Stock" , Convert.ToInt32(this.lngStock));
			clsData.SetParameterInt("@Low_Limit" , Convert.ToInt32(this.lngLow_Limit));
			clsData.SetParameterDecimal("@Price" , Convert.ToDecimal(this.decPrice) );
			clsData.SetParameterDecimal("@Cost" , Convert.ToDecimal(this.decCost) );
			clsData.SetParameterDecimal("@Shipping" , Convert.ToDecimal(this.decShipping) );
			clsData.SetParameterBit("@Taxable" , Convert.ToBoolean(this.blTaxable) );
			clsData.SetParameterBit("@Taxable2" , Convert.ToBoolean(this.blTaxable2) );
			clsData.SetParameterBit("@Service" , Convert.ToBoolean(this.blService) );
			clsData.SetParameterVarChar("@Private_Notes" , this.strPrivate_Notes );
			clsData.SetParameterVarChar("@Bin_Location" , this.strBin_Location );
			clsData.ExecuteUpdateSQL();
			if (clsData.ErrorReturn != "")
			{
				this.ErrorReturn = clsData.ErrorReturn;
			}

			clsData = null;
		}

		/// <summary>
		/// Sends the same parameter set as UpdateProducts, including the current Product_ID, to the
		/// insert procedure.
		/// </summary>
		public void InsertProducts()
		{
            GarnoNex.csGlobal clsGlobal = new GarnoNex.csGlobal();

            TaltaTia.csData clsData = new TaltaTia.csData();
            clsData.ConnVistaDB = clsGlobal.Conn.ToString();

			clsData.SetCommandInsert("sp_Products_Insert");
			clsData.SetParameterInt("@Product_ID" , Convert.ToInt32(this.lngProduct_ID));
			clsData.SetParameterInt("@Category_ID" , Convert.ToInt32(this.lngCategory_ID));
			clsData.SetParameterVarChar("@Status" , this.strStatus );
			clsData.SetParameterVarChar("@Product_Number" , this.strProduct_Number );
			clsData.SetParameterVarChar("@Product_Name" , this.strProduct_Name );
			clsData.SetParameterVarChar("@SKU" , this.strSKU );
			clsData.SetParameterVarChar("@Description" , this.strDescription );
			clsData.SetParameterInt("@Stock" , Convert.ToInt32(this.lngStock));
			clsData.SetParameterInt("@Low_Limit" , Convert.ToInt32(this.lngLow_Limit));
			clsData.SetParameterDecimal("@Price" , Convert.ToDecimal(this.decPrice) );
			clsData.SetParameterDecimal("@Cost" , Convert.ToDecimal(this.decCost) );
			clsData.SetParameterDecimal("@Shipping" , Convert.ToDecimal(this.decShipping) );
			clsData.SetParameterBit("@Taxable" , Convert.ToBoolean(this.blTaxable) );
			clsData.SetParameterBit("@Taxable2" , Convert.ToBoolean(this.blTaxable2) );
			clsData.SetParameterBit("@Service" , Convert.ToBoolean(this.blService) );
			clsData.SetParameterVarChar("@Private_Notes" , this.strPrivate_Notes );
			clsData.SetParameterVarChar("@Bin_Location" , this.strBin_Location );
			clsData.ExecuteInsertSQL();
			// InsertID is copied before the error check, so Product_ID is replaced even when the
			// insert fails.
			this.Product_ID = clsData.InsertID;
			if (clsData.ErrorReturn != "")
			{
				this.ErrorReturn = clsData.ErrorReturn;
			}

			clsData = null;
		}

		/// <summary>
		/// Deletes by Product_ID alone through the update command path, since only one parameter is
		/// needed. No other field is read.
		/// </summary>
		public void DeleteProducts()
		{
            GarnoNex.csGlobal clsGlobal = new GarnoNex.csGlobal();

            TaltaTia.csData clsData = new TaltaTia.csData();
            clsData.ConnVistaDB = clsGlobal.Conn.ToString();

			clsData.SetCommandUpdate("sp_Products_Delete");
			clsData.SetParameterInt("@Product_ID" , Convert.ToInt32(this.lngProduct_ID));
			clsData.ExecuteUpdateSQL();
			// Failure only sets ErrorReturn. No exception is raised here, so callers must check
			// ErrorReturn after each call.
			if (clsData.ErrorReturn != "")
			{
				this.ErrorReturn = clsData.ErrorReturn;
			}

			clsData = null;
			
		}
		#endregion
	}
}
