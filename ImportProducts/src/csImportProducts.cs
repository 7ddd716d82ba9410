/*
 * Reads a tab-separated file into a DataTable, taking column names from the first line and one row
 * from each later line, then builds products one at a time and inserts them. Setting FileLocation
 * starts the read at once. The columns and rows go into the single table exposed by Products. To
 * add a product, call SetProduct, then SetField for each field, then FinalizeProduct, because all
 * three work on the same cProd instance. ProductExists runs a separate search by product number.
 */
using System;
using System.IO;
using System.Data;
using Products;
using GarnoNex;
using System.Windows.Forms;


namespace ImportProducts
{
    public class csImportProducts
    {
        /// <summary>
        /// SetProduct sets this, and SetField and FinalizeProduct use it. Calling either of those
        /// before SetProduct fails on a null reference.
        /// </summary>
        Products.csProducts cProd;
        Products.csProductSearch cProdSearch;
        /// <summary>
        /// Every read adds its columns and rows to this one table rather than a new one.
        /// </summary>
        DataTable dtProducts = new DataTable("Products");
        string sFileLocation = "";

        bool bSKU = false;
        bool bProductName = false;
        bool bDescription = false;
        bool bCategory = false;
        bool bStock = false;
        bool bLowLimit = false;
        bool bPrice = false;
        bool bCost = false;
        bool bTaxable = false;
        bool bTaxable2 = false;
        bool bService = false;
        bool bBinLocation = false;

        public string FileLocation
        {
            get
            {
                return sFileLocation;
            }
            set
            {
                sFileLocation = value;
                // Assigning the path reads the file right away, so any read error comes out of
                // this setter.
                getUploadedFileData();
            }
        }
        public DataTable Products
        {
            get
            {
                return dtProducts;
            }
        }
        private DataTable getUploadedFileData()
        {
            
            // Values are split on tabs only and quotes are not handled, so a tab inside a value
            // splits it into two columns.
            char[] cSeparator = { '\t' };
            string sLine = "";
            string[] sCol = null;

            try
            {
                using (StreamReader reader = new StreamReader(sFileLocation))
                {


                    // Each header value becomes a column name, so a first line of "SKU\tPrice"
                    // gives the columns SKU and Price.
                    if ((sLine = reader.ReadLine()) != null)
                    {
                        sCol = sLine.Split(cSeparator);
                        foreach (string sValue in sCol)
                        {
                            dtProducts.Columns.Add(sValue);
                        }
                    }
                    else
                    {
                        // A file with no lines at all ends the read here, and the catch below
                        // passes it on to the caller.
                        throw new ApplicationException("The data provided is not in a valid format.");
                    }

                    while ((sLine = reader.ReadLine()) != null)
                    {
                        DataRow dr = dtProducts.NewRow();
                        // process input
                        sCol = sLine.Split(cSeparator);
                        // i is the column index. It starts again at zero for each line.
                        int i = 0;
                        foreach (string sValue in sCol)
                        {
                            // Values fill columns left to right, and a short line leaves its
                            // remaining columns as DBNull. A line with more values than headers
                            // throws, so reading stops there and the caller gets the error.
                            dr[i] = sValue;
                            i++;
                        }
                        dtProducts.Rows.Add(dr);
                        // store to datatable
                    }
                }
            }
            catch (Exception ex)
            {
                // Read errors are written to the console and passed on to the caller.
                Console.WriteLine(ex.Message);
                throw;
            }
            
            return dtProducts;
        }
        public Boolean ProductExists(string sProdID)
        {
            // Each call makes a new search that matches Product_Number against sProdID.
            cProdSearch = new Products.csProductSearch();
            cProdSearch.SearchBy = "Product_Number";
            cProdSearch.SearchOperator = " = '<value>'";
            cProdSearch.SearchText = sProdID;
            cProdSearch.SearchProducts();

            // Any count of one or more matching rows counts as existing.
            if (cProdSearch.ProductSearch.Rows.Count >= 1)
            {
                return true;
            }
            else
            {
                return false;
            }
        }
        public void SetProduct()
        {
            cProd = new Products.csProducts();
        }
        public void FinalizeProduct()
        {
            // Inserts whatever fields were set since the last SetProduct.
            cProd.InsertProducts();
        }
        public void SetField(string sField, string sData)
        {
            try
            {
                // Field names are trimmed and then compared case-sensitively, so "Price " matches
                // Price but "price" matches nothing. Unknown names are ignored.
                if (sField.Trim() == "SKU")
                { cProd.SKU = sData; }
                if (sField.Trim() == "ProductName")
                { cProd.Product_Name = sData; }
                if (sField.Trim() == "ProductNumber")
                { cProd.Product_Number = sData; }
                if (sField.Trim() == "Description")
                { cProd.Description = sData; }
                // A conversion failure, such as "abc" or an empty string for a number, throws
                // inside the try. The empty catch swallows it, so that field keeps its earlier
                // value and no error reaches the caller.
                if (sField.Trim() == "Category")
                { cProd.Category_ID = Convert.ToInt64(sData); }
                if (sField.Trim() == "Stock")
                { cProd.Stock = Convert.ToInt64(sData); }
                if (sField.Trim() == "LowLimit")
                { cProd.Low_Limit = Convert.ToInt64(sData); }
                if (sField.Trim() == "Price")
                { cProd.Price = Convert.ToDecimal(sData); }
                if (sField.Trim() == "Cost")
                { cProd.Cost = Convert.ToDecimal(sData); }
                // Convert.ToBoolean accepts only "True" or "False" in any letter case, so a value
                // like "1" or "yes" is dropped silently.
                if (sField.Trim() == "Taxable")
                { cProd.Taxable = Convert.ToBoolean(sData); }
                if (sField.Trim() == "Taxable2")
                { cProd.Taxable2 = Convert.ToBoolean(sData); }
                if (sField.Trim() == "Service")
                { cProd.Service = Convert.ToBoolean(sData); }
                if (sField.Trim() == "BinLocation")
                { cProd.Bin_Location = sData; }
            }
            catch (Exception)
            {
            }
        }
    }
}
