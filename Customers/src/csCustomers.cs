//**********************************************************************
//csCustomers
//
// Component Description:
// Data Component Module for customer maintenance: one customer with its
// past-due balances, insert, update, and the active-customer list for the
// invoice and quote editors.
//**********************************************************************
using System;
using System.Data;

namespace Customers {

	/// <summary>
	/// One row of tblCustomers, plus the customer's unpaid balance by invoice age.
	/// </summary>
	public class csCustomers {

		#region Local Variables, Constants and Enums
		/// <summary>
		/// Stays null until SelectCustomersDropDown succeeds. A failed fill leaves the previous
		/// table in place.
		/// </summary>
		DataTable dtCustomerDrop;
		/// <summary>
		/// Set only when a data call fails. No method here clears it, so a message from an earlier
		/// call stays until the caller sets it back to an empty string.
		/// </summary>
		string sErrorReturn = "";
		/// <summary>
		/// Input for SelectCustomers and UpdateCustomers, and output of InsertCustomers. It is
		/// passed on through Convert.ToInt32, which throws OverflowException above 2147483647.
		/// </summary>
		long lngCustomer_ID = 0;
		/// <summary>
		/// None of the four balances has a setter. Only SelectCustomers writes them, from its
		/// second query, and they stay 0 on a new object or when that query fails.
		/// </summary>
		decimal decPast_Due_30 = 0;
		decimal decPast_Due_60 = 0;
		decimal decPast_Due_90 = 0;
		decimal decPast_Due_120 = 0;
		/// <summary>
		/// Sent to insert and update as an int, converted like Customer_ID. A new object sends 0
		/// unless the caller sets it.
		/// </summary>
		long lngCategory_ID = 0;
		string strCustomer_Number = "";
		string strCustomer_Name = "";
		/// <summary>
		/// A new object is inserted as "Active" unless the status is changed. SelectCustomers keeps
		/// this default when the row's status is empty or null.
		/// </summary>
		string strCustomer_Status = "Active";
		string strBill_Name = "";
		string strBill_Street1 = "";
		string strBill_Street2 = "";
		string strBill_City = "";
		string strBill_State = "";
		string strBill_Zip = "";
		string strBill_Country = "";
		/// <summary>
		/// Stored as its own flag. Nothing in this class copies the billing fields into the
		/// shipping fields when it is true, so both sets are sent as they stand.
		/// </summary>
		bool blShip_Same_Bill = false;
		string strShip_Name = "";
		string strShip_Street1 = "";
		string strShip_Street2 = "";
		string strShip_City = "";
		string strShip_State = "";
		string strShip_Zip = "";
		string strShip_Country = "";
		/// <summary>
		/// The card and bank fields travel as ordinary strings. They are loaded, inserted and
		/// updated exactly like the other text columns, with no formatting or checks here.
		/// </summary>
		string strCC_Name = "";
		string strCC_Number = "";
		string strCC_Exp_Month = "";
		string strCC_Exp_Year = "";
		string strCC_CVV = "";
		string strCHK_Account_Num = "";
		string strCHK_Routing = "";
		string strContact_Name = "";
		string strContact_Title = "";
		string strContact_Phone1 = "";
		string strContact_Phone2 = "";
		string strContact_Fax = "";
		string strContact_Email = "";
		string strCustomer_Notes = "";
		/// <summary>
		/// The exempt flag and the two rates are kept apart. Setting Tax_Exempt does not change
		/// either rate, and both rates go to the procedures as doubles.
		/// </summary>
		bool blTax_Exempt = false;
		double dblTax_Rate = 0;
		double dblTax_Rate2 = 0;
		string strPayment_Type = "";
		string strPayment_Terms = "";
		string strInvoice_Template = "";
		string strQuote_Template = "";
		/// <summary>
		/// Each of these flags goes out through SetParameterBit and comes back through
		/// Convert.ToBoolean in SelectCustomers.
		/// </summary>
		bool blEmail_Invoice = false;
		bool blPaper_Invoice = false;
		bool blMailing_List = false;
		bool blAlways_Forward = false;
		bool blPenalize_Forward = false;
		#endregion

		#region Public Methods
		/// <summary>
		/// Active customers: Customer_ID and Customer (the name with the number), filled by
		/// SelectCustomersDropDown.
		/// </summary>
		public DataTable CustomerDrop
		{
			get { return dtCustomerDrop; }
		}

		/// <summary>
		/// SelectCustomersDropDown adds the procedure name to the message. The other methods store
		/// the data layer's text alone.
		/// </summary>
		public string ErrorReturn
		{
			get { return sErrorReturn; }
			set { sErrorReturn = value; }
		}

		/// <summary>
		/// Set this before calling SelectCustomers or UpdateCustomers. InsertCustomers overwrites
		/// it with the new id on success.
		/// </summary>
		public long Customer_ID
		{
			get { return lngCustomer_ID; }
			set { lngCustomer_ID = value; }
		}

		/// <summary>
		/// Unpaid balance of the customer's invoices that are not voided, by the days since the
		/// invoice date: up to 30, 31 to 60, 61 to 90 and older. Filled by SelectCustomers; the
		/// four add up to the customer's balance.
		/// </summary>
		public decimal Past_Due_30
		{
			get { return decPast_Due_30; }
		}

		public decimal Past_Due_60
		{
			get { return decPast_Due_60; }
		}

		public decimal Past_Due_90
		{
			get { return decPast_Due_90; }
		}

		public decimal Past_Due_120
		{
			get { return decPast_Due_120; }
		}

		public long Category_ID
		{
			get { return lngCategory_ID; }
			set { lngCategory_ID = value; }
		}

		public string Customer_Number
		{
			get { return strCustomer_Number; }
			set { strCustomer_Number = value; }
		}

		public string Customer_Name
		{
			get { return strCustomer_Name; }
			set { strCustomer_Name = value; }
		}

		public string Customer_Status
		{
			get { return strCustomer_Status; }
			set { strCustomer_Status = value; }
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

		public string Bill_Country
		{
			get { return strBill_Country; }
			set { strBill_Country = value; }
		}

		/// <summary>
		/// Only the flag is read and written here. The shipping fields keep their own values
		/// whichever way it is set.
		/// </summary>
		public bool Ship_Same_Bill
		{
			get { return blShip_Same_Bill; }
			set { blShip_Same_Bill = value; }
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

		public string Ship_Country
		{
			get { return strShip_Country; }
			set { strShip_Country = value; }
		}

		public string CC_Name
		{
			get { return strCC_Name; }
			set { strCC_Name = value; }
		}

		public string CC_Number
		{
			get { return strCC_Number; }
			set { strCC_Number = value; }
		}

		public string CC_Exp_Month
		{
			get { return strCC_Exp_Month; }
			set { strCC_Exp_Month = value; }
		}

		public string CC_Exp_Year
		{
			get { return strCC_Exp_Year; }
			set { strCC_Exp_Year = value; }
		}

		public string CC_CVV
		{
			get { return strCC_CVV; }
			set { strCC_CVV = value; }
		}

		public string CHK_Account_Num
		{
			get { return strCHK_Account_Num; }
			set { strCHK_Account_Num = value; }
		}

		public string CHK_Routing
		{
			get { return strCHK_Routing; }
			set { strCHK_Routing = value; }
		}

		public string Contact_Name
		{
			get { return strContact_Name; }
			set { strContact_Name = value; }
		}

		public string Contact_Title
		{
			get { return strContact_Title; }
			set { strContact_Title = value; }
		}

		public string Contact_Phone1
		{
			get { return strContact_Phone1; }
			set { strContact_Phone1 = value; }
		}

		public string Contact_Phone2
		{
			get { return strContact_Phone2; }
			set { strContact_Phone2 = value; }
		}

		public string Contact_Fax
		{
			get { return strContact_Fax; }
			set { strContact_Fax = value; }
		}

		public string Contact_Email
		{
			get { return strContact_Email; }
			set { strContact_Email = value; }
		}

		public string Customer_Notes
		{
			get { return strCustomer_Notes; }
			set { strCustomer_Notes = value; }
		}

		public bool Tax_Exempt
		{
			get { return blTax_Exempt; }
			set { blTax_Exempt = value; }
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

		public string Payment_Type
		{
			get { return strPayment_Type; }
			set { strPayment_Type = value; }
		}

		public string Payment_Terms
		{
			get { return strPayment_Terms; }
			set { strPayment_Terms = value; }
		}

		public string Invoice_Template
		{
			get { return strInvoice_Template; }
			set { strInvoice_Template = value; }
		}

		public string Quote_Template
		{
			get { return strQuote_Template; }
			set { strQuote_Template = value; }
		}

		public bool Email_Invoice
		{
			get { return blEmail_Invoice; }
			set { blEmail_Invoice = value; }
		}

		public bool Paper_Invoice
		{
			get { return blPaper_Invoice; }
			set { blPaper_Invoice = value; }
		}

		public bool Mailing_List
		{
			get { return blMailing_List; }
			set { blMailing_List = value; }
		}

		public bool Always_Forward
		{
			get { return blAlways_Forward; }
			set { blAlways_Forward = value; }
		}

		public bool Penalize_Forward
		{
			get { return blPenalize_Forward; }
			set { blPenalize_Forward = value; }
		}
		#endregion

		#region Methods
		/// <summary>
		/// Loads the customer named by Customer_ID and its past-due balances. Fields the row
		/// leaves empty keep their values.
		/// </summary>
		public void SelectCustomers()
		{
			// The global object supplies the connection string, which is read once here and given
			// to both data objects below.
			GarnoNex.csGlobal clsGlobal = new GarnoNex.csGlobal();
			TaltaTia.csData clsData = new TaltaTia.csData();
			DataRow drTemp;

			clsData.ConnVistaDB = clsGlobal.Conn.ToString();
			// The procedure text names the parameter, and SetParameterInt supplies its value from
			// Customer_ID.
			clsData.SetCommandSelect("sp_Customers_Select @Customer_ID");
			clsData.SetParameterInt("@Customer_ID", Convert.ToInt32(this.lngCustomer_ID));
			clsData.ExecuteSelectSQL();

			// On failure the method stops before the past-due query, so the four balances keep
			// their earlier values.
			if (clsData.ErrorReturn == "") {
				// With no matching row, every field keeps its value and the past-due query still
				// runs for the same id.
				if (clsData.DataOut.Rows.Count > 0) {
					drTemp = clsData.DataOut.Rows[0];
					// DBNull.ToString() returns an empty string, so this test skips null columns
					// as well as empty text. For example, a null Category_ID leaves 0 on a new
					// object, and a null Customer_Status leaves "Active".
					if (drTemp["Category_ID"].ToString() != "") {
						this.Category_ID = Convert.ToInt64(drTemp["Category_ID"]);
					}
					if (drTemp["Customer_Number"].ToString() != "") {
						this.Customer_Number = drTemp["Customer_Number"].ToString();
					}
					if (drTemp["Customer_Name"].ToString() != "") {
						this.Customer_Name = drTemp["Customer_Name"].ToString();
					}
					if (drTemp["Customer_Status"].ToString() != "") {
						this.Customer_Status = drTemp["Customer_Status"].ToString();
					}
					if (drTemp["Bill_Name"].ToString() != "") {
						this.Bill_Name = drTemp["Bill_Name"].ToString();
					}
					if (drTemp["Bill_Street1"].ToString() != "") {
						this.Bill_Street1 = drTemp["Bill_Street1"].ToString();
					}
					if (drTemp["Bill_Street2"].ToString() != "") {
						this.Bill_Street2 = drTemp["Bill_Street2"].ToString();
					}
					if (drTemp["Bill_City"].ToString() != "") {
						this.Bill_City = drTemp["Bill_City"].ToString();
					}
					if (drTemp["Bill_State"].ToString() != "") {
						this.Bill_State = drTemp["Bill_State"].ToString();
					}
					if (drTemp["Bill_Zip"].ToString() != "") {
						this.Bill_Zip = drTemp["Bill_Zip"].ToString();
					}
					if (drTemp["Bill_Country"].ToString() != "") {
						this.Bill_Country = drTemp["Bill_Country"].ToString();
					}
					// Convert.ToBoolean takes the column value as an object. A bool passes
					// through, a number is true when non-zero, and text must read True or False or
					// the call throws FormatException.
					if (drTemp["Ship_Same_Bill"].ToString() != "") {
						this.Ship_Same_Bill = Convert.ToBoolean(drTemp["Ship_Same_Bill"]);
					}
					if (drTemp["Ship_Name"].ToString() != "") {
						this.Ship_Name = drTemp["Ship_Name"].ToString();
					}
					if (drTemp["Ship_Street1"].ToString() != "") {
						this.Ship_Street1 = drTemp["Ship_Street1"].ToString();
					}
					if (drTemp["Ship_Street2"].ToString() != "") {
						this.Ship_Street2 = drTemp["Ship_Street2"].ToString();
					}
					if (drTemp["Ship_City"].ToString() != "") {
						this.Ship_City = drTemp["Ship_City"].ToString();
					}
					if (drTemp["Ship_State"].ToString() != "") {
						this.Ship_State = drTemp["Ship_State"].ToString();
					}
					if (drTemp["Ship_Zip"].ToString() != "") {
						this.Ship_Zip = drTemp["Ship_Zip"].ToString();
					}
					if (drTemp["Ship_Country"].ToString() != "") {
						this.Ship_Country = drTemp["Ship_Country"].ToString();
					}
					if (drTemp["CC_Name"].ToString() != "") {
						this.CC_Name = drTemp["CC_Name"].ToString();
					}
					if (drTemp["CC_Number"].ToString() != "") {
						this.CC_Number = drTemp["CC_Number"].ToString();
					}
					if (drTemp["CC_Exp_Month"].ToString() != "") {
						this.CC_Exp_Month = drTemp["CC_Exp_Month"].ToString();
					}
					if (drTemp["CC_Exp_Year"].ToString() != "") {
						this.CC_Exp_Year = drTemp["CC_Exp_Year"].ToString();
					}
					if (drTemp["CC_CVV"].ToString() != "") {
						this.CC_CVV = drTemp["CC_CVV"].ToString();
					}
					if (drTemp["CHK_Account_Num"].ToString() != "") {
						this.CHK_Account_Num = drTemp["CHK_Account_Num"].ToString();
					}
					if (drTemp["CHK_Routing"].ToString() != "") {
						this.CHK_Routing = drTemp["CHK_Routing"].ToString();
					}
					if (drTemp["Contact_Name"].ToString() != "") {
						this.Contact_Name = drTemp["Contact_Name"].ToString();
					}
					if (drTemp["Contact_Title"].ToString() != "") {
						this.Contact_Title = drTemp["Contact_Title"].ToString();
					}
					if (drTemp["Contact_Phone1"].ToString() != "") {
						this.Contact_Phone1 = drTemp["Contact_Phone1"].ToString();
					}
					if (drTemp["Contact_Phone2"].ToString() != "") {
						this.Contact_Phone2 = drTemp["Contact_Phone2"].ToString();
					}
					if (drTemp["Contact_Fax"].ToString() != "") {
						this.Contact_Fax = drTemp["Contact_Fax"].ToString();
					}
					if (drTemp["Contact_Email"].ToString() != "") {
						this.Contact_Email = drTemp["Contact_Email"].ToString();
					}
					if (drTemp["Customer_Notes"].ToString() != "") {
						this.Customer_Notes = drTemp["Customer_Notes"].ToString();
					}
					if (drTemp["Tax_Exempt"].ToString() != "") {
						this.Tax_Exempt = Convert.ToBoolean(drTemp["Tax_Exempt"]);
					}
					if (drTemp["Tax_Rate"].ToString() != "") {
						this.Tax_Rate = Convert.ToDouble(drTemp["Tax_Rate"]);
					}
					if (drTemp["Tax_Rate2"].ToString() != "") {
						this.Tax_Rate2 = Convert.ToDouble(drTemp["Tax_Rate2"]);
					}
					if (drTemp["Payment_Type"].ToString() != "") {
						this.Payment_Type = drTemp["Payment_Type"].ToString();
					}
					if (drTemp["Payment_Terms"].ToString() != "") {
						this.Payment_Terms = drTemp["Payment_Terms"].ToString();
					}
					if (drTemp["Invoice_Template"].ToString() != "") {
						this.Invoice_Template = drTemp["Invoice_Template"].ToString();
					}
					if (drTemp["Quote_Template"].ToString() != "") {
						this.Quote_Template = drTemp["Quote_Template"].ToString();
					}
					if (drTemp["Email_Invoice"].ToString() != "") {
						this.Email_Invoice = Convert.ToBoolean(drTemp["Email_Invoice"]);
					}
					if (drTemp["Paper_Invoice"].ToString() != "") {
						this.Paper_Invoice = Convert.ToBoolean(drTemp["Paper_Invoice"]);
					}
					if (drTemp["Mailing_List"].ToString() != "") {
						this.Mailing_List = Convert.ToBoolean(drTemp["Mailing_List"]);
					}
					if (drTemp["Always_Forward"].ToString() != "") {
						this.Always_Forward = Convert.ToBoolean(drTemp["Always_Forward"]);
					}
					if (drTemp["Penalize_Forward"].ToString() != "") {
						this.Penalize_Forward = Convert.ToBoolean(drTemp["Penalize_Forward"]);
					}
				}
			}
			else {
				// The data layer's message is stored without the procedure name, and the balances
				// are left untouched.
				this.ErrorReturn = clsData.ErrorReturn;
				clsData = null;
				return;
			}

			// A new data object is built for the second query and given the connection string
			// again, rather than reusing the first one with its command and parameter already set.
			clsData = new TaltaTia.csData();
			clsData.ConnVistaDB = clsGlobal.Conn.ToString();
			clsData.SetCommandSelect("sp_Customers_Get_30_60_90 @Customer_ID");
			clsData.SetParameterInt("@Customer_ID", Convert.ToInt32(this.lngCustomer_ID));
			clsData.ExecuteSelectSQL();

			if (clsData.ErrorReturn == "") {
				// Reads the first row of the result. The fields are written directly because the
				// Past_Due properties are read-only.
				drTemp = clsData.DataOut.Rows[0];
				this.decPast_Due_30 = Convert.ToDecimal(drTemp["Past_Due_30"]);
				this.decPast_Due_60 = Convert.ToDecimal(drTemp["Past_Due_60"]);
				this.decPast_Due_90 = Convert.ToDecimal(drTemp["Past_Due_90"]);
				this.decPast_Due_120 = Convert.ToDecimal(drTemp["Past_Due_120"]);
			}
			else {
				this.ErrorReturn = clsData.ErrorReturn;
			}

			clsData = null;
		}

		/// <summary>
		/// Inserts the customer and sets Customer_ID to the new id.
		/// </summary>
		public void InsertCustomers()
		{
			// Customer_ID is not sent. The new id comes back through InsertID.
			GarnoNex.csGlobal clsGlobal = new GarnoNex.csGlobal();
			TaltaTia.csData clsData = new TaltaTia.csData();
			clsData.ConnVistaDB = clsGlobal.Conn.ToString();

			clsData.SetCommandInsert("sp_Customers_Insert");
			// Every parameter carries the current field value, including defaults for fields never
			// set, such as "Active" for the status, empty strings and false.
			clsData.SetParameterInt("@Category_ID", Convert.ToInt32(this.lngCategory_ID));
			clsData.SetParameterVarChar("@Customer_Number", this.strCustomer_Number);
			clsData.SetParameterVarChar("@Customer_Name", this.strCustomer_Name);
			clsData.SetParameterVarChar("@Customer_Status", this.strCustomer_Status);
			clsData.SetParameterVarChar("@Bill_Name", this.strBill_Name);
			clsData.SetParameterVarChar("@Bill_Street1", this.strBill_Street1);
			clsData.SetParameterVarChar("@Bill_Street2", this.strBill_Street2);
			clsData.SetParameterVarChar("@Bill_City", this.strBill_City);
			clsData.SetParameterVarChar("@Bill_State", this.strBill_State);
			clsData.SetParameterVarChar("@Bill_Zip", this.strBill_Zip);
			clsData.SetParameterVarChar("@Bill_Country", this.strBill_Country);
			clsData.SetParameterBit("@Ship_Same_Bill", this.blShip_Same_Bill);
			clsData.SetParameterVarChar("@Ship_Name", this.strShip_Name);
			clsData.SetParameterVarChar("@Ship_Street1", this.strShip_Street1);
			clsData.SetParameterVarChar("@Ship_Street2", this.strShip_Street2);
			clsData.SetParameterVarChar("@Ship_City", this.strShip_City);
			clsData.SetParameterVarChar("@Ship_State", this.strShip_State);
			clsData.SetParameterVarChar("@Ship_Zip", this.strShip_Zip);
			clsData.SetParameterVarChar("@Ship_Country", this.strShip_Country);
			clsData.SetParameterVarChar("@CC_Name", this.strCC_Name);
			clsData.SetParameterVarChar("@CC_Number", this.strCC_Number);
			clsData.SetParameterVarChar("@CC_Exp_Month", this.strCC_Exp_Month);
			clsData.SetParameterVarChar("@CC_Exp_Year", this.strCC_Exp_Year);
			clsData.SetParameterVarChar("@CC_CVV", this.strCC_CVV);
			clsData.SetParameterVarChar("@CHK_Account_Num", this.strCHK_Account_Num);
			clsData.SetParameterVarChar("@CHK_Routing", this.strCHK_Routing);
			clsData.SetParameterVarChar("@Contact_Name", this.strContact_Name);
			clsData.SetParameterVarChar("@Contact_Title", this.strContact_Title);
			clsData.SetParameterVarChar("@Contact_Phone1", this.strContact_Phone1);
			clsData.SetParameterVarChar("@Contact_Phone2", this.strContact_Phone2);
			clsData.SetParameterVarChar("@Contact_Fax", this.strContact_Fax);
			clsData.SetParameterVarChar("@Contact_Email", this.strContact_Email);
			clsData.SetParameterVarChar("@Customer_Notes", this.strCustomer_Notes);
			clsData.SetParameterBit("@Tax_Exempt", this.blTax_Exempt);
			clsData.SetParameterDouble("@Tax_Rate", this.dblTax_Rate);
			clsData.SetParameterDouble("@Tax_Rate2", this.dblTax_Rate2);
			clsData.SetParameterVarChar("@Payment_Type", this.strPayment_Type);
			clsData.SetParameterVarChar("@Payment_Terms", this.strPayment_Terms);
			clsData.SetParameterVarChar("@Invoice_Template", this.strInvoice_Template);
			clsData.SetParameterVarChar("@Quote_Template", this.strQuote_Template);
			clsData.SetParameterBit("@Email_Invoice", this.blEmail_Invoice);
			clsData.SetParameterBit("@Paper_Invoice", this.blPaper_Invoice);
			clsData.SetParameterBit("@Mailing_List", this.blMailing_List);
			clsData.SetParameterBit("@Always_Forward", this.blAlways_Forward);
			clsData.SetParameterBit("@Penalize_Forward", this.blPenalize_Forward);
			clsData.ExecuteInsertSQL();
			if (clsData.ErrorReturn == "") {
				// On failure Customer_ID keeps its previous value, which is 0 on a new object.
				this.Customer_ID = clsData.InsertID;
			}
			else {
				this.ErrorReturn = clsData.ErrorReturn;
			}

			clsData = null;
		}

		public void UpdateCustomers()
		{
			GarnoNex.csGlobal clsGlobal = new GarnoNex.csGlobal();
			TaltaTia.csData clsData = new TaltaTia.csData();
			clsData.ConnVistaDB = clsGlobal.Conn.ToString();

			// Every column is sent from the current fields. A field never loaded or set writes its
			// default (empty text, false or 0) over the stored value, so the fields are normally
			// filled by SelectCustomers first.
			clsData.SetCommandUpdate("sp_Customers_Update");
			// Customer_ID selects the row to change. It is the only parameter that update sends
			// and insert does not.
			clsData.SetParameterInt("@Customer_ID", Convert.ToInt32(this.lngCustomer_ID));
			clsData.SetParameterInt("@Category_ID", Convert.ToInt32(this.lngCategory_ID));
			clsData.SetParameterVarChar("@Customer_Number", this.strCustomer_Number);
			clsData.SetParameterVarChar("@Customer_Name", this.strCustomer_Name);
			clsData.SetParameterVarChar("@Customer_Status", this.strCustomer_Status);
			clsData.SetParameterVarChar("@Bill_Name", this.strBill_Name);
			clsData.SetParameterVarChar("@Bill_Street1", this.strBill_Street1);
			clsData.SetParameterVarChar("@Bill_Street2", this.strBill_Street2);
			clsData.SetParameterVarChar("@Bill_City", this.strBill_City);
			clsData.SetParameterVarChar("@Bill_State", this.strBill_State);
			clsData.SetParameterVarChar("@Bill_Zip", this.strBill_Zip);
			clsData.SetParameterVarChar("@Bill_Country", this.strBill_Country);
			clsData.SetParameterBit("@Ship_Same_Bill", this.blShip_Same_Bill);
			clsData.SetParameterVarChar("@Ship_Name", this.strShip_Name);
			clsData.SetParameterVarChar("@Ship_Street1", this.strShip_Street1);
			clsData.SetParameterVarChar("@Ship_Street2", this.strShip_Street2);
			clsData.SetParameterVarChar("@Ship_City", this.strShip_City);
			clsData.SetParameterVarChar("@Ship_State", this.strShip_State);
			clsData.SetParameterVarChar("@Ship_Zip", this.strShip_Zip);
			clsData.SetParameterVarChar("@Ship_Country", this.strShip_Country);
			clsData.SetParameterVarChar("@CC_Name", this.strCC_Name);
			clsData.SetParameterVarChar("@CC_Number", this.strCC_Number);
			clsData.SetParameterVarChar("@CC_Exp_Month", this.strCC_Exp_Month);
			clsData.SetParameterVarChar("@CC_Exp_Year", this.strCC_Exp_Year);
			clsData.SetParameterVarChar("@CC_CVV", this.strCC_CVV);
			clsData.SetParameterVarChar("@CHK_Account_Num", this.strCHK_Account_Num);
			clsData.SetParameterVarChar("@CHK_Routing", this.strCHK_Routing);
			clsData.SetParameterVarChar("@Contact_Name", this.strContact_Name);
			clsData.SetParameterVarChar("@Contact_Title", this.strContact_Title);
			clsData.SetParameterVarChar("@Contact_Phone1", this.strContact_Phone1);
			clsData.SetParameterVarChar("@Contact_Phone2", this.strContact_Phone2);
			clsData.SetParameterVarChar("@Contact_Fax", this.strContact_Fax);
			clsData.SetParameterVarChar("@Contact_Email", this.strContact_Email);
			clsData.SetParameterVarChar("@Customer_Notes", this.strCustomer_Notes);
			clsData.SetParameterBit("@Tax_Exempt", this.blTax_Exempt);
			clsData.SetParameterDouble("@Tax_Rate", this.dblTax_Rate);
			clsData.SetParameterDouble("@Tax_Rate2", this.dblTax_Rate2);
			clsData.SetParameterVarChar("@Payment_Type", this.strPayment_Type);
			clsData.SetParameterVarChar("@Payment_Terms", this.strPayment_Terms);
			clsData.SetParameterVarChar("@Invoice_Template", this.strInvoice_Template);
			clsData.SetParameterVarChar("@Quote_Template", this.strQuote_Template);
			clsData.SetParameterBit("@Email_Invoice", this.blEmail_Invoice);
			clsData.SetParameterBit("@Paper_Invoice", this.blPaper_Invoice);
			clsData.SetParameterBit("@Mailing_List", this.blMailing_List);
			clsData.SetParameterBit("@Always_Forward", this.blAlways_Forward);
			clsData.SetParameterBit("@Penalize_Forward", this.blPenalize_Forward);
			clsData.ExecuteUpdateSQL();
			// Success leaves nothing new on the object. Only a non-empty ErrorReturn tells the
			// caller the update failed.
			if (clsData.ErrorReturn != "") {
				this.ErrorReturn = clsData.ErrorReturn;
			}

			clsData = null;
		}

		/// <summary>
		/// Fills CustomerDrop with the active customers for the invoice and quote customer combos.
		/// </summary>
		public void SelectCustomersDropDown()
		{
			// The procedure name is used as the whole SQL text, and the fill takes no parameters.
			string strSQL = "sp_Customers_Select_DropDown";
			GarnoNex.csGlobal clsGlobal = new GarnoNex.csGlobal();
			TaltaTia.csData clsData = new TaltaTia.csData();

			clsData.ConnVistaDB = clsGlobal.Conn.ToString();
			clsData.SQL = strSQL;
			clsData.FillDataTableVistaDB();
			if (clsData.ErrorReturn == "") {
				dtCustomerDrop = clsData.DataOut;
			}
			else {
				// The procedure name is added to the message here, unlike in the other methods of
				// this class.
				sErrorReturn = clsData.ErrorReturn + " " + strSQL;
			}

			clsData = null;
		}
		#endregion
	}
}
