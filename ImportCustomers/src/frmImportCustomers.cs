/*
 * Loads a customer file, previews it in the grid, checks it, and on request adds its rows as
 * customers. Choosing a file sets FileLoc, which runs VerifyFile. VerifyFile rebuilds cImportCust
 * from the file, binds its Customers table to the grid, colours every cell and sets bFileVerified.
 * The import button reads bFileVerified and calls CompleteImport, which runs ProcessLine for each
 * grid row. ProcessLine maps each column caption to SetField on a fresh csImportCustomers, calls
 * SetCustomer before those fields and FinalizeCustomer after them. Reload reads the same path
 * again and verifies it from the start.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Data;
using System.Windows.Forms;
using Infragistics.Win.UltraWinGrid;

namespace ImportCustomers
{
	/// <summary>
	/// Previews a customer file in the grid, checks that every line has a customer number, and adds
	/// every row to the customers, skipping customer numbers already there, only when no checked
	/// cell failed.
	/// </summary>
	public partial class frmImportCustomers : Form
	{
        /// <summary>
        /// Replaced on every VerifyFile run. Its Customers table is the grid's data source and
        /// supplies the column captions that ProcessLine passes as field names.
        /// </summary>
        private csImportCustomers cImportCust;
        private System.Windows.Forms.OpenFileDialog openFileDialog1;
        internal System.Windows.Forms.Panel pnImportCustHeader;
        private System.Windows.Forms.Panel pnNotify;
        private System.Windows.Forms.Label lblNotify;
        internal PureComponents.EntrySet.Controls.Header Header1;
        internal System.Windows.Forms.Panel pnMenu;
        internal System.Windows.Forms.ToolStrip tsFormMenu;
        internal System.Windows.Forms.ToolStripButton tsbEdit;
        internal System.Windows.Forms.ToolStripSeparator ToolStripSeparator2;
        internal System.Windows.Forms.ToolStripButton tsbReload;
        internal System.Windows.Forms.ToolStripSeparator ToolStripSeparator4;
        private System.Windows.Forms.ToolStripButton tsbSelectFile;
        private System.Windows.Forms.ToolStripSeparator toolStripSeparator1;
        internal System.Windows.Forms.ToolStripButton tsbClose;
        internal System.Windows.Forms.Panel pnCustomerResults;
        internal Infragistics.Win.UltraWinGrid.UltraGrid ugCustomersSearch;
        
        //Data Variables    
        private string sFile = "";
        /// <summary>
        /// Starts true, so with no file loaded the import button runs over an empty grid and adds
        /// nothing.
        /// </summary>
        private bool bFileVerified = true;

        //Actions
        public string FileLoc
        {
            // Setting the path starts loading and verification at once, so callers never set it to
            // preview later.
            set { sFile = value;
                  VerifyFile();
            }
        }

		/// <summary>
		/// Only builds the controls. Nothing is loaded until FileLoc is set or a file is picked.
		/// </summary>
		public frmImportCustomers()
		{
			InitializeComponent();
		}

        private void tsbClose_Click(object sender, System.EventArgs e)
        {
            Close();
        }

        private void tsbSelectFile_Click(object sender, System.EventArgs e)
        {
            FileDialog dlg = openFileDialog1;
            if (dlg.ShowDialog(this) == DialogResult.OK)
            {
                // Setting FileLoc runs VerifyFile at once, so the grid is rebuilt before the
                // dialog is disposed below.
                FileLoc = dlg.FileName.ToString();
            }
            else
            {
                // On cancel the earlier path and grid stay as they were.
                MessageBox.Show("Cancelled");
            }
            dlg.Dispose();
        }

        private void VerifyFile()
        {
            bool bBadLine = false;
            lblNotify.Text = "Importing File";
            // Reset on every run, so a later file or reload is judged on its own and an earlier
            // failure does not carry over.
            bFileVerified = true;
            cImportCust = new csImportCustomers();
            try
            {
                cImportCust.FileLocation = sFile;
            }
            catch (Exception ex)
            {
                // A file that cannot be read whole is refused.
                bFileVerified = false;
                MessageBox.Show(ex.Message);
            }
            // Bound even after a read failure, so the grid shows whatever the new object holds.
            ugCustomersSearch.DataSource = cImportCust.Customers;
            lblNotify.Text = "Import Complete Starting Validation";
            this.Refresh();
            // The grid stays hidden while its cells are recoloured and is shown again at the end.
            // Meanwhile the label keeps reporting progress through Refresh.
            ugCustomersSearch.Visible = false;

            for (int iCount=0; iCount < ugCustomersSearch.Rows.Count; iCount++)
            {
                // The count is zero-based. With 5 rows the label runs from "Verifying Record 0 of
                // 5" to "4 of 5".
                lblNotify.Text = "Verifying Record " + iCount.ToString() + " of " + ugCustomersSearch.Rows.Count.ToString();
                this.Refresh();
                bBadLine = false;
                
                for (int i=0; i<cImportCust.Customers.Columns.Count; i++)
                {
                    // Every cell starts green. The test below turns a blank customer number red.
                    ugCustomersSearch.Rows[iCount].Cells[i].Appearance.BackColor = Color.LightGreen;

                    // A blank number would match every customer in CustomerExists.
                    if (cImportCust.Customers.Columns[i].Caption.Trim() == "CustomerNumber")
                    {
                        //Customer Number cannot be blank
                        if (ugCustomersSearch.Rows[iCount].Cells[i].Value.ToString().Trim() == "")
                        {
                            ugCustomersSearch.Rows[iCount].Cells[i].Appearance.BackColor = Color.Red;
                            bFileVerified = false;
                            bBadLine = true;
                        }
                    }
                }
                // The row's other cells, still green, turn yellow. With five columns and a blank
                // number, the row shows one red and four yellow cells.
                if (bBadLine)
                {
                    for (int i = 0; i < cImportCust.Customers.Columns.Count; i++)
                    {
                        if (ugCustomersSearch.Rows[iCount].Cells[i].Appearance.BackColor == Color.LightGreen)
                        {
                            ugCustomersSearch.Rows[iCount].Cells[i].Appearance.BackColor = Color.Yellow;
                        }
                    }
                }
            }
            // A file with no column captioned CustomerNumber has nothing checked and passes.
            if (bFileVerified)
            {
                lblNotify.Text = "Verification PASSED";
            }
            else
            {
                lblNotify.Text = "Verification FAILED please check the fields in RED";
            }
            ugCustomersSearch.Visible = true;
        }

        private void CompleteImport()
        {
            lblNotify.Text = "Importing File";
            this.Refresh();
            ugCustomersSearch.Visible = false;
            // Values come from the grid as it is now, so edits made after verification are
            // imported as shown.
            for (int iLoop = 0; iLoop < ugCustomersSearch.Rows.Count; iLoop++)
            {
                lblNotify.Text = "Importing Record " + iLoop.ToString() + " of " + ugCustomersSearch.Rows.Count.ToString();
                this.Refresh();
                ProcessLine(iLoop);
            }
            ugCustomersSearch.Visible = true;
            // This sets the final count, since the loop's last message stops one short, as in "4
            // of 5".
            lblNotify.Text = "Importing Record " + ugCustomersSearch.Rows.Count.ToString() + " of " + ugCustomersSearch.Rows.Count.ToString();
        }

        /// <summary>
        /// i is the grid row index. Columns are read by position from cImportCust.Customers, so
        /// they line up with that row's cells.
        /// </summary>
        private void ProcessLine(int i)
        {
            
            // Each row gets its own object: SetCustomer must run before the fields are set and
            // FinalizeCustomer after all of them.
            csImportCustomers cCustomers = new csImportCustomers();
            cCustomers.SetCustomer();

            for (int iLoop = 0; iLoop < cImportCust.Customers.Columns.Count; iLoop++)
            {
                // Captions are compared trimmed here but passed untrimmed to SetField below. When
                // the number exists, the method returns before FinalizeCustomer, after the columns
                // to its left have already gone to SetField.
                if (cImportCust.Customers.Columns[iLoop].Caption.Trim() == "CustomerNumber" && cCustomers.CustomerExists(ugCustomersSearch.Rows[i].Cells[iLoop].Value.ToString()))
                {
                    return;
                }
                // The column caption is passed as the field name and every value is passed as
                // text.
                cCustomers.SetField(cImportCust.Customers.Columns[iLoop].Caption.ToString(), ugCustomersSearch.Rows[i].Cells[iLoop].Value.ToString());
            }
            // Runs only when no column returned early, after every column of the row has been set.
            cCustomers.FinalizeCustomer();
            cCustomers = null;
            GC.Collect();
        }

        private void tsbEdit_Click(object sender, EventArgs e)
        {
            // Import is all-or-nothing and depends on the result of the most recent verification.
            if (bFileVerified)
            {
                // bFileVerified is left as it is after the import, so the button can run the
                // import again over the same grid rows.
                CompleteImport();
                MessageBox.Show("Import complete");
            }
            else
            {
                MessageBox.Show("This file cannot be imported until the errors are fixed. Please check the fields that are colored in red.");
            }
        }

        private void tsbReload_Click(object sender, EventArgs e)
        {
            lblNotify.Text = "Reseting Grids";
            // Unbinding first clears the old rows and their colours before VerifyFile builds a new
            // source from the same path.
            ugCustomersSearch.DataSource = null;
            this.Refresh();
            // The file is read again from sFile, so edits made in the grid are discarded and
            // verification starts over.
            VerifyFile();
        }

        #region Windows Form generated Items
		/// <summary>
		/// Clean up any resources being used.
		/// </summary>
        /// 
        private System.ComponentModel.IContainer components;
		protected override void Dispose( bool disposing )
		{
			if( disposing )
			{
				if (components != null) 
				{
					components.Dispose();
				}
			}
			base.Dispose( disposing );
		}

		#region Windows Form Designer generated code
		/// <summary>
		/// Required method for Designer support - do not modify
		/// the contents of this method with the code editor.
		/// </summary>
		private void InitializeComponent()
		{
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(frmImportCustomers));
            this.openFileDialog1 = new System.Windows.Forms.OpenFileDialog();
            this.pnImportCustHeader = new System.Windows.Forms.Panel();
            this.pnNotify = new System.Windows.Forms.Panel();
            this.lblNotify = new System.Windows.Forms.Label();
            this.Header1 = new PureComponents.EntrySet.Controls.Header();
            this.pnMenu = new System.Windows.Forms.Panel();
            this.tsFormMenu = new System.Windows.Forms.ToolStrip();
            this.tsbEdit = new System.Windows.Forms.ToolStripButton();
            this.ToolStripSeparator2 = new System.Windows.Forms.ToolStripSeparator();
            this.tsbReload = new System.Windows.Forms.ToolStripButton();
            this.ToolStripSeparator4 = new System.Windows.Forms.ToolStripSeparator();
            this.tsbSelectFile = new System.Windows.Forms.ToolStripButton();
            this.toolStripSeparator1 = new System.Windows.Forms.ToolStripSeparator();
            this.tsbClose = new System.Windows.Forms.ToolStripButton();
            this.pnCustomerResults = new System.Windows.Forms.Panel();
            this.ugCustomersSearch = new Infragistics.Win.UltraWinGrid.UltraGrid();
            this.pnImportCustHeader.SuspendLayout();
            this.pnNotify.SuspendLayout();
            this.pnMenu.SuspendLayout();
            this.tsFormMenu.SuspendLayout();
            this.pnCustomerResults.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ugCustomersSearch)).BeginInit();
            this.SuspendLayout();
            // 
            // openFileDialog1
            // 
            this.openFileDialog1.FileName = "openFileDialog1";
            // 
            // pnImportCustHeader
            // 
            this.pnImportCustHeader.Controls.Add(this.pnNotify);
            this.pnImportCustHeader.Controls.Add(this.Header1);
            this.pnImportCustHeader.Dock = System.Windows.Forms.DockStyle.Top;
            this.pnImportCustHeader.Location = new System.Drawing.Point(0, 0);
            this.pnImportCustHeader.Name = "pnImportCustHeader";
            this.pnImportCustHeader.Size = new System.Drawing.Size(952, 71);
            this.pnImportCustHeader.TabIndex = 2;
            // 
            // pnNotify
            // 
            this.pnNotify.Controls.Add(this.lblNotify);
            this.pnNotify.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.pnNotify.Location = new System.Drawing.Point(0, 38);
            this.pnNotify.Name = "pnNotify";
            this.pnNotify.Padding = new System.Windows.Forms.Padding(3);
            this.pnNotify.Size = new System.Drawing.Size(952, 33);
            this.pnNotify.TabIndex = 7;
            // 
            // lblNotify
            // 
            this.lblNotify.AutoSize = true;
            this.lblNotify.Dock = System.Windows.Forms.DockStyle.Fill;
            this.lblNotify.Font = new System.Drawing.Font("Microsoft Sans Serif", 14F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblNotify.Location = new System.Drawing.Point(3, 3);
            this.lblNotify.Name = "lblNotify";
            this.lblNotify.Size = new System.Drawing.Size(66, 24);
            this.lblNotify.TabIndex = 0;
            this.lblNotify.Text = "label1";
            // 
            // Header1
            // 
            this.Header1.BackColor = System.Drawing.Color.Transparent;
            this.Header1.Dock = System.Windows.Forms.DockStyle.Fill;
            this.Header1.Image = null;
            this.Header1.ImageAlign = System.Drawing.ContentAlignment.TopLeft;
            this.Header1.Location = new System.Drawing.Point(0, 0);
            this.Header1.Name = "Header1";
            this.Header1.Size = new System.Drawing.Size(952, 71);
            this.Header1.TabIndex = 0;
            this.Header1.Text = "Import Customers Preview";
            this.Header1.TextAlign = System.Drawing.ContentAlignment.TopLeft;
            // 
            // pnMenu
            // 
            this.pnMenu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.pnMenu.Controls.Add(this.tsFormMenu);
            this.pnMenu.Dock = System.Windows.Forms.DockStyle.Right;
            this.pnMenu.Location = new System.Drawing.Point(815, 71);
            this.pnMenu.Name = "pnMenu";
            this.pnMenu.Padding = new System.Windows.Forms.Padding(3);
            this.pnMenu.Size = new System.Drawing.Size(137, 534);
            this.pnMenu.TabIndex = 3;
            // 
            // tsFormMenu
            // 
            this.tsFormMenu.BackColor = System.Drawing.Color.Transparent;
            this.tsFormMenu.Dock = System.Windows.Forms.DockStyle.Fill;
            this.tsFormMenu.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden;
            this.tsFormMenu.ImageScalingSize = new System.Drawing.Size(48, 48);
            this.tsFormMenu.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.tsbEdit,
            this.ToolStripSeparator2,
            this.tsbReload,
            this.ToolStripSeparator4,
            this.tsbSelectFile,
            this.toolStripSeparator1,
            this.tsbClose});
            this.tsFormMenu.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow;
            this.tsFormMenu.Location = new System.Drawing.Point(3, 3);
            this.tsFormMenu.Margin = new System.Windows.Forms.Padding(5, 0, 5, 0);
            this.tsFormMenu.Name = "tsFormMenu";
            this.tsFormMenu.RenderMode = System.Windows.Forms.ToolStripRenderMode.System;
            this.tsFormMenu.Size = new System.Drawing.Size(129, 526);
            this.tsFormMenu.TabIndex = 2;
            this.tsFormMenu.Text = "ToolStrip1";
            // 
            // tsbEdit
            // 
            this.tsbEdit.Image = ((System.Drawing.Image)(resources.GetObject("tsbEdit.Image")));
            this.tsbEdit.ImageTransparentColor = System.Drawing.Color.Magenta;
            this.tsbEdit.Name = "tsbEdit";
            this.tsbEdit.Size = new System.Drawing.Size(127, 65);
            this.tsbEdit.Text = "Finalize Import";
            this.tsbEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText;
            this.tsbEdit.ToolTipText = "Finalize Import";
            this.tsbEdit.Click += new System.EventHandler(this.tsbEdit_Click);
            // 
            // ToolStripSeparator2
            // 
            this.ToolStripSeparator2.Name = "ToolStripSeparator2";
            this.ToolStripSeparator2.Size = new System.Drawing.Size(127, 6);
            // 
            // tsbReload
            // 
            this.tsbReload.Image = ((System.Drawing.Image)(resources.GetObject("tsbReload.Image")));
            this.tsbReload.ImageTransparentColor = System.Drawing.Color.Magenta;
            this.tsbReload.Name = "tsbReload";
            this.tsbReload.Size = new System.Drawing.Size(127, 65);
            this.tsbReload.Text = "Reload Customers";
            this.tsbReload.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText;
            this.tsbReload.ToolTipText = "Reload Customers";
            this.tsbReload.Click += new System.EventHandler(this.tsbReload_Click);
            // 
            // ToolStripSeparator4
            // 
            this.ToolStripSeparator4.Name = "ToolStripSeparator4";
            this.ToolStripSeparator4.Size = new System.Drawing.Size(127, 6);
            // 
            // tsbSelectFile
            // 
            this.tsbSelectFile.Image = ((System.Drawing.Image)(resources.GetObject("tsbSelectFile.Image")));
            this.tsbSelectFile.ImageTransparentColor = System.Drawing.Color.Magenta;
            this.tsbSelectFile.Name = "tsbSelectFile";
            this.tsbSelectFile.Size = new System.Drawing.Size(127, 65);
            this.tsbSelectFile.Text = "Select File";
            this.tsbSelectFile.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText;
            this.tsbSelectFile.ToolTipText = "Select File";
            this.tsbSelectFile.Click += new System.EventHandler(this.tsbSelectFile_Click);
            // 
            // toolStripSeparator1
            // 
            this.toolStripSeparator1.Name = "toolStripSeparator1";
            this.toolStripSeparator1.Size = new System.Drawing.Size(127, 6);
            // 
            // tsbClose
            // 
            this.tsbClose.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right;
            this.tsbClose.Image = ((System.Drawing.Image)(resources.GetObject("tsbClose.Image")));
            this.tsbClose.ImageTransparentColor = System.Drawing.Color.Magenta;
            this.tsbClose.Name = "tsbClose";
            this.tsbClose.Size = new System.Drawing.Size(127, 65);
            this.tsbClose.Text = "Close";
            this.tsbClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText;
            this.tsbClose.ToolTipText = "Close";
            this.tsbClose.Click += new System.EventHandler(this.tsbClose_Click);
            // 
            // pnCustomerResults
            // 
            this.pnCustomerResults.Controls.Add(this.ugCustomersSearch);
            this.pnCustomerResults.Dock = System.Windows.Forms.DockStyle.Fill;
            this.pnCustomerResults.Location = new System.Drawing.Point(0, 71);
            this.pnCustomerResults.Name = "pnCustomerResults";
            this.pnCustomerResults.Size = new System.Drawing.Size(815, 534);
            this.pnCustomerResults.TabIndex = 4;
            // 
            // ugCustomersSearch
            // 
            this.ugCustomersSearch.Cursor = System.Windows.Forms.Cursors.Hand;
            this.ugCustomersSearch.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns;
            this.ugCustomersSearch.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugCustomersSearch.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            this.ugCustomersSearch.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugCustomersSearch.DisplayLayout.MaxColScrollRegions = 1;
            this.ugCustomersSearch.DisplayLayout.MaxRowScrollRegions = 1;
            this.ugCustomersSearch.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes;
            this.ugCustomersSearch.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False;
            this.ugCustomersSearch.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.True;
            this.ugCustomersSearch.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugCustomersSearch.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugCustomersSearch.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugCustomersSearch.DisplayLayout.Override.CellPadding = 0;
            this.ugCustomersSearch.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand;
            this.ugCustomersSearch.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugCustomersSearch.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed;
            this.ugCustomersSearch.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            this.ugCustomersSearch.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None;
            this.ugCustomersSearch.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None;
            this.ugCustomersSearch.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugCustomersSearch.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugCustomersSearch.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl;
            this.ugCustomersSearch.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand;
            this.ugCustomersSearch.Dock = System.Windows.Forms.DockStyle.Fill;
            this.ugCustomersSearch.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
            this.ugCustomersSearch.Location = new System.Drawing.Point(0, 0);
            this.ugCustomersSearch.Name = "ugCustomersSearch";
            this.ugCustomersSearch.Size = new System.Drawing.Size(815, 534);
            this.ugCustomersSearch.TabIndex = 3;
            // 
            // frmImportCustomers
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(952, 605);
            this.Controls.Add(this.pnCustomerResults);
            this.Controls.Add(this.pnMenu);
            this.Controls.Add(this.pnImportCustHeader);
            this.Name = "frmImportCustomers";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "Import Customers";
            this.WindowState = System.Windows.Forms.FormWindowState.Maximized;
            this.pnImportCustHeader.ResumeLayout(false);
            this.pnNotify.ResumeLayout(false);
            this.pnNotify.PerformLayout();
            this.pnMenu.ResumeLayout(false);
            this.pnMenu.PerformLayout();
            this.tsFormMenu.ResumeLayout(false);
            this.tsFormMenu.PerformLayout();
            this.pnCustomerResults.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ugCustomersSearch)).EndInit();
            this.ResumeLayout(false);
		}    
		#endregion
        #endregion
    }
}
