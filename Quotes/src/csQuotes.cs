//**********************************************************************
//csQuotes
//
// Component Description:
// Data component for one quote (tblQuotes): select, insert and update.
// Read by the dashboard's quote pane and by the quote editor, which
// loads and saves every field and turns a quote into an invoice.
//**********************************************************************
using System;
using System.Data;

namespace Quotes {

	/// <summary>
	/// One row of tblQuotes. Set Quote_ID and call SelectQuotes to load it; InsertQuotes puts the
	/// new id into Quote_ID. Failures land in ErrorReturn and are never thrown.
	/// </summary>
	public class csQuotes {

		#region Local Variables, Constants and Enums
		/// <summary>
		/// Set only on failure and never cleared by any method here; the public setter lets a
		/// caller reset it to "" before a call.
		/// </summary>
		string sErrorReturn = "";
		/// <summary>
		/// 0 until InsertQuotes succeeds or a caller sets it; SelectQuotes and UpdateQuotes key on
		/// it.
		/// </summary>
		long lngQuote_ID = 0;
		string strQuote_Number = "";
		long lngCustomer_ID = 0;
		string strCustomer_Name = "";
		string strCustomer_Email = "";
		/// <summary>
		/// A new quote starts as Pending, and InsertQuotes saves that text as is unless the caller
		/// changes Status first.
		/// </summary>
		string strStatus = "Pending";
		/// <summary>
		/// The three dates take DateTime.Today when the object is built, so an object kept past
		/// midnight still saves the earlier day unless they are set.
		/// </summary>
		DateTime dtDate_Created = DateTime.Today;
		DateTime dtQuote_Date = DateTime.Today;
		DateTime dtValid_Until = DateTime.Today;
		string strPO_Number = "";
		string strPayment_Terms = "";
		string strTemplate = "";
		/// <summary>
		/// Ship_ID is sent through Convert.ToInt32, which throws OverflowException above
		/// 2,147,483,647; Customer_ID and Quote_ID go the same way.
		/// </summary>
		long lngShip_ID = 0;
		string strShip_Other = "";
		string strBill_Name = "";
		string strBill_Street1 = "";
		string strBill_Street2 = "";
		string strBill_City = "";
		string strBill_State = "";
		string strBill_Zip = "";
		string strShip_Name = "";
		string strShip_Street1 = "";
		string strShip_Street2 = "";
		string strShip_City = "";
		string strShip_State = "";
		string strShip_Zip = "";
		/// <summary>
		/// Tax rates are doubles while every money amount is a decimal, and each is passed with the
		/// matching SetParameter call.
		/// </summary>
		double dblTax_Rate = 0;
		double dblTax_Rate2 = 0;
		decimal decShipping = 0;
		/// <summary>
		/// SubTotal, Tax, Tax2 and Total are stored exactly as set; nothing in this class sums them
		/// from the lines or the rates.
		/// </summary>
		decimal decSubTotal = 0;
		decimal decTax = 0;
		decimal decTax2 = 0;
		decimal decTotal = 0;
		string strNotes = "";
		#endregion

		#region Public Methods
		public string ErrorReturn
		{
			get { return sErrorReturn; }
			set { sErrorReturn = value; }
		}

		/// <summary>
		/// Key for SelectQuotes and UpdateQuotes; InsertQuotes ignores the value going in and
		/// replaces it with the new id.
		/// </summary>
		public long Quote_ID
		{
			get { return lngQuote_ID; }
			set { lngQuote_ID = value; }
		}

		public string Quote_Number
		{
			get { return strQuote_Number; }
			set { strQuote_Number = value; }
		}

		public long Customer_ID
		{
			get { return lngCustomer_ID; }
			set { lngCustomer_ID = value; }
		}

		public string Customer_Name
		{
			get { return strCustomer_Name; }
			set { strCustomer_Name = value; }
		}

		public string Customer_Email
		{
			get { return strCustomer_Email; }
			set { strCustomer_Email = value; }
		}

		/// <summary>
		/// Free text: nothing here checks it against a list of statuses.
		/// </summary>
		public string Status
		{
			get { return strStatus; }
			set { strStatus = value; }
		}

		public DateTime Date_Created
		{
			get { return dtDate_Created; }
			set { dtDate_Created = value; }
		}

		public DateTime Quote_Date
		{
			get { return dtQuote_Date; }
			set { dtQuote_Date = value; }
		}

		/// <summary>
		/// Valid_Until is not compared with Quote_Date here; any pair of dates is saved.
		/// </summary>
		public DateTime Valid_Until
		{
			get { return dtValid_Until; }
			set { dtValid_Until = value; }
		}

		public string PO_Number
		{
			get { return strPO_Number; }
			set { strPO_Number = value; }
		}

		public string Payment_Terms
		{
			get { return strPayment_Terms; }
			set { strPayment_Terms = value; }
		}

		public string Template
		{
			get { return strTemplate; }
			set { strTemplate = value; }
		}

		/// <summary>
		/// Ship_ID and Ship_Other are saved independently of the Ship_ address fields; nothing here
		/// keeps them in step.
		/// </summary>
		public long Ship_ID
		{
			get { return lngShip_ID; }
			set { lngShip_ID = value; }
		}

		public string Ship_Other
		{
			get { return strShip_Other; }
			set { strShip_Other = value; }
		}

		public string Bill_Name
		{
			get { return strBill_Name; }
			set { strBill_Name = value; }
		}

		public string Bill_Street1
		{
			get { return strBill_Street1; }
			set { strBill_Street1 = value; }
		}

		public string Bill_Street2
		{
			get { return strBill_Street2; }
			set { strBill_Street2 = value; }
		}

		public string Bill_City
		{
			get { return strBill_City; }
			set { strBill_City = value; }
		}

		public string Bill_State
		{
			get { return strBill_State; }
			set { strBill_State = value; }
		}

		public string Bill_Zip
		{
			get { return strBill_Zip; }
			set { strBill_Zip = value; }
		}

		public string Ship_Name
		{
			get { return strShip_Name; }
			set { strShip_Name = value; }
		}

		public string Ship_Street1
		{
			get { return strShip_Street1; }
			set { strShip_Street1 = value; }
		}

		public string Ship_Street2
		{
			get { return strShip_Street2; }
			set { strShip_Street2 = value; }
		}

		public string Ship_City
		{
			get { return strShip_City; }
			set { strShip_City = value; }
		}

		public string Ship_State
		{
			get { return strShip_State; }
			set { strShip_State = value; }
		}

		public string Ship_Zip
		{
			get { return strShip_Zip; }
			set { strShip_Zip = value; }
		}

		public double Tax_Rate
		{
			get { return dblTax_Rate; }
			set { dblTax_Rate = value; }
		}

		public double Tax_Rate2
		{
			get { return dblTax_Rate2; }
			set { dblTax_Rate2 = value; }
		}

		public decimal Shipping
		{
			get { return decShipping; }
			set { decShipping = value; }
		}

		public decimal SubTotal
		{
			get { return decSubTotal; }
			set { decSubTotal = value; }
		}

		public decimal Tax
		{
			get { return decTax; }
			set { decTax = value; }
		}

		public decimal Tax2
		{
			get { return decTax2; }
			set { decTax2 = value; }
		}

		public decimal Total
		{
			get { return decTotal; }
			set { decTotal = value; }
		}

		public string Notes
		{
			get { return strNotes; }
			set { strNotes = value; }
		}
		#endregion

		#region Methods
		/// <summary>
		/// Loads the quote Quote_ID into the properties. Columns that are empty in the row keep the
		/// property's current value; an unknown id leaves every property as it was.
		/// </summary>
		public void SelectQuotes()
		{
			// A fresh csGlobal and csData per call; the connection text comes from csGlobal.Conn
			// and nothing is kept on the object between calls.
			GarnoNex.csGlobal clsGlobal = new GarnoNex.csGlobal();
			TaltaTia.csData clsData = new TaltaTia.csData();
			DataTable dtQuotes;
			DataRow drTemp;

			clsData.ConnVistaDB = clsGlobal.Conn.ToString();
			// The procedure call and its @Quote_ID marker are in the command text, and the next
			// line binds the value.
			clsData.SetCommandSelect("sp_Quotes_Select @Quote_ID");
			clsData.SetParameterInt("@Quote_ID", Convert.ToInt32(this.lngQuote_ID));
			clsData.ExecuteSelectSQL();

			// Only a blank ErrorReturn from csData counts as success; anything else is copied to
			// this object's ErrorReturn and no property changes.
			if (clsData.ErrorReturn == "") {
				dtQuotes = clsData.DataOut;
				// Only the first row is read; an empty result sets nothing and reports no error.
				if (dtQuotes.Rows.Count > 0) {
					drTemp = dtQuotes.Rows[0];
					// Every column test follows one pattern, skip DBNull or else convert; a value
					// that Convert cannot turn into the property's type throws rather than
					// reaching ErrorReturn.
					if (drTemp["Quote_Number"] != DBNull.Value) {
						this.Quote_Number = drTemp["Quote_Number"].ToString();
					}
					if (drTemp["Customer_ID"] != DBNull.Value) {
						this.Customer_ID = Convert.ToInt64(drTemp["Customer_ID"]);
					}
					if (drTemp["Customer_Name"] != DBNull.Value) {
						this.Customer_Name = drTemp["Customer_Name"].ToString();
					}
					if (drTemp["Customer_Email"] != DBNull.Value) {
						this.Customer_Email = drTemp["Customer_Email"].ToString();
					}
					if (drTemp["Status"] != DBNull.Value) {
						this.Status = drTemp["Status"].ToString();
					}
					// Convert.ToDateTime keeps any time part the column holds, unlike the
					// DateTime.Today defaults.
					if (drTemp["Date_Created"] != DBNull.Value) {
						this.Date_Created = Convert.ToDateTime(drTemp["Date_Created"]);
					}
					if (drTemp["Quote_Date"] != DBNull.Value) {
						this.Quote_Date = Convert.ToDateTime(drTemp["Quote_Date"]);
					}
					if (drTemp["Valid_Until"] != DBNull.Value) {
						this.Valid_Until = Convert.ToDateTime(drTemp["Valid_Until"]);
					}
					if (drTemp["PO_Number"] != DBNull.Value) {
						this.PO_Number = drTemp["PO_Number"].ToString();
					}
					if (drTemp["Payment_Terms"] != DBNull.Value) {
						this.Payment_Terms = drTemp["Payment_Terms"].ToString();
					}
					if (drTemp["Template"] != DBNull.Value) {
						this.Template = drTemp["Template"].ToString();
					}
					if (drTemp["Ship_ID"] != DBNull.Value) {
						this.Ship_ID = Convert.ToInt64(drTemp["Ship_ID"]);
					}
					if (drTemp["Ship_Other"] != DBNull.Value) {
						this.Ship_Other = drTemp["Ship_Other"].ToString();
					}
					if (drTemp["Bill_Name"] != DBNull.Value) {
						this.Bill_Name = drTemp["Bill_Name"].ToString();
					}
					if (drTemp["Bill_Street1"] != DBNull.Value) {
						this.Bill_Street1 = drTemp["Bill_Street1"].ToString();
					}
					if (drTemp["Bill_Street2"] != DBNull.Value) {
						this.Bill_Street2 = drTemp["Bill_Street2"].ToString();
					}
					if (drTemp["Bill_City"] != DBNull.Value) {
						this.Bill_City = drTemp["Bill_City"].ToString();
					}
					if (drTemp["Bill_State"] != DBNull.Value) {
						this.Bill_State = drTemp["Bill_State"].ToString();
					}
					if (drTemp["Bill_Zip"] != DBNull.Value) {
						this.Bill_Zip = drTemp["Bill_Zip"].ToString();
					}
					if (drTemp["Ship_Name"] != DBNull.Value) {
						this.Ship_Name = drTemp["Ship_Name"].ToString();
					}
					if (drTemp["Ship_Street1"] != DBNull.Value) {
						this.Ship_Street1 = drTemp["Ship_Street1"].ToString();
					}
					if (drTemp["Ship_Street2"] != DBNull.Value) {
						this.Ship_Street2 = drTemp["Ship_Street2"].ToString();
					}
					if (drTemp["Ship_City"] != DBNull.Value) {
						this.Ship_City = drTemp["Ship_City"].ToString();
					}
					if (drTemp["Ship_State"] != DBNull.Value) {
						this.Ship_State = drTemp["Ship_State"].ToString();
					}
					if (drTemp["Ship_Zip"] != DBNull.Value) {
						this.Ship_Zip = drTemp["Ship_Zip"].ToString();
					}
					// Rates are read as doubles and the amounts below as decimals, matching the
					// property types.
					if (drTemp["Tax_Rate"] != DBNull.Value) {
						this.Tax_Rate = Convert.ToDouble(drTemp["Tax_Rate"]);
					}
					if (drTemp["Tax_Rate2"] != DBNull.Value) {
						this.Tax_Rate2 = Convert.ToDouble(drTemp["Tax_Rate2"]);
					}
					if (drTemp["Shipping"] != DBNull.Value) {
						this.Shipping = Convert.ToDecimal(drTemp["Shipping"]);
					}
					if (drTemp["SubTotal"] != DBNull.Value) {
						this.SubTotal = Convert.ToDecimal(drTemp["SubTotal"]);
					}
					if (drTemp["Tax"] != DBNull.Value) {
						this.Tax = Convert.ToDecimal(drTemp["Tax"]);
					}
					if (drTemp["Tax2"] != DBNull.Value) {
						this.Tax2 = Convert.ToDecimal(drTemp["Tax2"]);
					}
					if (drTemp["Total"] != DBNull.Value) {
						this.Total = Convert.ToDecimal(drTemp["Total"]);
					}
					if (drTemp["Notes"] != DBNull.Value) {
						this.Notes = drTemp["Notes"].ToString();
					}
				}
			}
			else {
				// The error replaces any earlier text rather than adding to it.
				this.ErrorReturn = clsData.ErrorReturn;
			}

			clsData = null;
		}

		/// <summary>
		/// Quote_ID is not sent; the new id comes back through csData.InsertID.
		/// </summary>
		public void InsertQuotes()
		{
			GarnoNex.csGlobal clsGlobal = new GarnoNex.csGlobal();
			TaltaTia.csData clsData = new TaltaTia.csData();
			clsData.ConnVistaDB = clsGlobal.Conn.ToString();

			clsData.SetCommandInsert("sp_Quotes_Insert");
			// The shared parameters fill the whole row; the id is left to the database.
			SetQuoteParameters(clsData);
			clsData.ExecuteInsertSQL();
			if (clsData.ErrorReturn == "") {
				// On failure Quote_ID keeps its old value, 0 on a new object, so a caller has to
				// check ErrorReturn before using it as the new quote's key.
				this.Quote_ID = clsData.InsertID;
			}
			else {
				this.ErrorReturn = clsData.ErrorReturn;
			}

			clsData = null;
		}

		public void UpdateQuotes()
		{
			GarnoNex.csGlobal clsGlobal = new GarnoNex.csGlobal();
			TaltaTia.csData clsData = new TaltaTia.csData();
			clsData.ConnVistaDB = clsGlobal.Conn.ToString();

			clsData.SetCommandUpdate("sp_Quotes_Update");
			// The key goes first, then the same list InsertQuotes sends, so every saved column is
			// overwritten with the current properties, blank ones included.
			clsData.SetParameterInt("@Quote_ID", Convert.ToInt32(this.lngQuote_ID));
			SetQuoteParameters(clsData);
			clsData.ExecuteUpdateSQL();
			// Only a failure touches ErrorReturn; the properties are not reloaded after saving.
			if (clsData.ErrorReturn != "") {
				this.ErrorReturn = clsData.ErrorReturn;
			}

			clsData = null;
		}

		/// <summary>
		/// Every column but Quote_ID, shared by the insert and the update.
		/// </summary>
		private void SetQuoteParameters(TaltaTia.csData clsData)
		{
			// 33 parameters, all but the key; a column added to the procedures needs its parameter
			// here so that insert and update both get it.
			clsData.SetParameterVarChar("@Quote_Number", this.strQuote_Number);
			// Customer_ID is narrowed to int; a value above 2,147,483,647 throws OverflowException
			// here, before any command runs.
			clsData.SetParameterInt("@Customer_ID", Convert.ToInt32(this.lngCustomer_ID));
			clsData.SetParameterVarChar("@Customer_Name", this.strCustomer_Name);
			clsData.SetParameterVarChar("@Customer_Email", this.strCustomer_Email);
			clsData.SetParameterVarChar("@Status", this.strStatus);
			// Date_Created is sent on update as well as insert, so an update rewrites it with the
			// property's current value.
			clsData.SetParameterDateTime("@Date_Created", this.dtDate_Created);
			clsData.SetParameterDateTime("@Quote_Date", this.dtQuote_Date);
			clsData.SetParameterDateTime("@Valid_Until", this.dtValid_Until);
			clsData.SetParameterVarChar("@PO_Number", this.strPO_Number);
			clsData.SetParameterVarChar("@Payment_Terms", this.strPayment_Terms);
			clsData.SetParameterVarChar("@Template", this.strTemplate);
			clsData.SetParameterInt("@Ship_ID", Convert.ToInt32(this.lngShip_ID));
			clsData.SetParameterVarChar("@Ship_Other", this.strShip_Other);
			clsData.SetParameterVarChar("@Bill_Name", this.strBill_Name);
			clsData.SetParameterVarChar("@Bill_Street1", this.strBill_Street1);
			clsData.SetParameterVarChar("@Bill_Street2", this.strBill_Street2);
			clsData.SetParameterVarChar("@Bill_City", this.strBill_City);
			clsData.SetParameterVarChar("@Bill_State", this.strBill_State);
			clsData.SetParameterVarChar("@Bill_Zip", this.strBill_Zip);
			clsData.SetParameterVarChar("@Ship_Name", this.strShip_Name);
			clsData.SetParameterVarChar("@Ship_Street1", this.strShip_Street1);
			clsData.SetParameterVarChar("@Ship_Street2", this.strShip_Street2);
			clsData.SetParameterVarChar("@Ship_City", this.strShip_City);
			clsData.SetParameterVarChar("@Ship_State", this.strShip_State);
			clsData.SetParameterVarChar("@Ship_Zip", this.strShip_Zip);
			// Rates go as doubles through SetParameterDouble, not as decimals like the amounts
			// below.
			clsData.SetParameterDouble("@Tax_Rate", this.dblTax_Rate);
			clsData.SetParameterDouble("@Tax_Rate2", this.dblTax_Rate2);
			clsData.SetParameterDecimal("@Shipping", this.decShipping);
			clsData.SetParameterDecimal("@SubTotal", this.decSubTotal);
			clsData.SetParameterDecimal("@Tax", this.decTax);
			clsData.SetParameterDecimal("@Tax2", this.decTax2);
			clsData.SetParameterDecimal("@Total", this.decTotal);
			// Notes is sent even when empty, so an update clears stored notes if the property is
			// "".
			clsData.SetParameterVarChar("@Notes", this.strNotes);
		}
		#endregion
	}
}
