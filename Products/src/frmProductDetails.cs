/*
 * A product add/edit form: the constructor binds the three dropdowns (categories from cCats, plus
 * two small in-memory tables), shows the blank cProd values, then forces status "Active", the
 * first category and the tax defaults from settings. Setting Product_ID afterwards loads an
 * existing product into cProd and replaces those defaults on screen. The Update button copies the
 * controls back into the same cProd, inserts when the ID is 0 and updates otherwise, reports
 * ErrorReturn and closes. Reload and Delete also act on that one shared cProd instance, so
 * Product_ID must be set first for them to target an existing record.
 */
using System;
using System.ComponentModel;
using System.Data;
using System.Windows.Forms;

namespace Products
{
    public partial class frmProductDetails
    {
        #region Form Globals

        Settings.csSettings cSettings = new Settings.csSettings();
        ProductCategories.csProductCategories cCats = new ProductCategories.csProductCategories();
        /// <summary>
        /// The single product object shared by load, save, reload and delete; LoadProduct sets its
        /// Product_ID before selecting.
        /// </summary>
        csProducts cProd = new csProducts();

        /// <summary>
        /// Filled once by YesNo() in the constructor; a second call would add a duplicate column
        /// name, which DataTable rejects.
        /// </summary>
        DataTable dtYesNo = new DataTable();		//  for yes/No pulldowns
        DataTable dtStatus = new DataTable();		//  for Active/Inactive pulldowns

        /// <summary>
        /// Zero means a new product: it picks insert over update when saving and the reset path
        /// over a reload in tsbReload_Click.
        /// </summary>
        private long lngProduct_ID;	//  Hold variable passed in from parent form for the Product to be used

        /// <summary>
        /// Write-only; assigning it loads the record straight away and overwrites every control,
        /// including the tax defaults the constructor applied.
        /// </summary>
        public long Product_ID
        {
            set
            {
                this.lngProduct_ID = value;
                LoadProduct();
            }
        }
        #endregion Form Globals

        #region Constructor

        public frmProductDetails()
        {
            // Data sources are bound before MoveProductToForm so the later Value and Text
            // assignments have rows to match.
            InitializeComponent();

            //  Load the Products Category DropDown box
            cCats.SelectProductCategoriesAll();
            cboProductCategory.DataSource = cCats.ProductCategories;

            //  Load the yesNo table for Service
            YesNo();
            cboProductIsService.DataSource = dtYesNo;

            //  Load the product status table
            Active();
            this.cboProductStatus.DataSource = dtStatus;

            //  Move the product properties to the form
            MoveProductToForm();
            cboProductStatus.Text = "Active";
            // Needs at least one category row; Rows[0] throws on an empty category table.
            cboProductCategory.Rows[0].Selected = true;

            //  Load the Taxable flags
            cSettings.SelectSettings();
            // Done after MoveProductToForm so the settings defaults replace the Taxable flags
            // copied from the blank cProd.
            chkProductTaxable1.Checked = cSettings.Product_Tax_1_Default;
            chkProductTaxable2.Checked = cSettings.Product_Tax_2_Default;
        }
        #endregion Constructor

        #region Methods
        private void MoveProductToForm()
        {
            this.txtProductBinLocation.Text = cProd.Bin_Location;
            this.txtProductCost.Text = cProd.Cost.ToString();
            this.txtProductDescription.Text = cProd.Description;
            this.txtProductLow.Text = cProd.Low_Limit.ToString();
            this.txtProductName.Text = cProd.Product_Name;
            this.txtProductNotes.Text = cProd.Private_Notes;
            this.txtProductNumber.Text = cProd.Product_Number;
            this.txtProductPrice.Text = cProd.Price.ToString();
            this.txtProductSKU.Text = cProd.SKU;
            this.txtProductStock.Text = cProd.Stock.ToString();

            // Matched against the combo's ValueMember, Category_ID, as a string.
            cboProductCategory.Value = cProd.Category_ID.ToString();
            if (cProd.Service == true)
            {
                // The text must equal a row of dtYesNo, which holds only "Yes" and "No".
                cboProductIsService.Text = "Yes";
            }
            else
            {
                cboProductIsService.Text = "No";
            }

            cboProductStatus.Text = cProd.Status;

            chkProductTaxable1.Checked = cProd.Taxable;
            chkProductTaxable2.Checked = cProd.Taxable2;
        }
        /// <summary>
        /// Saves the form: checks the name, fills blank counts with "0", copies every control into
        /// cProd, then inserts or updates and closes the form whether or not ErrorReturn reported a
        /// failure.
        /// </summary>
        private void MoveProductToObject()
        {
            //  Check to see if the numeric vlaues are blank
            //  If so then load "0" into them
            //  Only if the user didin[t type anything in treu will it replace them with 0

            if (this.txtProductName.Text == "")
            {
                MessageBox.Show("You must enter a Product Name.", "Product Name Missing", MessageBoxButtons.OK, MessageBoxIcon.Error);
                // Returns before anything is copied, so cProd is unchanged and the form stays
                // open.
                return;
            }
            if (txtProductStock.Text == "")
            {
                this.txtProductStock.Text = "0";
            }

            if (txtProductLow.Text == "")
            {
                this.txtProductLow.Text = "0";
            }

            cProd.Bin_Location = txtProductBinLocation.Text;
            // Reads the editor's Value, not its Text; Convert.ToDecimal turns a null Value into 0.
            cProd.Cost = Convert.ToDecimal(txtProductCost.Value);
            cProd.Description = txtProductDescription.Text;
            //  USE THE REGEX MODULE TO CHECK THAT THE NUMBERS ARE NUMBERS
            if (IsTextValidated(txtProductLow.Text) == true)
            {
                // Only all-digit text reaches here, but a digit string past Int32.MaxValue, e.g.
                // "3000000000", still makes Convert.ToInt32 throw OverflowException.
                cProd.Low_Limit = Convert.ToInt32(txtProductLow.Text);
            }
            else
            {
                // Any non-digit text is stored as 0: "12a" and "-5" both become 0.
                cProd.Low_Limit = 0;
            }
            cProd.Product_Name = txtProductName.Text;
            cProd.Private_Notes = txtProductNotes.Text;
            cProd.Product_Number = txtProductNumber.Text;
            cProd.Price = Convert.ToDecimal(txtProductPrice.Value);
            cProd.SKU = txtProductSKU.Text;
            //  USE THE REGEX MODULE TO CHECK THAT THE NUMBERS ARE NUMBERS
            if (this.IsTextValidated(txtProductStock.Text) == true)
            {
                cProd.Stock = Convert.ToInt32(txtProductStock.Text);
            }
            else
            {
                cProd.Stock = 0;
            }

            // Convert.ToInt64 turns a null combo Value into 0.
            cProd.Category_ID = Convert.ToInt64(cboProductCategory.Value);
            // Only the exact text "Yes" sets Service; anything else, including an empty box, saves
            // false.
            if (cboProductIsService.Text == "Yes")
            {
                cProd.Service = true;
            }
            else
            {
                cProd.Service = false;
            }

            cProd.Status = cboProductStatus.Text;
            cProd.Taxable = chkProductTaxable1.Checked;
            cProd.Taxable2 = chkProductTaxable2.Checked;

            if (this.lngProduct_ID == 0)
            {
                cProd.InsertProducts();
            }
            else
            {
                cProd.UpdateProducts();
                // Keeps the form's ID in step with whatever cProd holds after the update.
                this.lngProduct_ID = cProd.Product_ID;
            }

            // An empty ErrorReturn is the success signal; the form closes in either case.
            if (cProd.ErrorReturn != "")
            {
                MessageBox.Show(cProd.ErrorReturn);
            }
            else
            {
                MessageBox.Show("Product Update Complete");
            }
            this.Close();
        }
        /// <summary>
        /// Fetches the record for lngProduct_ID into cProd, retitles the header and window with
        /// "Edit " plus the name, then shows the values.
        /// </summary>
        private void LoadProduct()
        {
            cProd.Product_ID = lngProduct_ID;
            cProd.SelectProducts();
            this.Header1.Text = "Edit " + cProd.Product_Name;
            this.Text = "Edit " + cProd.Product_Name;
            MoveProductToForm();

        }

        /// <summary>
        /// The category list shows only the name column; hiding column 0 relies on the ID being the
        /// first column of the categories table.
        /// </summary>
        private void cboProductCategory_InitializeLayout(object sender, Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs e)
        {
            // Set initial values.
            e.Layout.Override.SelectTypeRow =
                Infragistics.Win.UltraWinGrid.SelectType.Single;

            // Allow clicking directly on cells to activate them.
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;

            // Enable column sizing.
            e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns;

            //  Turn off column headers
            e.Layout.Bands[0].ColHeadersVisible = false;

            //  Hide Category ID
            e.Layout.Bands[0].Columns[0].Hidden = true;

        }
        /// <summary>
        /// Builds the one-column "Yes"/"No" list for the service dropdown.
        /// </summary>
        private void YesNo()
        {
            DataColumn colYesNo = new DataColumn();
            colYesNo.DataType = System.Type.GetType("System.String");
            colYesNo.ColumnName = "YesNo";

            dtYesNo.Columns.Add(colYesNo);

            DataRow workRow = dtYesNo.NewRow();

            // "YesNO" still finds the "YesNo" column because DataTable column lookup by name
            // ignores case when only one column matches.
            workRow["YesNO"] = "Yes";

            dtYesNo.Rows.Add(workRow);

            workRow = dtYesNo.NewRow();

            workRow["YesNO"] = "No";

            dtYesNo.Rows.Add(workRow);
        }
        /// <summary>
        /// Builds the "Active"/"InActive" status list; the constructor and reload select "Active"
        /// by text.
        /// </summary>
        private void Active()
        {
            DataColumn colActive = new DataColumn();
            colActive.DataType = System.Type.GetType("System.String");
            colActive.ColumnName = "Active";

            dtStatus.Columns.Add(colActive);

            DataRow workRow = dtStatus.NewRow();

            workRow["Active"] = "Active";

            dtStatus.Rows.Add(workRow);

            workRow = dtStatus.NewRow();

            workRow["Active"] = "InActive";

            dtStatus.Rows.Add(workRow);
        }
        /// <summary>
        /// Returns true when the text has no character outside 0-9: "42" passes, "4.2" and " 7"
        /// fail, and an empty string passes, which is why blanks are set to "0" first.
        /// </summary>
        private bool IsTextValidated(String strTextEntry)
        {
            //  Based on the patten only allow 0 to 9

            System.Text.RegularExpressions.Regex r = new System.Text.RegularExpressions.Regex("[^0-9]");
            return !r.IsMatch(strTextEntry);
        }
        #endregion Methods

        #region Events

        #region Form Events


        private void tsbEdit_Click(object sender, System.EventArgs e)
        {
            // The Update Product button; all saving happens in MoveProductToObject.
            MoveProductToObject();
        }

        #endregion Form Events

        #region User Control Events

        /// <summary>
        /// The status table has a single column, so only the headers are hidden here.
        /// </summary>
        private void cboProductStatus_InitializeLayout(object sender, Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs e)
        {
            // Set initial values.
            e.Layout.Override.SelectTypeRow =
                Infragistics.Win.UltraWinGrid.SelectType.Single;

            // Allow clicking directly on cells to activate them.
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;

            // Enable column sizing.
            e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns;

            //  Turn off column headers
            e.Layout.Bands[0].ColHeadersVisible = false;
        }


        /// <summary>
        /// Same layout as the status list; the single YesNo column stays visible.
        /// </summary>
        private void cboProductIsService_InitializeLayout(object sender, Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs e)
        {
            // Set initial values.
            e.Layout.Override.SelectTypeRow =
                Infragistics.Win.UltraWinGrid.SelectType.Single;

            // Allow clicking directly on cells to activate them.
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;

            // Enable column sizing.
            e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns;

            //  Turn off column headers
            e.Layout.Bands[0].ColHeadersVisible = false;

        }

        #endregion User Control Events

        private void tsbClose_Click(object sender, EventArgs e)
        {
            this.Close();
        }
        /// <summary>
        /// An existing product is re-read from the store, discarding unsaved edits; a new one gets
        /// the constructor's defaults again.
        /// </summary>
        private void tsbReload_Click(object sender, EventArgs e)
        {
            if (this.lngProduct_ID != 0)
            {
                LoadProduct();
            }
            else
            {
                MoveProductToForm();
                cboProductStatus.Text = "Active";
                // Same precondition as the constructor: at least one category row.
                cboProductCategory.Rows[0].Selected = true;

                //  Load the Taxable flags
                cSettings.SelectSettings();
                chkProductTaxable1.Checked = cSettings.Product_Tax_1_Default;
                chkProductTaxable2.Checked = cSettings.Product_Tax_2_Default;
            }
        }

        private void tsbDelete_Click(object sender, EventArgs e)
        {
            // Used twice below to put a blank line between the question and the note.
            string LineFeed = "\r\n";
            string strMSG = "Are you sure that you want to PERMANTLY delete this product from the system?" + LineFeed + LineFeed + "NOTE: Products on Invoices WILL NOT be deleted.";
            DialogResult dlgRes = MessageBox.Show(strMSG, "Delete Product", MessageBoxButtons.YesNo, MessageBoxIcon.Warning);

            if (dlgRes == DialogResult.Yes)
            {
                // Deletes whatever record cProd currently identifies; on error the message shows
                // and the form stays open, on success it closes.
                cProd.DeleteProducts();
                if (cProd.ErrorReturn != "")
                {
                    MessageBox.Show(cProd.ErrorReturn);
                }
                else
                {
                    this.Close();
                }
            }
        }
        #endregion Events
    }
}
