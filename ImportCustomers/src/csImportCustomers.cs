using System;
using System.Data;
using System.IO;
using Customers;

namespace ImportCustomers
{
	// <TemporaryFileNote>
	// Note:
	// At this time there is no mechanism to import data from Excel spreadsheets.
	// The expected format is a tab-delimited text file with a header row. This script requires
	// a valid file be provided with data to process formatted in exactly that manner.
	// </TemporaryFileNote>
	public class csImportCustomers
	{
		#region Variable Declarations
		private DataTable dtCustomers = new DataTable("Customers");
		private Customers.csCustomers cCust;
		private Customers.csCustomerSearch cCustSearch;
		private string sFileLocation = "";

		// We need to know if the following fields have been chosen in the import.
		private bool bCustomerNumber, bCustomerName, bBillToName, bBillToStreet1, bBillToStreet2, bBillToCity, 
			bBillToState, bBillToZip, bBillToCountry, bShipToName, bShipToStreet1, bShipToStreet2, bShipToCity,
			bShipToState, bShipToZip, bShipToCountry, bCCName, bCCNumber, bCCExpMonth, bCCExpYear, bContactName, bContactPhone,
			bContactPhone2, bContactFax, bContactEmail, bContactTitle, bCustomerNotes;
		#endregion

		#region Accessors
		public string FileLocation
		{
			get { return sFileLocation; }
			set 
			{
				sFileLocation = value;
				// Setting the path parses the file immediately, appending columns and rows to the
				// same table, so setting it a second time adds the header columns again to the
				// table.
				getUploadedFileData();
			}
		}

		public DataTable Customers
		{
			get { return dtCustomers; }
		}
		#endregion

		#region Methods
		private DataTable getUploadedFileData()
		{

			char[] delimiterChars = {'\t'};
			string input = "";
			
			// Any error while reading the file is written to the console and then
			// passed on to the caller.
			try
			{
				using (StreamReader sr = new StreamReader(sFileLocation))
				{
					string[] fieldsIn = null;
					if ((input = sr.ReadLine()) == null)
					{
						// An empty file counts as invalid; the catch below reports this and
						// passes it on to the caller.
						throw new ApplicationException("The data provided is not in a valid format.");
					}

					// The first row should be the header, so automatically add each
					// one as a column in the DataTable.
					fieldsIn = input.Split(delimiterChars);
					foreach(string s in fieldsIn)
					{
						// Header text becomes the column name as-is, so a duplicate header throws
						// and stops the import before any data row is read.
						dtCustomers.Columns.Add(s);
					}

					while ((input = sr.ReadLine()) != null)
					{
						// We're in an actual data row.
						DataRow columns = dtCustomers.NewRow();
						fieldsIn = input.Split(delimiterChars);
						int ctr = 0;
						foreach (string s in fieldsIn)
						{
							// Cells are filled by position, so a row with more tab-separated
							// fields than header columns throws here and the catch ends the whole
							// read; a row with fewer leaves its trailing columns null.
							columns[ctr] = s;
							ctr++;
						}
						dtCustomers.Rows.Add(columns);
					}
				}
			}
			catch (Exception e)
			{
				Console.WriteLine(e.Message);
				throw;
			}
			return dtCustomers;			
		}
		
		private bool ProcessImport()
		{
			return true;
		}

		public bool CustomerExists(string sCustID)
		{
			cCustSearch = new csCustomerSearch();
			cCustSearch.SearchBy = "Customer_Number";
			cCustSearch.SearchOperator = " = '<value>'";
			cCustSearch.SearchText = sCustID;
			cCustSearch.SearchBuyers();
			// A match on one or more rows counts as existing; the search object is rebuilt on
			// every call.
			if (cCustSearch.DataOut.Rows.Count >= 1)
			{
				return true;
			}
			return false;
		}

		public void SetCustomer()
		{
			cCust = new csCustomers();
		}

		public void FinalizeCustomer()
		{
			// Writes whatever fields were set since the last SetCustomer; call CustomerExists
			// beforehand to avoid duplicate customer numbers.
			cCust.InsertCustomers();
		}

		public void SetField(string sField, string sData)
		{
			// Names are compared after trimming but case-sensitively; an unmatched name is
			// silently ignored. SetCustomer must be called first or cCust is null.
			if (sField.Trim() == "CustomerNumber") cCust.Customer_Number = sData;
			if (sField.Trim() == "CustomerName") cCust.Customer_Name = sData;
			if (sField.Trim() == "BillToName") cCust.Bill_Name = sData;
			if (sField.Trim() == "BillToStreet1") cCust.Bill_Street1 = sData;
			if (sField.Trim() == "BillToStreet2") cCust.Bill_Street2 = sData;
			if (sField.Trim() == "BillToCity") cCust.Bill_City = sData;
			if (sField.Trim() == "BillToState") cCust.Bill_State = sData;
			if (sField.Trim() == "BillToZip") cCust.Bill_Zip = sData;
			if (sField.Trim() == "BillToCountry") cCust.Bill_Country = sData;
			if (sField.Trim() == "ShipToName") cCust.Ship_Name = sData;
			if (sField.Trim() == "ShipToStreet1") cCust.Ship_Street1 = sData;
			if (sField.Trim() == "ShipToStreet2") cCust.Ship_Street2 = sData;
			if (sField.Trim() == "ShipToCity") cCust.Ship_City = sData;
			if (sField.Trim() == "ShipToState") cCust.Ship_State = sData;
			if (sField.Trim() == "ShipToZip") cCust.Ship_Zip = sData;
			if (sField.Trim() == "ShipToCountry") cCust.Ship_Country = sData;
			if (sField.Trim() == "CCName") cCust.CC_Name = sData;
			if (sField.Trim() == "CCNumber") cCust.CC_Number = sData;
			if (sField.Trim() == "CCExpMonth") cCust.CC_Exp_Month = sData;
			if (sField.Trim() == "CCExpYear") cCust.CC_Exp_Year = sData;
			if (sField.Trim() == "ContactName") cCust.Contact_Name = sData;
			if (sField.Trim() == "ContactPhone") cCust.Contact_Phone1 = sData;
			if (sField.Trim() == "ContactPhone2") cCust.Contact_Phone2 = sData;
			if (sField.Trim() == "ContactFax") cCust.Contact_Fax = sData;
			if (sField.Trim() == "ContactEmail") cCust.Contact_Email = sData;
			if (sField.Trim() == "ContactTitle") cCust.Contact_Title = sData;
			if (sField.Trim() == "CustomerNotes") cCust.Customer_Notes = sData;
		}
		#endregion
	}
}
