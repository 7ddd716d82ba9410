/*
 * Loads a product file into a grid, marks each checked cell, and lets the user import the rows
 * only when the latest check passed. Choosing a file sets FileLoc, which stores the path in sFile
 * and runs VerifyFile. Reload reruns VerifyFile on the same path, and Finalize Import calls
 * CompleteImport, which hands each grid row to ProcessLine. VerifyFile leaves two pieces of state
 * for the import: cImportProd, whose Products columns give the captions and indexes, and
 * bFileVerified, the pass or fail flag that the import button reads.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Data;
using System.Drawing.Printing;
using System.Windows.Forms;
using GarnoNex;
using Infragistics.Win.UltraWinGrid;

namespace ImportProducts
{
	/// <summary>
	/// Previews a product file in the grid, checks the numeric and bool columns, and adds every row
	/// to the catalogue, skipping product numbers it already has, only when no checked cell failed.
	/// </summary>
	public class frmImportProducts : System.Windows.Forms.Form
	{
        /// <summary>
        /// Holds the file loaded by the latest verification. Its Products column captions and
        /// indexes also drive ProcessLine, so VerifyFile must have set it before an import runs.
        /// </summary>
        private csImportProducts cImportProd;
        private System.Windows.Forms.OpenFileDialog openFileDialog1;
        internal System.Windows.Forms.Panel pnImportProdHeader;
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
        internal Infragistics.Win.UltraWinGrid.UltraGrid ugProductsSearch;
        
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
		/// InitializeComponent builds the controls, so lblNotify shows its designer text until a
		/// file is chosen.
		/// </summary>
		public frmImportProducts()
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
                FileLoc = dlg.FileName.ToString();
            }
            else
            {
                // On cancel the earlier path and grid stay as they were.
                MessageBox.Show("Cancelled");
            }
            dlg.Dispose();
        }

        /// <summary>
        /// Rebuilds cImportProd from sFile and binds its Products to the grid. It then walks every
        /// grid row and column, colouring each cell green, red for a failed check, or yellow for a
        /// passing cell in a failing row. The final bFileVerified is the gate that tsbEdit_Click
        /// reads.
        /// </summary>
        private void VerifyFile()
        {
            bool bBadLine = false;
            // globe supplies the IsNumeric and IsBool tests applied below.
            csGlobal globe = new csGlobal();
            lblNotify.Text = "Importing File";
            // Cleared on each pass, so a reload of a corrected file can pass even after an earlier
            // failure.
            bFileVerified = true;
            cImportProd = new csImportProducts();
            try
            {
                cImportProd.FileLocation = sFile;
            }
            catch (Exception ex)
            {
                // A file that cannot be read whole is refused.
                bFileVerified = false;
                MessageBox.Show(ex.Message);
            }
            // The grid is bound even after a load error. The checks below only ever set
            // bFileVerified to false, so a load error keeps the file refused whatever the rows
            // hold.
            ugProductsSearch.DataSource = cImportProd.Products;
            lblNotify.Text = "Import Complete Starting Validation";
            this.Refresh();
            // The grid stays hidden while cells are coloured and is shown again at the end, and
            // Refresh lets the label repaint because the loop runs on the UI thread.
            ugProductsSearch.Visible = false;

            for (int iCount=0; iCount < ugProductsSearch.Rows.Count; iCount++)
            {
                // The counter is zero-based, so five rows show "0 of 5" up to "4 of 5".
                lblNotify.Text = "Verifying Record " + iCount.ToString() + " of " + ugProductsSearch.Rows.Count.ToString();
                this.Refresh();
                // bBadLine tracks only the current row, while bFileVerified carries across all
                // rows of the pass.
                bBadLine = false;
                
                // Cells are read by the data table's column index, so the grid's column order must
                // match Products.
                for (int i=0; i<cImportProd.Products.Columns.Count; i++)
                {
                    // Every cell starts green and only a failed check turns it red, so columns
                    // that are not checked stay green unless their row fails.
                    ugProductsSearch.Rows[iCount].Cells[i].Appearance.BackColor = Color.LightGreen;

                    // Captions are matched with Contains, so any caption holding "Cost" is
                    // checked, not only an exact match.
                    if (cImportProd.Products.Columns[i].Caption.Contains("Cost"))
                    {
                        //Cost Cannot be blank
                        if (!globe.IsNumeric(ugProductsSearch.Rows[iCount].Cells[i].Value))
                        {
                            ugProductsSearch.Rows[iCount].Cells[i].Appearance.BackColor = Color.Red;
                            // One bad cell fails the whole file, and red marks are never cleared
                            // within a pass.
                            bFileVerified = false;
                            bBadLine = true;
                        }
                    }

                    // Price, LowLimit and Stock get the same numeric test as Cost. A caption
                    // containing more than one of these words is tested once per match, with the
                    // same outcome each time.
                    if (cImportProd.Products.Columns[i].Caption.Contains("Price"))
                    {
                        if (!globe.IsNumeric(ugProductsSearch.Rows[iCount].Cells[i].Value))
                        {
                            ugProductsSearch.Rows[iCount].Cells[i].Appearance.BackColor = Color.Red;
                            bFileVerified = false;
                            bBadLine = true;
                        }
                    }

                    if (cImportProd.Products.Columns[i].Caption.Contains("LowLimit"))
                    {
                        if (!globe.IsNumeric(ugProductsSearch.Rows[iCount].Cells[i].Value))
                        {
                            ugProductsSearch.Rows[iCount].Cells[i].Appearance.BackColor = Color.Red;
                            bFileVerified = false;
                            bBadLine = true;
                        }
                    }

                    if (cImportProd.Products.Columns[i].Caption.Contains("Stock"))
                    {
                        if (!globe.IsNumeric(ugProductsSearch.Rows[iCount].Cells[i].Value))
                        {
                            ugProductsSearch.Rows[iCount].Cells[i].Appearance.BackColor = Color.Red;
                            bFileVerified = false;
                            bBadLine = true;
                        }
                    }

                    // Taxable columns are tested with IsBool instead of IsNumeric.
                    if (cImportProd.Products.Columns[i].Caption.Contains("Taxable"))
                    {
                        if (!globe.IsBool(ugProductsSearch.Rows[iCount].Cells[i].Value))
                        {
                            ugProductsSearch.Rows[iCount].Cells[i].Appearance.BackColor = Color.Red;
                            bFileVerified = false;
                            bBadLine = true;
                        }
                    }

                    // A "Taxable2" caption also matched the "Taxable" test above, and either way
                    // the cell must hold a bool.
                    if (cImportProd.Products.Columns[i].Caption.Contains("Taxable2"))
                    {
                        if (!globe.IsBool(ugProductsSearch.Rows[iCount].Cells[i].Value))
                        {
                            ugProductsSearch.Rows[iCount].Cells[i].Appearance.BackColor = Color.Red;
                            bFileVerified = false;
                            bBadLine = true;
                        }
                    }
                }
                // Example: a row of six columns where only Price fails ends with one red cell and
                // five yellow ones, so the failing row stands out while the bad field stays
                // distinct.
                if (bBadLine)
                {
                    for (int i = 0; i < cImportProd.Products.Columns.Count; i++)
                    {
                        if (ugProductsSearch.Rows[iCount].Cells[i].Appearance.BackColor == Color.LightGreen)
                        {
                            ugProductsSearch.Rows[iCount].Cells[i].Appearance.BackColor = Color.Yellow;
                        }
                    }
                }
            }
            // The flag is read only after every row has been checked, so a failure in the last row
            // still turns the result to FAILED.
            if (bFileVerified)
            {
                lblNotify.Text = "Verification PASSED";
            }
            else
            {
                lblNotify.Text = "Verification FAILED please check the fields in RED";
            }
            ugProductsSearch.Visible = true;
        }

        /// <summary>
        /// Reached only through tsbEdit_Click after a passing verification. It hides the grid,
        /// reports progress on the label, and hands each row index to ProcessLine in grid order.
        /// </summary>
        private void CompleteImport()
        {
            lblNotify.Text = "Importing File";
            this.Refresh();
            ugProductsSearch.Visible = false;
            // Values come from the grid as it is now, so edits made after verification are
            // imported as shown.
            for (int iLoop = 0; iLoop < ugProductsSearch.Rows.Count; iLoop++)
            {
                lblNotify.Text = "Importing Record " + iLoop.ToString() + " of " + ugProductsSearch.Rows.Count.ToString();
                this.Refresh();
                ProcessLine(iLoop);
            }
            ugProductsSearch.Visible = true;
            // This sets the final count, since the loop's last message stops one short, as in "4
            // of 5".
            lblNotify.Text = "Importing Record " + ugProductsSearch.Rows.Count.ToString() + " of " + ugProductsSearch.Rows.Count.ToString();
        }

        /// <summary>
        /// Builds one product from grid row i, passing each column's caption and text to SetField
        /// in column order. It finalizes the product unless that row's ProductNumber already
        /// exists.
        /// </summary>
        private void ProcessLine(int i)
        {
            
            // Each row gets its own object: SetProduct must run before the fields are set and
            // FinalizeProduct after all of them.
            csImportProducts cProducts = new csImportProducts();
            cProducts.SetProduct();

            for (int iLoop = 0; iLoop < cImportProd.Products.Columns.Count; iLoop++)
            {
                // Only a caption equal to ProductNumber after trimming matches here, unlike the
                // Contains tests in VerifyFile, and with no such column every row is finalized.
                // The return skips FinalizeProduct, so fields already set from earlier columns go
                // onto an object that is never finalized and the row adds nothing.
                if (cImportProd.Products.Columns[iLoop].Caption.Trim() == "ProductNumber" && cProducts.ProductExists(ugProductsSearch.Rows[i].Cells[iLoop].Value.ToString()))
                {
                    return;
                }
                // The column caption is passed as the field name and every value is passed as
                // text.
                cProducts.SetField(cImportProd.Products.Columns[iLoop].Caption.ToString(), ugProductsSearch.Rows[i].Cells[iLoop].Value.ToString());
            }
            // Runs only when every column was passed without meeting an existing product number.
            cProducts.FinalizeProduct();
            cProducts = null;
            // Forces a garbage collection once per imported row, after the row object is released.
            GC.Collect();
        }

        private void tsbEdit_Click(object sender, EventArgs e)
        {
            // Import is all-or-nothing and depends on the result of the most recent verification.
            if (bFileVerified)
            {
                // The flag is left unchanged afterwards, so pressing the button again imports the
                // same rows again, with existing product numbers skipped by ProcessLine.
                CompleteImport();
                MessageBox.Show("Import complete");
            }
            else
            {
                MessageBox.Show("This file cannot be imported until the errors are fixed. Please check the fields that are colored in red.");
            }
        }

        /// <summary>
        /// Reload Products handler. It rebuilds the grid from the file at sFile, so any edits typed
        /// into the grid since the last load are replaced.
        /// </summary>
        private void tsbReload_Click(object sender, EventArgs e)
        {
            lblNotify.Text = "Reseting Grids";
            // Unbinding first clears the old rows and their colours before VerifyFile builds a new
            // source from the same path.
            ugProductsSearch.DataSource = null;
            this.Refresh();
            VerifyFile();
        }

        #region Windows Form generated Items
		/// <summary>
		/// Clean up any resources being used.
		/// </summary>
        /// 
        private System.ComponentModel.IContainer components;
		/// <summary>
		/// Disposes the designer components only when called with disposing true, then lets the
		/// base form release its own resources.
		/// </summary>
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
			PureComponents.EntrySet.Controls.HeaderStyle headerStyle1 = new PureComponents.EntrySet.Controls.HeaderStyle();
			PureComponents.EntrySet.Controls.HeaderBorderStyle headerBorderStyle1 = new PureComponents.EntrySet.Controls.HeaderBorderStyle();
			PureComponents.EntrySet.Controls.HeaderBorderStyle headerBorderStyle2 = new PureComponents.EntrySet.Controls.HeaderBorderStyle();
			PureComponents.EntrySet.Controls.HeaderBorderStyle headerBorderStyle3 = new PureComponents.EntrySet.Controls.HeaderBorderStyle();
			PureComponents.EntrySet.Controls.HeaderBorderStyle headerBorderStyle4 = new PureComponents.EntrySet.Controls.HeaderBorderStyle();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(frmImportProducts));
            Infragistics.Win.Appearance appearance1 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance2 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance3 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance4 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance5 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance6 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance7 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance8 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance9 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance10 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance11 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance12 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance13 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance14 = new Infragistics.Win.Appearance();
            this.openFileDialog1 = new System.Windows.Forms.OpenFileDialog();
            this.pnImportProdHeader = new System.Windows.Forms.Panel();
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
            this.ugProductsSearch = new Infragistics.Win.UltraWinGrid.UltraGrid();
            this.pnImportProdHeader.SuspendLayout();
            this.pnNotify.SuspendLayout();
            this.pnMenu.SuspendLayout();
            this.tsFormMenu.SuspendLayout();
            this.pnCustomerResults.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ugProductsSearch)).BeginInit();
            this.SuspendLayout();
            // 
            // openFileDialog1
            // 
            this.openFileDialog1.FileName = "openFileDialog1";
            // 
            // pnImportProdHeader
            // 
            this.pnImportProdHeader.Controls.Add(this.pnNotify);
            this.pnImportProdHeader.Controls.Add(this.Header1);
            this.pnImportProdHeader.Dock = System.Windows.Forms.DockStyle.Top;
            this.pnImportProdHeader.Location = new System.Drawing.Point(0, 0);
            this.pnImportProdHeader.Name = "pnImportProdHeader";
            this.pnImportProdHeader.Size = new System.Drawing.Size(952, 71);
            this.pnImportProdHeader.TabIndex = 2;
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
            headerStyle1.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(0)))), ((int)(((byte)(0)))));
            headerBorderStyle1.Width = 3F;
            headerStyle1.BorderBottom = headerBorderStyle1;
            headerBorderStyle2.FadeColor = System.Drawing.Color.FromArgb(((int)(((byte)(160)))), ((int)(((byte)(191)))), ((int)(((byte)(245)))));
            headerBorderStyle2.LineColor = System.Drawing.Color.FromArgb(((int)(((byte)(160)))), ((int)(((byte)(191)))), ((int)(((byte)(245)))));
            headerBorderStyle2.Width = 0F;
            headerStyle1.BorderLeft = headerBorderStyle2;
            headerBorderStyle3.FadeColor = System.Drawing.Color.FromArgb(((int)(((byte)(160)))), ((int)(((byte)(191)))), ((int)(((byte)(245)))));
            headerBorderStyle3.LineColor = System.Drawing.Color.FromArgb(((int)(((byte)(158)))), ((int)(((byte)(190)))), ((int)(((byte)(245)))));
            headerBorderStyle3.Width = 0F;
            headerStyle1.BorderRight = headerBorderStyle3;
            headerBorderStyle4.FadeColor = System.Drawing.Color.FromArgb(((int)(((byte)(160)))), ((int)(((byte)(191)))), ((int)(((byte)(245)))));
            headerBorderStyle4.LineColor = System.Drawing.Color.FromArgb(((int)(((byte)(158)))), ((int)(((byte)(190)))), ((int)(((byte)(245)))));
            headerBorderStyle4.Width = 0F;
            headerStyle1.BorderTop = headerBorderStyle4;
            headerStyle1.FadeColor = System.Drawing.Color.Gray;
            headerStyle1.FillStyle = PureComponents.EntrySet.FillStyle.Simple;
            headerStyle1.Font = new System.Drawing.Font("Verdana", 12.75F, System.Drawing.FontStyle.Bold);
            headerStyle1.FontSubstring = new System.Drawing.Font("Verdana", 8.25F);
            this.Header1.Style = headerStyle1;
            this.Header1.TabIndex = 0;
            this.Header1.Text = "Import Products Preview";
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
            this.tsbReload.Text = "Reload Products";
            this.tsbReload.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText;
            this.tsbReload.ToolTipText = "Reload Products";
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
            this.pnCustomerResults.Controls.Add(this.ugProductsSearch);
            this.pnCustomerResults.Dock = System.Windows.Forms.DockStyle.Fill;
            this.pnCustomerResults.Location = new System.Drawing.Point(0, 71);
            this.pnCustomerResults.Name = "pnCustomerResults";
            this.pnCustomerResults.Size = new System.Drawing.Size(815, 534);
            this.pnCustomerResults.TabIndex = 4;
            // 
            // ugProductsSearch
            // 
            this.ugProductsSearch.Cursor = System.Windows.Forms.Cursors.Hand;
            appearance1.BackColor = System.Drawing.Color.White;
            this.ugProductsSearch.DisplayLayout.Appearance = appearance1;
            this.ugProductsSearch.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns;
            this.ugProductsSearch.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugProductsSearch.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance2.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance2.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance2.BorderColor = System.Drawing.SystemColors.Window;
            this.ugProductsSearch.DisplayLayout.GroupByBox.Appearance = appearance2;
            appearance3.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugProductsSearch.DisplayLayout.GroupByBox.BandLabelAppearance = appearance3;
            this.ugProductsSearch.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            appearance4.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance4.BackColor2 = System.Drawing.SystemColors.Control;
            appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance4.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugProductsSearch.DisplayLayout.GroupByBox.PromptAppearance = appearance4;
            this.ugProductsSearch.DisplayLayout.MaxColScrollRegions = 1;
            this.ugProductsSearch.DisplayLayout.MaxRowScrollRegions = 1;
            appearance5.BackColor = System.Drawing.SystemColors.Window;
            appearance5.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugProductsSearch.DisplayLayout.Override.ActiveCellAppearance = appearance5;
            appearance6.BackColor = System.Drawing.SystemColors.Highlight;
            appearance6.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugProductsSearch.DisplayLayout.Override.ActiveRowAppearance = appearance6;
            this.ugProductsSearch.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes;
            this.ugProductsSearch.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False;
            this.ugProductsSearch.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.True;
            this.ugProductsSearch.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugProductsSearch.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance7.BackColor = System.Drawing.Color.Transparent;
            this.ugProductsSearch.DisplayLayout.Override.CardAreaAppearance = appearance7;
            appearance8.BorderColor = System.Drawing.Color.Silver;
            appearance8.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugProductsSearch.DisplayLayout.Override.CellAppearance = appearance8;
            this.ugProductsSearch.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugProductsSearch.DisplayLayout.Override.CellPadding = 0;
            this.ugProductsSearch.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand;
            appearance9.BackColor = System.Drawing.SystemColors.Control;
            appearance9.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance9.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance9.BorderColor = System.Drawing.SystemColors.Window;
            this.ugProductsSearch.DisplayLayout.Override.GroupByRowAppearance = appearance9;
            appearance10.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(168)))), ((int)(((byte)(167)))), ((int)(((byte)(191)))));
            appearance10.BackColor2 = System.Drawing.Color.FromArgb(((int)(((byte)(112)))), ((int)(((byte)(111)))), ((int)(((byte)(145)))));
            appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance10.FontData.BoldAsString = "True";
            appearance10.FontData.Name = "Arial";
            appearance10.FontData.SizeInPoints = 10F;
            appearance10.ForeColor = System.Drawing.Color.White;
            appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent;
            this.ugProductsSearch.DisplayLayout.Override.HeaderAppearance = appearance10;
            this.ugProductsSearch.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugProductsSearch.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed;
            appearance11.BackColor = System.Drawing.SystemColors.Window;
            appearance11.BorderColor = System.Drawing.Color.Silver;
            this.ugProductsSearch.DisplayLayout.Override.RowAppearance = appearance11;
            appearance12.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(168)))), ((int)(((byte)(167)))), ((int)(((byte)(191)))));
            appearance12.BackColor2 = System.Drawing.Color.FromArgb(((int)(((byte)(112)))), ((int)(((byte)(111)))), ((int)(((byte)(145)))));
            appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            this.ugProductsSearch.DisplayLayout.Override.RowSelectorAppearance = appearance12;
            this.ugProductsSearch.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance13.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(251)))), ((int)(((byte)(230)))), ((int)(((byte)(148)))));
            appearance13.BackColor2 = System.Drawing.Color.FromArgb(((int)(((byte)(238)))), ((int)(((byte)(149)))), ((int)(((byte)(21)))));
            appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            this.ugProductsSearch.DisplayLayout.Override.SelectedRowAppearance = appearance13;
            this.ugProductsSearch.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None;
            this.ugProductsSearch.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None;
            appearance14.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugProductsSearch.DisplayLayout.Override.TemplateAddRowAppearance = appearance14;
            this.ugProductsSearch.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugProductsSearch.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugProductsSearch.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl;
            this.ugProductsSearch.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand;
            this.ugProductsSearch.Dock = System.Windows.Forms.DockStyle.Fill;
            this.ugProductsSearch.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
            this.ugProductsSearch.Location = new System.Drawing.Point(0, 0);
            this.ugProductsSearch.Name = "ugProductsSearch";
            this.ugProductsSearch.Size = new System.Drawing.Size(815, 534);
            this.ugProductsSearch.TabIndex = 3;
            // 
            // frmImportProducts
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(952, 605);
            this.Controls.Add(this.pnCustomerResults);
            this.Controls.Add(this.pnMenu);
            this.Controls.Add(this.pnImportProdHeader);
            this.Name = "frmImportProducts";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "Import Products";
            this.WindowState = System.Windows.Forms.FormWindowState.Maximized;
            this.pnImportProdHeader.ResumeLayout(false);
            this.pnNotify.ResumeLayout(false);
            this.pnNotify.PerformLayout();
            this.pnMenu.ResumeLayout(false);
            this.pnMenu.PerformLayout();
            this.tsFormMenu.ResumeLayout(false);
            this.tsFormMenu.PerformLayout();
            this.pnCustomerResults.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ugProductsSearch)).EndInit();
            this.ResumeLayout(false);
		}    
		#endregion
        #endregion
    }
}
