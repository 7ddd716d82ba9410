//**********************************************************************
//csQuoteItemsList
//
// Component Description:
// The lines of one quote (tblQuoteItems) for the dashboard's quote items
// grid and the quote editor's items grid, and one line to add, change or
// delete.
//**********************************************************************
using System;
using System.Data;

namespace Quotes {

	/// <summary>
	/// SelectQuoteItems fills QuoteItems with the lines of Quote_ID, shaped like the invoice lines:
	/// Item_ID (hidden), SKU, [Product Name], Description, Quantity, Price (5), [Line Total] (6),
	/// Taxable, Taxable2, Product_ID. The single-line members work on the line Item_ID.
	/// </summary>
	public class csQuoteItemsList {

		#region Local Variables, Constants and Enums
		/// <summary>
		/// Null until SelectQuoteItems succeeds; a failed select leaves the previous list in place.
		/// </summary>
		DataTable dtQuoteItems;
		string sErrorReturn = "";
		/// <summary>
		/// The line fields below are what SelectQuoteItem fills and what InsertQuoteItem and
		/// UpdateQuoteItem send, so one object holds one line at a time.
		/// </summary>
		long lngQuote_ID = 0;
		long lngItem_ID = 0;
		long lngProduct_ID = 0;
		string strSKU = "";
		string strProduct_Name = "";
		string strDescription = "";
		decimal decQuantity = 0;
		decimal decPrice = 0;
		/// <summary>
		/// Cost is loaded and saved with the line like Price.
		/// </summary>
		decimal decCost = 0;
		bool blTaxable = false;
		bool blTaxable2 = false;
		#endregion

		#region Public Methods
		public DataTable QuoteItems
		{
			get { return dtQuoteItems; }
		}

		/// <summary>
		/// Set only when a call fails and never cleared by this class; assign "" before a call to
		/// tell a new failure from an old one.
		/// </summary>
		public string ErrorReturn
		{
			get { return sErrorReturn; }
			set { sErrorReturn = value; }
		}

		public long Quote_ID
		{
			// Quote_ID picks the lines for SelectQuoteItems and the owner for InsertQuoteItem;
			// SelectQuoteItem also overwrites it from the row.
			get { return lngQuote_ID; }
			set { lngQuote_ID = value; }
		}

		public long Item_ID
		{
			get { return lngItem_ID; }
			set { lngItem_ID = value; }
		}

		public long Product_ID
		{
			get { return lngProduct_ID; }
			set { lngProduct_ID = value; }
		}

		public string SKU
		{
			get { return strSKU; }
			set { strSKU = value; }
		}

		public string Product_Name
		{
			get { return strProduct_Name; }
			set { strProduct_Name = value; }
		}

		public string Description
		{
			get { return strDescription; }
			set { strDescription = value; }
		}

		public decimal Quantity
		{
			get { return decQuantity; }
			set { decQuantity = value; }
		}

		public decimal Price
		{
			get { return decPrice; }
			set { decPrice = value; }
		}

		public decimal Cost
		{
			get { return decCost; }
			set { decCost = value; }
		}

		public bool Taxable
		{
			get { return blTaxable; }
			set { blTaxable = value; }
		}

		public bool Taxable2
		{
			get { return blTaxable2; }
			set { blTaxable2 = value; }
		}
		#endregion

		#region Methods
		/// <summary>
		/// Each call makes its own csGlobal and csData and takes the connection text from
		/// csGlobal.Conn; no csData instance outlives the call.
		/// </summary>
		public void SelectQuoteItems()
		{
			GarnoNex.csGlobal clsGlobal = new GarnoNex.csGlobal();
			TaltaTia.csData clsData = new TaltaTia.csData();

			clsData.ConnVistaDB = clsGlobal.Conn.ToString();
			clsData.SetCommandSelect("sp_QuoteItems_Select_List @Quote_ID");
			// Convert.ToInt32 throws OverflowException for an id above 2,147,483,647 instead of
			// setting ErrorReturn; the same holds for every id converted in this class.
			clsData.SetParameterInt("@Quote_ID", Convert.ToInt32(this.lngQuote_ID));
			clsData.ExecuteSelectSQL();
			if (clsData.ErrorReturn == "") {
				dtQuoteItems = clsData.DataOut;
			}
			else {
				this.ErrorReturn = clsData.ErrorReturn;
			}

			clsData = null;
		}

		/// <summary>
		/// Loads the line Item_ID into the line properties, Quote_ID included. An unknown id leaves
		/// them as they were.
		/// </summary>
		public void SelectQuoteItem()
		{
			GarnoNex.csGlobal clsGlobal = new GarnoNex.csGlobal();
			TaltaTia.csData clsData = new TaltaTia.csData();
			DataTable dtItem;
			DataRow drTemp;

			clsData.ConnVistaDB = clsGlobal.Conn.ToString();
			clsData.SetCommandSelect("sp_QuoteItems_Select @Item_ID");
			clsData.SetParameterInt("@Item_ID", Convert.ToInt32(this.lngItem_ID));
			clsData.ExecuteSelectSQL();
			if (clsData.ErrorReturn == "") {
				dtItem = clsData.DataOut;
				// Only the first row is read if the procedure returns more than one.
				if (dtItem.Rows.Count > 0) {
					drTemp = dtItem.Rows[0];
					// Each column is copied only when it is not DBNull, so a null column keeps the
					// value from before, including one left by a different line loaded earlier on
					// the same object.
					if (drTemp["Quote_ID"] != DBNull.Value) {
						this.Quote_ID = Convert.ToInt64(drTemp["Quote_ID"]);
					}
					if (drTemp["Product_ID"] != DBNull.Value) {
						this.Product_ID = Convert.ToInt64(drTemp["Product_ID"]);
					}
					if (drTemp["SKU"] != DBNull.Value) {
						this.SKU = drTemp["SKU"].ToString();
					}
					if (drTemp["Product_Name"] != DBNull.Value) {
						this.Product_Name = drTemp["Product_Name"].ToString();
					}
					if (drTemp["Description"] != DBNull.Value) {
						this.Description = drTemp["Description"].ToString();
					}
					if (drTemp["Quantity"] != DBNull.Value) {
						this.Quantity = Convert.ToDecimal(drTemp["Quantity"]);
					}
					if (drTemp["Price"] != DBNull.Value) {
						this.Price = Convert.ToDecimal(drTemp["Price"]);
					}
					if (drTemp["Cost"] != DBNull.Value) {
						this.Cost = Convert.ToDecimal(drTemp["Cost"]);
					}
					if (drTemp["Taxable"] != DBNull.Value) {
						this.Taxable = Convert.ToBoolean(drTemp["Taxable"]);
					}
					if (drTemp["Taxable2"] != DBNull.Value) {
						this.Taxable2 = Convert.ToBoolean(drTemp["Taxable2"]);
					}
				}
			}
			else {
				// An error leaves every line property untouched.
				this.ErrorReturn = clsData.ErrorReturn;
			}

			clsData = null;
		}

		/// <summary>
		/// Adds a line to the quote Quote_ID and puts its new id into Item_ID.
		/// </summary>
		public void InsertQuoteItem()
		{
			GarnoNex.csGlobal clsGlobal = new GarnoNex.csGlobal();
			TaltaTia.csData clsData = new TaltaTia.csData();
			clsData.ConnVistaDB = clsGlobal.Conn.ToString();

			clsData.SetCommandInsert("sp_QuoteItems_Insert");
			// The quote key goes before the shared line parameters; the update sends @Item_ID in
			// that place instead and never sends @Quote_ID.
			clsData.SetParameterInt("@Quote_ID", Convert.ToInt32(this.lngQuote_ID));
			SetItemParameters(clsData);
			clsData.ExecuteInsertSQL();
			if (clsData.ErrorReturn == "") {
				// On failure Item_ID keeps its old value, 0 on a new object, so check ErrorReturn
				// before using it.
				this.Item_ID = clsData.InsertID;
			}
			else {
				this.ErrorReturn = clsData.ErrorReturn;
			}

			clsData = null;
		}

		/// <summary>
		/// Saves the line properties to the line Item_ID; the line stays on its quote.
		/// </summary>
		public void UpdateQuoteItem()
		{
			GarnoNex.csGlobal clsGlobal = new GarnoNex.csGlobal();
			TaltaTia.csData clsData = new TaltaTia.csData();
			clsData.ConnVistaDB = clsGlobal.Conn.ToString();

			clsData.SetCommandUpdate("sp_QuoteItems_Update");
			clsData.SetParameterInt("@Item_ID", Convert.ToInt32(this.lngItem_ID));
			SetItemParameters(clsData);
			clsData.ExecuteUpdateSQL();
			if (clsData.ErrorReturn != "") {
				this.ErrorReturn = clsData.ErrorReturn;
			}

			clsData = null;
		}

		public void DeleteQuoteItem()
		{
			GarnoNex.csGlobal clsGlobal = new GarnoNex.csGlobal();
			TaltaTia.csData clsData = new TaltaTia.csData();
			clsData.ConnVistaDB = clsGlobal.Conn.ToString();

			// The delete procedure runs through csData's update command and ExecuteUpdateSQL; only
			// @Item_ID is sent, and the line properties are left as they were afterwards.
			clsData.SetCommandUpdate("sp_QuoteItems_Delete");
			clsData.SetParameterInt("@Item_ID", Convert.ToInt32(this.lngItem_ID));
			clsData.ExecuteUpdateSQL();
			if (clsData.ErrorReturn != "") {
				this.ErrorReturn = clsData.ErrorReturn;
			}

			clsData = null;
		}

		/// <summary>
		/// Adds the nine line parameters shared by insert and update, after the key parameter each
		/// caller has already set; Product_ID goes through Convert.ToInt32 like the other ids.
		/// </summary>
		private void SetItemParameters(TaltaTia.csData clsData)
		{
			clsData.SetParameterInt("@Product_ID", Convert.ToInt32(this.lngProduct_ID));
			clsData.SetParameterVarChar("@SKU", this.strSKU);
			clsData.SetParameterVarChar("@Product_Name", this.strProduct_Name);
			clsData.SetParameterVarChar("@Description", this.strDescription);
			// Quantity, Price and Cost go as decimals exactly as set; no line total is computed
			// here.
			clsData.SetParameterDecimal("@Quantity", this.decQuantity);
			clsData.SetParameterDecimal("@Price", this.decPrice);
			clsData.SetParameterDecimal("@Cost", this.decCost);
			// Taxable and Taxable2 are independent flags, each sent as a bit.
			clsData.SetParameterBit("@Taxable", this.blTaxable);
			clsData.SetParameterBit("@Taxable2", this.blTaxable2);
		}
		#endregion
	}
}
