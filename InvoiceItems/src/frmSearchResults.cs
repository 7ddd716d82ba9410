/*
 * Looks up products and lets the user pick one for an invoice-item form. Setting Product_Name or
 * Product_Number runs a search right away and binds the result table to the grid, whose layout
 * handler then hides several columns by position. The select button reads the first cell of the
 * selected row as a product id, passes it to the form given through InvItem, asks that form to
 * load the product and closes. InvItem must be set before a pick can be passed back.
 */
using System;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;
using PureComponents.EntrySet;
using PureComponents.EntrySet.Controls;
using Infragistics.Shared;
using Infragistics.Win;
using Infragistics.Win.Misc;
using Infragistics.Win.UltraWinGrid;
using Infragistics.Win.UltraWinToolTip;
namespace InvoiceItems
{

    public partial class frmSearchResults : Form
    {

        public frmSearchResults()
        {
            InitializeComponent();
        }

        private frmInvoiceItem fInvItem;
        private Settings.csSettings cSettings = new Settings.csSettings();
        private Settings.csSearchFields cSearchField = new Settings.csSearchFields();
        private Products.csProductSearch cProdSearch = new Products.csProductSearch();
        private string strProduct_Name = "";

        private string strProduct_Number = "";

        /// <summary>
        /// Each setter runs a full search, so setting both properties searches twice.
        /// </summary>
        public string Product_Name
        {
            set
            {
                strProduct_Name = value;
                SearchProducts();
            }
        }

        public string Product_Number
        {
            set
            {
                strProduct_Number = value;
                SearchProducts();
            }
        }

        public frmInvoiceItem InvItem
        {
            set
            {
                fInvItem = value;
            }
        }

        private void tsbClose_Click(object sender, EventArgs e)
        {
            Close();
        }

        /// <summary>
        /// A non-empty name takes priority over the number, both for the search field and for the
        /// text. For example, name "bolt" with number "" searches the Product Name field for
        /// "bolt". SelectSearchSettingsField must run before SearchBy reads
        /// cSearchField.SearchField.
        /// </summary>
        private void SearchProducts()
        {
            cSettings.SelectSettings();
            cSearchField.SearchTable = "'tblProducts'";
            if (strProduct_Name != "")
            {
                cSearchField.DisplayAs = "'Product Name'";
            }
            else
            {
                cSearchField.DisplayAs = "'Product Number'";
            }
            cSearchField.SelectSearchSettingsField();

            cProdSearch.Active = true;
            cProdSearch.Service = true;
            cProdSearch.Product = true;

            cProdSearch.SearchOperator = " Like '%<value>%'";
            cProdSearch.SearchBy = cSearchField.SearchField;
            if (strProduct_Name != "")
            {
                cProdSearch.SearchText = strProduct_Name;
            }
            else
            {
                cProdSearch.SearchText = strProduct_Number;
            }
            cProdSearch.SearchOrderBy = "Product_Number";
            cProdSearch.SearchProducts();

            ugProductResults.DataSource = cProdSearch.ProductSearch;
        }

        private void ugProductResults_InitializeLayout(object sender, InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = SelectType.Single;
            e.Layout.Override.CellClickAction = CellClickAction.EditAndSelectText;
            e.Layout.AutoFitStyle = AutoFitStyle.ResizeAllColumns;

            // Hiding is by column position, so it depends on the column order of the bound result;
            // index 9 needs at least ten columns.
            e.Layout.Bands[0].Columns[0].Hidden = true;
            e.Layout.Bands[0].Columns[1].Hidden = true;
            e.Layout.Bands[0].Columns[3].Hidden = true;
            e.Layout.Bands[0].Columns[6].Hidden = true;
            e.Layout.Bands[0].Columns[7].Hidden = true;
            e.Layout.Bands[0].Columns[9].Hidden = true;
        }

        private void tsbEdit_Click(object sender, EventArgs e)
        {
            if (ugProductResults.Selected.Rows.Count != 0)
            {
                // With no linked invoice form, the click does nothing and the dialog stays open.
                if ((fInvItem != null))
                {
                    // Cells[0] is the hidden first column; its text must parse as a long, or
                    // Convert throws.
                    fInvItem.Product_ID = Convert.ToInt64(ugProductResults.Selected.Rows[0].Cells[0].Text.ToString());
                    fInvItem.GetProduct();
                    Close();
                }
            }
            else
            {
                MessageBox.Show("You must first select an item from the list.");
            }
        }
    }

}
