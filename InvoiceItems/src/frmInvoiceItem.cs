/*
 * Edits one invoice line in a modal dialog. Each property reads or writes its control directly, so
 * values set before ShowDialog appear on screen and edits are read back afterwards. Quantity and
 * Price are parsed from their text on every read. GetProduct overwrites the product fields and
 * Cost from a products record, and the search dialog opened by Find Product holds a reference to
 * this form.
 */
using System;
using System.Windows.Forms;

namespace InvoiceItems
{
    /// <summary>
    /// One line of an invoice or a quote: a product picked through frmSearchResults (which sets
    /// Product_ID and calls GetProduct) or typed by hand, with its quantity, price and the two
    /// taxable flags. The caller sets the properties for a line it edits, shows the form as a
    /// dialog and, on OK, reads them back and saves the line.
    /// </summary>
    public partial class frmInvoiceItem : Form
    {
        #region Form Globals

        /// <summary>
        /// Stays 0 for a hand-typed line unless the caller sets it; no control shows it, and only
        /// GetProduct reads it.
        /// </summary>
        private long lngProduct_ID = 0;
        /// <summary>
        /// Has no control of its own, so only Cost or GetProduct sets it.
        /// </summary>
        private decimal decCost = 0;

        public long Product_ID
        {
            get { return lngProduct_ID; }
            set { lngProduct_ID = value; }
        }

        public string SKU
        {
            get { return txtSKU.Text; }
            set { txtSKU.Text = value; }
        }

        public string Product_Name
        {
            get { return txtProductName.Text; }
            set { txtProductName.Text = value; }
        }

        public string Description
        {
            get { return txtDescription.Text; }
            set { txtDescription.Text = value; }
        }

        public decimal Quantity
        {
            get { return ReadNumber(txtQuantity); }
            // ToString keeps the decimal's scale and uses the current culture, so 1.50m shows as
            // "1.50".
            set { txtQuantity.Text = value.ToString(); }
        }

        public decimal Price
        {
            get { return ReadNumber(txtPrice); }
            set { txtPrice.Text = value.ToString(); }
        }

        /// <summary>The product's cost, kept with the line for the profit report.</summary>
        public decimal Cost
        {
            get { return decCost; }
            set { decCost = value; }
        }

        public bool Taxable
        {
            get { return chkTaxable.Checked; }
            set { chkTaxable.Checked = value; }
        }

        public bool Taxable2
        {
            get { return chkTaxable2.Checked; }
            set { chkTaxable2.Checked = value; }
        }

        #endregion Form Globals

        public frmInvoiceItem()
        {
            InitializeComponent();
            // Sets the text to "1" and "0", so an untouched new line reads back as one unit at
            // zero price.
            Quantity = 1;
            Price = 0;
        }

        #region Methods

        /// <summary>
        /// Fills the line from the product Product_ID names.
        /// </summary>
        public void GetProduct()
        {
            Products.csProducts cProd = new Products.csProducts();
            cProd.Product_ID = lngProduct_ID;
            cProd.SelectProducts();
            // On an error the message is shown and every field keeps its value. A successful load
            // replaces a hand-typed price with the product's price but leaves Quantity as it was.
            if (cProd.ErrorReturn != "")
            {
                MessageBox.Show(cProd.ErrorReturn);
                return;
            }
            SKU = cProd.SKU;
            Product_Name = cProd.Product_Name;
            Description = cProd.Description;
            Price = cProd.Price;
            Cost = cProd.Cost;
            Taxable = cProd.Taxable;
            Taxable2 = cProd.Taxable2;
        }

        private static decimal ReadNumber(TextBox txt)
        {
            decimal decValue;
            // TryParse uses the current culture and sets decValue to 0 on failure, so blank or
            // "abc" reads as 0. Where '.' is the decimal separator, "2.5" reads as 2.5.
            decimal.TryParse(txt.Text, out decValue);
            return decValue;
        }

        private void cmdFindProduct_Click(object sender, EventArgs e)
        {
            frmSearchResults fSearch = new frmSearchResults();
            // Passes this form so the search dialog can write its pick back into it.
            fSearch.InvItem = this;
            // Setting the name runs the search; an empty name lists every active product.
            fSearch.Product_Name = txtProductName.Text;
            fSearch.ShowDialog(this);
        }

        private void cmdOK_Click(object sender, EventArgs e)
        {
            // Only the name is checked, so a blank or non-numeric Quantity or Price still closes
            // with OK and reads back as 0.
            if (txtProductName.Text.Trim() == "")
            {
                MessageBox.Show("You must enter a Product Name.", "Product Name Missing", MessageBoxButtons.OK, MessageBoxIcon.Error);
                return;
            }
            DialogResult = DialogResult.OK;
            Close();
        }

        #endregion Methods

        #region Windows Form Designer generated code

        private System.Windows.Forms.TextBox txtSKU;
        private System.Windows.Forms.TextBox txtProductName;
        private System.Windows.Forms.TextBox txtDescription;
        private System.Windows.Forms.TextBox txtQuantity;
        private System.Windows.Forms.TextBox txtPrice;
        private System.Windows.Forms.CheckBox chkTaxable;
        private System.Windows.Forms.CheckBox chkTaxable2;
        private System.Windows.Forms.Button cmdFindProduct;
        private System.Windows.Forms.Button cmdOK;
        private System.Windows.Forms.Button cmdCancel;

        /// <summary>
        /// Lays out the five text boxes in rows 30 pixels apart, each with a label, so row 2
        /// (Description) has its label at y 75 and its box at y 72. Each box is named "txt" plus
        /// its label without spaces. Enter runs OK's name check, while Escape or Cancel closes with
        /// DialogResult.Cancel and no check.
        /// </summary>
        private void InitializeComponent()
        {
            this.txtSKU = new System.Windows.Forms.TextBox();
            this.txtProductName = new System.Windows.Forms.TextBox();
            this.txtDescription = new System.Windows.Forms.TextBox();
            this.txtQuantity = new System.Windows.Forms.TextBox();
            this.txtPrice = new System.Windows.Forms.TextBox();
            this.chkTaxable = new System.Windows.Forms.CheckBox();
            this.chkTaxable2 = new System.Windows.Forms.CheckBox();
            this.cmdFindProduct = new System.Windows.Forms.Button();
            this.cmdOK = new System.Windows.Forms.Button();
            this.cmdCancel = new System.Windows.Forms.Button();
            this.SuspendLayout();
            string[] labels = { "SKU", "Product Name", "Description", "Quantity", "Price" };
            TextBox[] boxes = { txtSKU, txtProductName, txtDescription, txtQuantity, txtPrice };
            for (int i = 0; i < boxes.Length; i++)
            {
                Label lbl = new Label();
                lbl.Text = labels[i];
                lbl.Location = new System.Drawing.Point(12, 15 + i * 30);
                lbl.Size = new System.Drawing.Size(100, 20);
                boxes[i].Location = new System.Drawing.Point(115, 12 + i * 30);
                boxes[i].Size = new System.Drawing.Size(200, 20);
                boxes[i].Name = "txt" + labels[i].Replace(" ", "");
                this.Controls.Add(lbl);
                this.Controls.Add(boxes[i]);
            }
            this.cmdFindProduct.Location = new System.Drawing.Point(320, 41);
            this.cmdFindProduct.Size = new System.Drawing.Size(90, 23);
            this.cmdFindProduct.Text = "Find Product";
            this.cmdFindProduct.Click += new System.EventHandler(this.cmdFindProduct_Click);
            this.chkTaxable.Location = new System.Drawing.Point(115, 162);
            this.chkTaxable.Text = "Taxable";
            this.chkTaxable2.Location = new System.Drawing.Point(225, 162);
            this.chkTaxable2.Text = "Taxable 2";
            this.cmdOK.Location = new System.Drawing.Point(240, 200);
            this.cmdOK.Text = "OK";
            this.cmdOK.Click += new System.EventHandler(this.cmdOK_Click);
            this.cmdCancel.Location = new System.Drawing.Point(325, 200);
            this.cmdCancel.Text = "Cancel";
            this.cmdCancel.DialogResult = DialogResult.Cancel;
            this.Controls.Add(this.cmdFindProduct);
            this.Controls.Add(this.chkTaxable);
            this.Controls.Add(this.chkTaxable2);
            this.Controls.Add(this.cmdOK);
            this.Controls.Add(this.cmdCancel);
            this.AcceptButton = this.cmdOK;
            this.CancelButton = this.cmdCancel;
            this.ClientSize = new System.Drawing.Size(420, 240);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent;
            this.Text = "Invoice Item";
            this.ResumeLayout(false);
            this.PerformLayout();
        }

        #endregion
    }
}
