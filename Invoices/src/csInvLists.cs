//**********************************************************************
//csInvLists
//
// Component Description:
// Data Component Module for the lines of one invoice (tblInvoiceItems): the list for the
// invoice editor's items grid, and one line's select, insert, update and delete.
//**********************************************************************
using System;
using System.Data;
using GarnoNex;
using TaltaTia;

namespace Invoices
{
    public class csInvLists
    {
        #region Local Variables
        /// <summary>
        /// Set only by SelectInvoiceItems: the table on success, null after a failed list.
        /// </summary>
        DataTable dtInvoiceItems;
        string sErrorReturn = "";
        long lngInvoice_ID = 0;
        /// <summary>
        /// The key of one line. SelectInvoiceItem, UpdateInvoiceItem and DeleteInvoiceItem read it,
        /// and InsertInvoiceItem fills it with the new row's id.
        /// </summary>
        long lngItem_ID = 0;
        long lngProduct_ID = 0;
        string strSKU = "";
        string strProduct_Name = "";
        string strDescription = "";
        decimal decQuantity = 0;
        decimal decPrice = 0;
        /// <summary>
        /// Cost is loaded and saved with the line but is not among the list's columns, so it can be
        /// read only through SelectInvoiceItem.
        /// </summary>
        decimal decCost = 0;
        /// <summary>
        /// Taxable and Taxable2 mark which of the two taxes apply to the line; csCalcInvoice reads
        /// the same flags from the list to work out Tax and Tax2.
        /// </summary>
        bool blTaxable = false;
        bool blTaxable2 = false;
        #endregion

        #region Public Properties
        /// <summary>
        /// The list SelectInvoiceItems made: Item_ID (hidden), SKU, [Product Name], Description,
        /// Quantity, Price, [Line Total], Taxable, Taxable2, Product_ID; the first seven as in
        /// csInvItemSearch, so the same grid layout fits both.
        /// </summary>
        public DataTable InvoiceItems
        {
            get { return dtInvoiceItems; }
        }

        public string ErrorReturn
        {
            get { return sErrorReturn; }
            set { sErrorReturn = value; }
        }

        public long Invoice_ID
        {
            get { return lngInvoice_ID; }
            set { lngInvoice_ID = value; }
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
        /// <summary>The lines of invoice Invoice_ID; also kept in InvoiceItems. Null on error.</summary>
        public DataTable SelectInvoiceItems()
        {
            csGlobal globalfunctions = new csGlobal();
            csData data = new csData();

            data.ConnVistaDB = globalfunctions.Conn.ToString();
            data.SetCommandSelect("sp_InvoiceItems_Select_List @Invoice_ID");
            // Convert.ToInt32 throws OverflowException for an id above Int32.MaxValue, before any
            // query runs.
            data.SetParameterInt("@Invoice_ID", Convert.ToInt32(lngInvoice_ID));
            data.ExecuteSelectSQL();
            if (data.ErrorReturn == "")
            {
                dtInvoiceItems = data.DataOut;
            }
            else
            {
                sErrorReturn = data.ErrorReturn;
                // Clearing the table here means a caller never gets an earlier invoice's lines
                // back after a failed select.
                dtInvoiceItems = null;
            }

            data = null;
            // This is the same reference that InvoiceItems holds, so changes to the returned table
            // show through that property.
            return dtInvoiceItems;
        }

        /// <summary>Loads the line Item_ID into the line properties and Invoice_ID.</summary>
        public void SelectInvoiceItem()
        {
            csGlobal globalfunctions = new csGlobal();
            csData data = new csData();
            DataRow drTemp;

            data.ConnVistaDB = globalfunctions.Conn.ToString();
            data.SetCommandSelect("sp_InvoiceItems_Select @Item_ID");
            data.SetParameterInt("@Item_ID", Convert.ToInt32(lngItem_ID));
            data.ExecuteSelectSQL();
            if (data.ErrorReturn == "")
            {
                // A missing row for Item_ID is not an error: the properties keep their values and
                // ErrorReturn stays as it was.
                if (data.DataOut.Rows.Count > 0)
                {
                    drTemp = data.DataOut.Rows[0];
                    // DBNull turns into an empty string, so a NULL column is skipped and the
                    // property keeps its earlier value. For example, reusing the object for a line
                    // whose Product_ID is NULL leaves the previous line's Product_ID in place.
                    if (drTemp["Invoice_ID"].ToString() != "") { lngInvoice_ID = Convert.ToInt64(drTemp["Invoice_ID"]); }
                    if (drTemp["Product_ID"].ToString() != "") { lngProduct_ID = Convert.ToInt64(drTemp["Product_ID"]); }
                    if (drTemp["SKU"].ToString() != "") { strSKU = drTemp["SKU"].ToString(); }
                    if (drTemp["Product_Name"].ToString() != "") { strProduct_Name = drTemp["Product_Name"].ToString(); }
                    if (drTemp["Description"].ToString() != "") { strDescription = drTemp["Description"].ToString(); }
                    if (drTemp["Quantity"].ToString() != "") { decQuantity = Convert.ToDecimal(drTemp["Quantity"]); }
                    if (drTemp["Price"].ToString() != "") { decPrice = Convert.ToDecimal(drTemp["Price"]); }
                    if (drTemp["Cost"].ToString() != "") { decCost = Convert.ToDecimal(drTemp["Cost"]); }
                    if (drTemp["Taxable"].ToString() != "") { blTaxable = Convert.ToBoolean(drTemp["Taxable"]); }
                    if (drTemp["Taxable2"].ToString() != "") { blTaxable2 = Convert.ToBoolean(drTemp["Taxable2"]); }
                }
            }
            else
            {
                // On failure the line properties are left untouched and still hold whatever was
                // set or loaded before.
                sErrorReturn = data.ErrorReturn;
            }

            data = null;
        }

        /// <summary>Adds the line to invoice Invoice_ID and puts its new id in Item_ID.</summary>
        public void InsertInvoiceItem()
        {
            csGlobal globalfunctions = new csGlobal();
            csData data = new csData();

            data.ConnVistaDB = globalfunctions.Conn.ToString();
            // The insert sends every column but Item_ID; the database assigns the id, which comes
            // back through InsertID.
            data.SetCommandInsert("sp_InvoiceItems_Insert");
            SetParameters(data);
            data.ExecuteInsertSQL();
            if (data.ErrorReturn == "")
            {
                // After this, Update and Delete on the same object act on the line just added.
                lngItem_ID = data.InsertID;
            }
            else
            {
                sErrorReturn = data.ErrorReturn;
            }

            data = null;
        }

        /// <summary>
        /// Writes the line properties over line Item_ID, so Item_ID must be set first, by
        /// SelectInvoiceItem or by an insert.
        /// </summary>
        public void UpdateInvoiceItem()
        {
            csGlobal globalfunctions = new csGlobal();
            csData data = new csData();

            data.ConnVistaDB = globalfunctions.Conn.ToString();
            data.SetCommandUpdate("sp_InvoiceItems_Update");
            // @Item_ID is added ahead of the shared column parameters, so the update takes the
            // same set as the insert plus the key.
            data.SetParameterInt("@Item_ID", Convert.ToInt32(lngItem_ID));
            SetParameters(data);
            data.ExecuteUpdateSQL();
            if (data.ErrorReturn != "")
            {
                sErrorReturn = data.ErrorReturn;
            }

            data = null;
        }

        public void DeleteInvoiceItem()
        {
            csGlobal globalfunctions = new csGlobal();
            csData data = new csData();

            data.ConnVistaDB = globalfunctions.Conn.ToString();
            // The delete goes through the update command path with only @Item_ID; none of the
            // other line properties are sent.
            data.SetCommandUpdate("sp_InvoiceItems_Delete");
            data.SetParameterInt("@Item_ID", Convert.ToInt32(lngItem_ID));
            data.ExecuteUpdateSQL();
            if (data.ErrorReturn != "")
            {
                sErrorReturn = data.ErrorReturn;
            }

            data = null;
        }

        /// <summary>
        /// Insert and update share this method, so a column added to the line must be added here
        /// for both to carry it. Invoice_ID ties the line to its invoice.
        /// </summary>
        private void SetParameters(csData data)
        {
            // Both ids pass through Convert.ToInt32, so an Invoice_ID or Product_ID above
            // Int32.MaxValue throws the same OverflowException.
            data.SetParameterInt("@Invoice_ID", Convert.ToInt32(lngInvoice_ID));
            data.SetParameterInt("@Product_ID", Convert.ToInt32(lngProduct_ID));
            data.SetParameterVarChar("@SKU", strSKU);
            data.SetParameterVarChar("@Product_Name", strProduct_Name);
            data.SetParameterVarChar("@Description", strDescription);
            // Quantity and Price are what csCalcInvoice multiplies per line; for example, 3 ×
            // 19.99 gives 59.97 before its rounding is applied.
            data.SetParameterDecimal("@Quantity", decQuantity);
            data.SetParameterDecimal("@Price", decPrice);
            data.SetParameterDecimal("@Cost", decCost);
            data.SetParameterBit("@Taxable", blTaxable);
            data.SetParameterBit("@Taxable2", blTaxable2);
        }
        #endregion
    }
}
