using System;
using System.Diagnostics;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Products
{
    public partial class frmProductDetails : System.Windows.Forms.Form
    {
        //Form overrides dispose to clean up the component list.
        [DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            if (disposing && components != null)
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        //Required by the Windows Form Designer
        private System.ComponentModel.IContainer components;
        //NOTE: The following procedure is required by the Windows Form Designer
        //It can be modified using the Windows Form Designer.  
        //Do not modify it using the code editor.
        [DebuggerStepThrough()]
        private void InitializeComponent()
        {
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(frmProductDetails));
            PureComponents.EntrySet.Controls.HeaderStyle HeaderStyle1 = new PureComponents.EntrySet.Controls.HeaderStyle();
            PureComponents.EntrySet.Controls.HeaderBorderStyle HeaderBorderStyle1 = new PureComponents.EntrySet.Controls.HeaderBorderStyle();
            PureComponents.EntrySet.Controls.HeaderBorderStyle HeaderBorderStyle2 = new PureComponents.EntrySet.Controls.HeaderBorderStyle();
            PureComponents.EntrySet.Controls.HeaderBorderStyle HeaderBorderStyle3 = new PureComponents.EntrySet.Controls.HeaderBorderStyle();
            PureComponents.EntrySet.Controls.HeaderBorderStyle HeaderBorderStyle4 = new PureComponents.EntrySet.Controls.HeaderBorderStyle();
            Infragistics.Win.Appearance Appearance1 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance Appearance2 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance Appearance3 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance Appearance4 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance Appearance5 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance Appearance6 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance Appearance7 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance Appearance8 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance Appearance9 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance Appearance10 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance Appearance11 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance Appearance12 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance Appearance13 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance Appearance14 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance Appearance15 = new Infragistics.Win.Appearance();
            pnProductHeader = new System.Windows.Forms.Panel();
            Header1 = new PureComponents.EntrySet.Controls.Header();
            Panel2 = new System.Windows.Forms.Panel();
            tsFormMenu = new System.Windows.Forms.ToolStrip();
            tsbEdit = new System.Windows.Forms.ToolStripButton();
            ToolStripSeparator2 = new System.Windows.Forms.ToolStripSeparator();
            tsbDelete = new System.Windows.Forms.ToolStripButton();
            ToolStripSeparator3 = new System.Windows.Forms.ToolStripSeparator();
            tsbReload = new System.Windows.Forms.ToolStripButton();
            tsbClose = new System.Windows.Forms.ToolStripButton();
            Label40 = new System.Windows.Forms.Label();
            txtProductDescription = new System.Windows.Forms.TextBox();
            lblCompanyName = new System.Windows.Forms.Label();
            txtProductName = new System.Windows.Forms.TextBox();
            lblContactLastName = new System.Windows.Forms.Label();
            lblContactFirstName = new System.Windows.Forms.Label();
            txtProductSKU = new System.Windows.Forms.TextBox();
            txtProductNumber = new System.Windows.Forms.TextBox();
            label1 = new System.Windows.Forms.Label();
            txtProductNotes = new System.Windows.Forms.TextBox();
            cboProductCategory = new Infragistics.Win.UltraWinGrid.UltraCombo();
            cboProductStatus = new Infragistics.Win.UltraWinGrid.UltraCombo();
            label2 = new System.Windows.Forms.Label();
            label3 = new System.Windows.Forms.Label();
            label4 = new System.Windows.Forms.Label();
            txtProductBinLocation = new System.Windows.Forms.TextBox();
            label5 = new System.Windows.Forms.Label();
            label6 = new System.Windows.Forms.Label();
            chkProductTaxable1 = new System.Windows.Forms.CheckBox();
            chkProductTaxable2 = new System.Windows.Forms.CheckBox();
            label7 = new System.Windows.Forms.Label();
            label8 = new System.Windows.Forms.Label();
            txtProductLow = new System.Windows.Forms.TextBox();
            txtProductStock = new System.Windows.Forms.TextBox();
            label9 = new System.Windows.Forms.Label();
            cboProductIsService = new Infragistics.Win.UltraWinGrid.UltraCombo();
            txtProductPrice = new Infragistics.Win.UltraWinEditors.UltraCurrencyEditor();
            ultraCurrencyEditor1 = new Infragistics.Win.UltraWinEditors.UltraCurrencyEditor();
            txtProductCost = new Infragistics.Win.UltraWinEditors.UltraCurrencyEditor();
            this.pnProductHeader.SuspendLayout();
            Panel2.SuspendLayout();
            tsFormMenu.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)cboProductCategory).BeginInit();
            ((System.ComponentModel.ISupportInitialize)cboProductStatus).BeginInit();
            ((System.ComponentModel.ISupportInitialize)cboProductIsService).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.txtProductPrice).BeginInit();
            ((System.ComponentModel.ISupportInitialize)ultraCurrencyEditor1).BeginInit();
            ((System.ComponentModel.ISupportInitialize)txtProductCost).BeginInit();
            this.SuspendLayout();
            //
            //pnProductHeader
            //
            pnProductHeader.Controls.Add(Header1);
            pnProductHeader.Dock = System.Windows.Forms.DockStyle.Top;
            pnProductHeader.Location = new System.Drawing.Point(0, 0);
            pnProductHeader.Name = "pnProductHeader";
            pnProductHeader.Size = new System.Drawing.Size(547, 57);
            pnProductHeader.TabIndex = 1;
            //
            //Header1
            //
            Header1.BackColor = System.Drawing.Color.Transparent;
            Header1.Dock = System.Windows.Forms.DockStyle.Fill;
            Header1.Image = (System.Drawing.Image)(resources.GetObject("Header1.Image"));
            Header1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Header1.Location = new System.Drawing.Point(0, 0);
            Header1.Name = "Header1";
            Header1.Size = new System.Drawing.Size(547, 57);
            HeaderStyle1.BackColor = System.Drawing.Color.FromArgb(0, 0, 0);
            HeaderBorderStyle1.Width = 3;
            HeaderStyle1.BorderBottom = HeaderBorderStyle1;
            HeaderBorderStyle2.FadeColor = System.Drawing.Color.FromArgb(160, 191, 245);
            HeaderBorderStyle2.LineColor = System.Drawing.Color.FromArgb(160, 191, 245);
            HeaderBorderStyle2.Width = 0;
            HeaderStyle1.BorderLeft = HeaderBorderStyle2;
            HeaderBorderStyle3.FadeColor = System.Drawing.Color.FromArgb(160, 191, 245);
            HeaderBorderStyle3.LineColor = System.Drawing.Color.FromArgb(158, 190, 245);
            HeaderBorderStyle3.Width = 0;
            HeaderStyle1.BorderRight = HeaderBorderStyle3;
            HeaderBorderStyle4.FadeColor = System.Drawing.Color.FromArgb(160, 191, 245);
            HeaderBorderStyle4.LineColor = System.Drawing.Color.FromArgb(158, 190, 245);
            HeaderBorderStyle4.Width = 0;
            HeaderStyle1.BorderTop = HeaderBorderStyle4;
            HeaderStyle1.FadeColor = System.Drawing.Color.Gray;
            HeaderStyle1.FillStyle = PureComponents.EntrySet.FillStyle.ForwardDiagonal;
            HeaderStyle1.Font = new System.Drawing.Font("Verdana", 12.75f, System.Drawing.FontStyle.Bold);
            HeaderStyle1.FontSubstring = new System.Drawing.Font("Verdana", 8.25f);
            Header1.Style = HeaderStyle1;
            Header1.TabIndex = 1;
            Header1.Text = "Add New Product";
            Header1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            //
            //Panel2
            //
            Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            Panel2.Controls.Add(tsFormMenu);
            Panel2.Dock = System.Windows.Forms.DockStyle.Right;
            Panel2.Location = new System.Drawing.Point(447, 57);
            Panel2.Name = "Panel2";
            Panel2.Padding = new System.Windows.Forms.Padding(3);
            Panel2.Size = new System.Drawing.Size(100, 499);
            Panel2.TabIndex = 2;
            //
            //tsFormMenu
            //
            tsFormMenu.BackColor = System.Drawing.Color.Transparent;
            tsFormMenu.Dock = System.Windows.Forms.DockStyle.Fill;
            tsFormMenu.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden;
            tsFormMenu.ImageScalingSize = new System.Drawing.Size(48, 48);
            tsFormMenu.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { tsbEdit, ToolStripSeparator2, tsbDelete, ToolStripSeparator3, tsbReload, tsbClose });
            tsFormMenu.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow;
            tsFormMenu.Location = new System.Drawing.Point(3, 3);
            tsFormMenu.Margin = new System.Windows.Forms.Padding(5, 0, 5, 0);
            tsFormMenu.Name = "tsFormMenu";
            tsFormMenu.RenderMode = System.Windows.Forms.ToolStripRenderMode.System;
            tsFormMenu.Size = new System.Drawing.Size(92, 491);
            tsFormMenu.TabIndex = 2;
            tsFormMenu.Text = "ToolStrip1";
            //
            //tsbEdit
            //
            tsbEdit.Image = (System.Drawing.Image)(resources.GetObject("tsbEdit.Image"));
            tsbEdit.ImageTransparentColor = System.Drawing.Color.Magenta;
            tsbEdit.Name = "tsbEdit";
            tsbEdit.Size = new System.Drawing.Size(90, 65);
            tsbEdit.Text = "Update Product";
            tsbEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText;
            tsbEdit.ToolTipText = "Update Product";
            tsbEdit.Click += new System.EventHandler(this.tsbEdit_Click);
            //
            //ToolStripSeparator2
            //
            ToolStripSeparator2.Name = "ToolStripSeparator2";
            ToolStripSeparator2.Size = new System.Drawing.Size(90, 6);
            //
            //tsbDelete
            //
            tsbDelete.Image = (System.Drawing.Image)(resources.GetObject("tsbDelete.Image"));
            tsbDelete.ImageTransparentColor = System.Drawing.Color.Magenta;
            tsbDelete.Name = "tsbDelete";
            tsbDelete.Size = new System.Drawing.Size(90, 65);
            tsbDelete.Text = "Delete Product";
            tsbDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText;
            tsbDelete.ToolTipText = "Delete Product";
            tsbDelete.Click += new System.EventHandler(this.tsbDelete_Click);
            //
            //ToolStripSeparator3
            //
            ToolStripSeparator3.Name = "ToolStripSeparator3";
            ToolStripSeparator3.Size = new System.Drawing.Size(90, 6);
            //
            //tsbReload
            //
            tsbReload.Image = (System.Drawing.Image)(resources.GetObject("tsbReload.Image"));
            tsbReload.ImageTransparentColor = System.Drawing.Color.Magenta;
            tsbReload.Name = "tsbReload";
            tsbReload.Size = new System.Drawing.Size(90, 65);
            tsbReload.Text = "Reload Product";
            tsbReload.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText;
            tsbReload.ToolTipText = "Reload Product";
            tsbReload.Click += new System.EventHandler(this.tsbReload_Click);
            //
            //tsbClose
            //
            tsbClose.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right;
            tsbClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            tsbClose.Image = (System.Drawing.Image)(resources.GetObject("tsbClose.Image"));
            tsbClose.ImageTransparentColor = System.Drawing.Color.Magenta;
            tsbClose.Name = "tsbClose";
            tsbClose.Size = new System.Drawing.Size(90, 52);
            tsbClose.Text = "Close Product Information";
            tsbClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText;
            tsbClose.ToolTipText = "Close Product Information";
            tsbClose.Click += new System.EventHandler(this.tsbClose_Click);
            //
            //Label40
            //
            Label40.BackColor = System.Drawing.Color.Transparent;
            Label40.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            Label40.ForeColor = System.Drawing.Color.Black;
            Label40.Location = new System.Drawing.Point(15, 332);
            Label40.Name = "Label40";
            Label40.Size = new System.Drawing.Size(192, 16);
            Label40.TabIndex = 108;
            Label40.Text = "Printed Product Description";
            //
            //txtProductDescription
            //
            txtProductDescription.BackColor = System.Drawing.Color.White;
            txtProductDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            txtProductDescription.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            txtProductDescription.Location = new System.Drawing.Point(15, 348);
            txtProductDescription.Multiline = true;
            txtProductDescription.Name = "txtProductDescription";
            txtProductDescription.Size = new System.Drawing.Size(426, 86);
            txtProductDescription.TabIndex = 13;
            //
            //lblCompanyName
            //
            lblCompanyName.BackColor = System.Drawing.Color.Transparent;
            lblCompanyName.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            lblCompanyName.ForeColor = System.Drawing.Color.Black;
            lblCompanyName.Location = new System.Drawing.Point(15, 159);
            lblCompanyName.Name = "lblCompanyName";
            lblCompanyName.Size = new System.Drawing.Size(96, 16);
            lblCompanyName.TabIndex = 106;
            lblCompanyName.Text = "Product Name";
            //
            //txtProductName
            //
            txtProductName.BackColor = System.Drawing.Color.White;
            txtProductName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            txtProductName.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            txtProductName.Location = new System.Drawing.Point(15, 175);
            txtProductName.Name = "txtProductName";
            txtProductName.Size = new System.Drawing.Size(242, 23);
            txtProductName.TabIndex = 2;
            //
            //lblContactLastName
            //
            lblContactLastName.BackColor = System.Drawing.Color.Transparent;
            lblContactLastName.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            lblContactLastName.ForeColor = System.Drawing.Color.Black;
            lblContactLastName.Location = new System.Drawing.Point(15, 244);
            lblContactLastName.Name = "lblContactLastName";
            lblContactLastName.Size = new System.Drawing.Size(144, 16);
            lblContactLastName.TabIndex = 104;
            lblContactLastName.Text = "Product SKU Number";
            //
            //lblContactFirstName
            //
            lblContactFirstName.BackColor = System.Drawing.Color.Transparent;
            lblContactFirstName.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            lblContactFirstName.ForeColor = System.Drawing.Color.Black;
            lblContactFirstName.Location = new System.Drawing.Point(15, 201);
            lblContactFirstName.Name = "lblContactFirstName";
            lblContactFirstName.Size = new System.Drawing.Size(152, 16);
            lblContactFirstName.TabIndex = 103;
            lblContactFirstName.Text = "Product Number";
            //
            //txtProductSKU
            //
            txtProductSKU.BackColor = System.Drawing.Color.White;
            txtProductSKU.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            txtProductSKU.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            txtProductSKU.Location = new System.Drawing.Point(15, 260);
            txtProductSKU.Name = "txtProductSKU";
            txtProductSKU.Size = new System.Drawing.Size(242, 23);
            txtProductSKU.TabIndex = 4;
            //
            //txtProductNumber
            //
            txtProductNumber.BackColor = System.Drawing.Color.White;
            txtProductNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            txtProductNumber.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            txtProductNumber.Location = new System.Drawing.Point(15, 217);
            txtProductNumber.Name = "txtProductNumber";
            txtProductNumber.Size = new System.Drawing.Size(242, 23);
            txtProductNumber.TabIndex = 3;
            //
            //label1
            //
            label1.BackColor = System.Drawing.Color.Transparent;
            label1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            label1.ForeColor = System.Drawing.Color.Black;
            label1.Location = new System.Drawing.Point(15, 441);
            label1.Name = "label1";
            label1.Size = new System.Drawing.Size(192, 16);
            label1.TabIndex = 110;
            label1.Text = "Internal Product Notes";
            //
            //txtProductNotes
            //
            txtProductNotes.BackColor = System.Drawing.Color.White;
            txtProductNotes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            txtProductNotes.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            txtProductNotes.Location = new System.Drawing.Point(15, 460);
            txtProductNotes.Multiline = true;
            txtProductNotes.Name = "txtProductNotes";
            txtProductNotes.Size = new System.Drawing.Size(426, 86);
            txtProductNotes.TabIndex = 14;
            //
            //cboProductCategory
            //
            this.cboProductCategory.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.cboProductCategory.CheckedListSettings.CheckStateMember = "";
            this.cboProductCategory.Cursor = System.Windows.Forms.Cursors.Hand;
            Appearance1.BackColor = System.Drawing.Color.White;
            this.cboProductCategory.DisplayLayout.Appearance = Appearance1;
            this.cboProductCategory.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns;
            this.cboProductCategory.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No;
            this.cboProductCategory.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False;
            this.cboProductCategory.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False;
            Appearance2.BackColor = System.Drawing.Color.Transparent;
            this.cboProductCategory.DisplayLayout.Override.CardAreaAppearance = Appearance2;
            this.cboProductCategory.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            this.cboProductCategory.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand;
            Appearance3.BackColor = System.Drawing.Color.FromArgb(168, 167, 191);
            Appearance3.BackColor2 = System.Drawing.Color.FromArgb(112, 111, 145);
            Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            Appearance3.FontData.BoldAsString = "True";
            Appearance3.FontData.Name = "Arial";
            Appearance3.FontData.SizeInPoints = 10.0f;
            Appearance3.ForeColor = System.Drawing.Color.White;
            Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent;
            this.cboProductCategory.DisplayLayout.Override.HeaderAppearance = Appearance3;
            this.cboProductCategory.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            Appearance4.BackColor = System.Drawing.Color.FromArgb(168, 167, 191);
            Appearance4.BackColor2 = System.Drawing.Color.FromArgb(112, 111, 145);
            Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            this.cboProductCategory.DisplayLayout.Override.RowSelectorAppearance = Appearance4;
            Appearance5.BackColor = System.Drawing.Color.FromArgb(251, 230, 148);
            Appearance5.BackColor2 = System.Drawing.Color.FromArgb(238, 149, 21);
            Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            this.cboProductCategory.DisplayLayout.Override.SelectedRowAppearance = Appearance5;
            this.cboProductCategory.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None;
            this.cboProductCategory.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None;
            this.cboProductCategory.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            this.cboProductCategory.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.cboProductCategory.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.cboProductCategory.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl;
            this.cboProductCategory.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand;
            this.cboProductCategory.DisplayMember = "Category Name";
            this.cboProductCategory.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP;
            this.cboProductCategory.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList;
            this.cboProductCategory.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboProductCategory.Location = new System.Drawing.Point(15, 130);
            this.cboProductCategory.Name = "cboProductCategory";
            this.cboProductCategory.Size = new System.Drawing.Size(242, 23);
            this.cboProductCategory.TabIndex = 1;
            this.cboProductCategory.ValueMember = "Category_ID";
            this.cboProductCategory.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.cboProductCategory_InitializeLayout);
            //
            //cboProductStatus
            //
            this.cboProductStatus.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.cboProductStatus.CheckedListSettings.CheckStateMember = "";
            this.cboProductStatus.Cursor = System.Windows.Forms.Cursors.Hand;
            Appearance6.BackColor = System.Drawing.Color.White;
            this.cboProductStatus.DisplayLayout.Appearance = Appearance6;
            this.cboProductStatus.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns;
            this.cboProductStatus.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No;
            this.cboProductStatus.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False;
            this.cboProductStatus.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False;
            Appearance7.BackColor = System.Drawing.Color.Transparent;
            this.cboProductStatus.DisplayLayout.Override.CardAreaAppearance = Appearance7;
            this.cboProductStatus.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            this.cboProductStatus.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand;
            Appearance8.BackColor = System.Drawing.Color.FromArgb(168, 167, 191);
            Appearance8.BackColor2 = System.Drawing.Color.FromArgb(112, 111, 145);
            Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            Appearance8.FontData.BoldAsString = "True";
            Appearance8.FontData.Name = "Arial";
            Appearance8.FontData.SizeInPoints = 10.0f;
            Appearance8.ForeColor = System.Drawing.Color.White;
            Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent;
            this.cboProductStatus.DisplayLayout.Override.HeaderAppearance = Appearance8;
            this.cboProductStatus.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            Appearance9.BackColor = System.Drawing.Color.FromArgb(168, 167, 191);
            Appearance9.BackColor2 = System.Drawing.Color.FromArgb(112, 111, 145);
            Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            this.cboProductStatus.DisplayLayout.Override.RowSelectorAppearance = Appearance9;
            Appearance10.BackColor = System.Drawing.Color.FromArgb(251, 230, 148);
            Appearance10.BackColor2 = System.Drawing.Color.FromArgb(238, 149, 21);
            Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            this.cboProductStatus.DisplayLayout.Override.SelectedRowAppearance = Appearance10;
            this.cboProductStatus.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None;
            this.cboProductStatus.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None;
            this.cboProductStatus.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            this.cboProductStatus.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.cboProductStatus.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.cboProductStatus.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl;
            this.cboProductStatus.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand;
            this.cboProductStatus.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP;
            this.cboProductStatus.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList;
            this.cboProductStatus.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboProductStatus.Location = new System.Drawing.Point(15, 87);
            this.cboProductStatus.Name = "cboProductStatus";
            this.cboProductStatus.Size = new System.Drawing.Size(242, 23);
            this.cboProductStatus.TabIndex = 0;
            this.cboProductStatus.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.cboProductStatus_InitializeLayout);
            //
            //label2
            //
            label2.BackColor = System.Drawing.Color.Transparent;
            label2.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            label2.ForeColor = System.Drawing.Color.Black;
            label2.Location = new System.Drawing.Point(15, 68);
            label2.Name = "label2";
            label2.Size = new System.Drawing.Size(96, 16);
            label2.TabIndex = 115;
            label2.Text = "Product Status";
            //
            //label3
            //
            label3.BackColor = System.Drawing.Color.Transparent;
            label3.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            label3.ForeColor = System.Drawing.Color.Black;
            label3.Location = new System.Drawing.Point(15, 114);
            label3.Name = "label3";
            label3.Size = new System.Drawing.Size(137, 16);
            label3.TabIndex = 116;
            label3.Text = "Product Category";
            //
            //label4
            //
            label4.BackColor = System.Drawing.Color.Transparent;
            label4.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            label4.ForeColor = System.Drawing.Color.Black;
            label4.Location = new System.Drawing.Point(15, 288);
            label4.Name = "label4";
            label4.Size = new System.Drawing.Size(144, 16);
            label4.TabIndex = 118;
            label4.Text = "Product Bin Location";
            //
            //txtProductBinLocation
            //
            txtProductBinLocation.BackColor = System.Drawing.Color.White;
            txtProductBinLocation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            txtProductBinLocation.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            txtProductBinLocation.Location = new System.Drawing.Point(15, 304);
            txtProductBinLocation.Name = "txtProductBinLocation";
            txtProductBinLocation.Size = new System.Drawing.Size(242, 23);
            txtProductBinLocation.TabIndex = 5;
            //
            //label5
            //
            label5.BackColor = System.Drawing.Color.Transparent;
            label5.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            label5.ForeColor = System.Drawing.Color.Black;
            label5.Location = new System.Drawing.Point(263, 114);
            label5.Name = "label5";
            label5.Size = new System.Drawing.Size(144, 16);
            label5.TabIndex = 122;
            label5.Text = "Product Cost";
            //
            //label6
            //
            label6.BackColor = System.Drawing.Color.Transparent;
            label6.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            label6.ForeColor = System.Drawing.Color.Black;
            label6.Location = new System.Drawing.Point(263, 68);
            label6.Name = "label6";
            label6.Size = new System.Drawing.Size(152, 16);
            label6.TabIndex = 121;
            label6.Text = "Product Price";
            //
            //chkProductTaxable1
            //
            chkProductTaxable1.AutoSize = true;
            chkProductTaxable1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            chkProductTaxable1.Location = new System.Drawing.Point(266, 290);
            chkProductTaxable1.Name = "chkProductTaxable1";
            chkProductTaxable1.Size = new System.Drawing.Size(115, 17);
            chkProductTaxable1.TabIndex = 11;
            chkProductTaxable1.Text = "Taxable - Tax 1";
            chkProductTaxable1.UseVisualStyleBackColor = true;
            //
            //chkProductTaxable2
            //
            chkProductTaxable2.AutoSize = true;
            chkProductTaxable2.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            chkProductTaxable2.Location = new System.Drawing.Point(266, 313);
            chkProductTaxable2.Name = "chkProductTaxable2";
            chkProductTaxable2.Size = new System.Drawing.Size(115, 17);
            chkProductTaxable2.TabIndex = 12;
            chkProductTaxable2.Text = "Taxable - Tax 2";
            chkProductTaxable2.UseVisualStyleBackColor = true;
            //
            //label7
            //
            label7.BackColor = System.Drawing.Color.Transparent;
            label7.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            label7.ForeColor = System.Drawing.Color.Black;
            label7.Location = new System.Drawing.Point(263, 201);
            label7.Name = "label7";
            label7.Size = new System.Drawing.Size(144, 16);
            label7.TabIndex = 128;
            label7.Text = "Low Level";
            //
            //label8
            //
            label8.BackColor = System.Drawing.Color.Transparent;
            label8.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            label8.ForeColor = System.Drawing.Color.Black;
            label8.Location = new System.Drawing.Point(263, 159);
            label8.Name = "label8";
            label8.Size = new System.Drawing.Size(152, 16);
            label8.TabIndex = 127;
            label8.Text = "Stock Level";
            //
            //txtProductLow
            //
            txtProductLow.BackColor = System.Drawing.Color.White;
            txtProductLow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            txtProductLow.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            txtProductLow.Location = new System.Drawing.Point(263, 217);
            txtProductLow.Name = "txtProductLow";
            txtProductLow.Size = new System.Drawing.Size(178, 23);
            txtProductLow.TabIndex = 9;
            txtProductLow.Text = "0";
            //
            //txtProductStock
            //
            txtProductStock.BackColor = System.Drawing.Color.White;
            txtProductStock.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            txtProductStock.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            txtProductStock.Location = new System.Drawing.Point(263, 175);
            txtProductStock.Name = "txtProductStock";
            txtProductStock.Size = new System.Drawing.Size(178, 23);
            txtProductStock.TabIndex = 8;
            txtProductStock.Text = "0";
            //
            //label9
            //
            label9.BackColor = System.Drawing.Color.Transparent;
            label9.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            label9.ForeColor = System.Drawing.Color.Black;
            label9.Location = new System.Drawing.Point(263, 244);
            label9.Name = "label9";
            label9.Size = new System.Drawing.Size(96, 16);
            label9.TabIndex = 130;
            label9.Text = "Is Service";
            //
            //cboProductIsService
            //
            this.cboProductIsService.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.cboProductIsService.CheckedListSettings.CheckStateMember = "";
            this.cboProductIsService.Cursor = System.Windows.Forms.Cursors.Hand;
            Appearance11.BackColor = System.Drawing.Color.White;
            this.cboProductIsService.DisplayLayout.Appearance = Appearance11;
            this.cboProductIsService.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns;
            this.cboProductIsService.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No;
            this.cboProductIsService.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False;
            this.cboProductIsService.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False;
            Appearance12.BackColor = System.Drawing.Color.Transparent;
            this.cboProductIsService.DisplayLayout.Override.CardAreaAppearance = Appearance12;
            this.cboProductIsService.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            this.cboProductIsService.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand;
            Appearance13.BackColor = System.Drawing.Color.FromArgb(168, 167, 191);
            Appearance13.BackColor2 = System.Drawing.Color.FromArgb(112, 111, 145);
            Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            Appearance13.FontData.BoldAsString = "True";
            Appearance13.FontData.Name = "Arial";
            Appearance13.FontData.SizeInPoints = 10.0f;
            Appearance13.ForeColor = System.Drawing.Color.White;
            Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent;
            this.cboProductIsService.DisplayLayout.Override.HeaderAppearance = Appearance13;
            this.cboProductIsService.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            Appearance14.BackColor = System.Drawing.Color.FromArgb(168, 167, 191);
            Appearance14.BackColor2 = System.Drawing.Color.FromArgb(112, 111, 145);
            Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            this.cboProductIsService.DisplayLayout.Override.RowSelectorAppearance = Appearance14;
            Appearance15.BackColor = System.Drawing.Color.FromArgb(251, 230, 148);
            Appearance15.BackColor2 = System.Drawing.Color.FromArgb(238, 149, 21);
            Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            this.cboProductIsService.DisplayLayout.Override.SelectedRowAppearance = Appearance15;
            this.cboProductIsService.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None;
            this.cboProductIsService.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None;
            this.cboProductIsService.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            this.cboProductIsService.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.cboProductIsService.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.cboProductIsService.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl;
            this.cboProductIsService.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand;
            this.cboProductIsService.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP;
            this.cboProductIsService.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList;
            this.cboProductIsService.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboProductIsService.Location = new System.Drawing.Point(263, 262);
            this.cboProductIsService.Name = "cboProductIsService";
            this.cboProductIsService.Size = new System.Drawing.Size(178, 23);
            this.cboProductIsService.TabIndex = 10;
            this.cboProductIsService.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.cboProductIsService_InitializeLayout);
            //
            //txtProductPrice
            //
            this.txtProductPrice.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.txtProductPrice.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button;
            this.txtProductPrice.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtProductPrice.Location = new System.Drawing.Point(263, 88);
            this.txtProductPrice.Margin = new System.Windows.Forms.Padding(0);
            this.txtProductPrice.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals;
            this.txtProductPrice.Name = "txtProductPrice";
            this.txtProductPrice.PromptChar = ' ';
            this.txtProductPrice.Size = new System.Drawing.Size(178, 22);
            this.txtProductPrice.TabIndex = 6;
            //
            //ultraCurrencyEditor1
            //
            this.ultraCurrencyEditor1.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ultraCurrencyEditor1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button;
            this.ultraCurrencyEditor1.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraCurrencyEditor1.Location = new System.Drawing.Point(263, 131);
            this.ultraCurrencyEditor1.Margin = new System.Windows.Forms.Padding(0);
            this.ultraCurrencyEditor1.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals;
            this.ultraCurrencyEditor1.Name = "ultraCurrencyEditor1";
            this.ultraCurrencyEditor1.PromptChar = ' ';
            this.ultraCurrencyEditor1.Size = new System.Drawing.Size(178, 22);
            this.ultraCurrencyEditor1.TabIndex = 132;
            //
            //txtProductCost
            //
            this.txtProductCost.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.txtProductCost.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button;
            this.txtProductCost.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtProductCost.Location = new System.Drawing.Point(263, 131);
            this.txtProductCost.Margin = new System.Windows.Forms.Padding(0);
            this.txtProductCost.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals;
            this.txtProductCost.Name = "txtProductCost";
            this.txtProductCost.PromptChar = ' ';
            this.txtProductCost.Size = new System.Drawing.Size(178, 22);
            this.txtProductCost.TabIndex = 7;
            //
            //frmProductDetails
            //
            this.AutoScaleDimensions = new System.Drawing.SizeF(6.0f, 13.0f);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(547, 556);
            this.Controls.Add(this.txtProductCost);
            this.Controls.Add(this.txtProductPrice);
            this.Controls.Add(this.label9);
            this.Controls.Add(this.cboProductIsService);
            this.Controls.Add(this.label7);
            this.Controls.Add(this.label8);
            this.Controls.Add(this.txtProductLow);
            this.Controls.Add(this.txtProductStock);
            this.Controls.Add(this.chkProductTaxable2);
            this.Controls.Add(this.chkProductTaxable1);
            this.Controls.Add(this.label5);
            this.Controls.Add(this.label6);
            this.Controls.Add(this.label4);
            this.Controls.Add(this.txtProductBinLocation);
            this.Controls.Add(this.label3);
            this.Controls.Add(this.label2);
            this.Controls.Add(this.cboProductCategory);
            this.Controls.Add(this.cboProductStatus);
            this.Controls.Add(this.label1);
            this.Controls.Add(this.txtProductNotes);
            this.Controls.Add(this.Label40);
            this.Controls.Add(this.txtProductDescription);
            this.Controls.Add(this.lblCompanyName);
            this.Controls.Add(this.txtProductName);
            this.Controls.Add(this.lblContactLastName);
            this.Controls.Add(this.lblContactFirstName);
            this.Controls.Add(this.txtProductSKU);
            this.Controls.Add(this.txtProductNumber);
            this.Controls.Add(this.Panel2);
            this.Controls.Add(this.pnProductHeader);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle;
            this.MaximizeBox = false;
            this.Name = "frmProductDetails";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "Add New Product";
            pnProductHeader.ResumeLayout(false);
            Panel2.ResumeLayout(false);
            Panel2.PerformLayout();
            tsFormMenu.ResumeLayout(false);
            tsFormMenu.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)cboProductCategory).EndInit();
            ((System.ComponentModel.ISupportInitialize)cboProductStatus).EndInit();
            ((System.ComponentModel.ISupportInitialize)cboProductIsService).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.txtProductPrice).EndInit();
            ((System.ComponentModel.ISupportInitialize)ultraCurrencyEditor1).EndInit();
            ((System.ComponentModel.ISupportInitialize)txtProductCost).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();
        }
        internal System.Windows.Forms.Panel pnProductHeader;
        internal PureComponents.EntrySet.Controls.Header Header1;
        internal System.Windows.Forms.Panel Panel2;
        internal System.Windows.Forms.ToolStrip tsFormMenu;
        internal System.Windows.Forms.ToolStripButton tsbEdit;
        internal System.Windows.Forms.ToolStripSeparator ToolStripSeparator2;
        internal System.Windows.Forms.ToolStripButton tsbDelete;
        internal System.Windows.Forms.ToolStripSeparator ToolStripSeparator3;
        internal System.Windows.Forms.ToolStripButton tsbReload;
        internal System.Windows.Forms.Label Label40;
        internal System.Windows.Forms.TextBox txtProductDescription;
        internal System.Windows.Forms.Label lblCompanyName;
        internal System.Windows.Forms.TextBox txtProductName;
        internal System.Windows.Forms.Label lblContactLastName;
        internal System.Windows.Forms.Label lblContactFirstName;
        internal System.Windows.Forms.TextBox txtProductSKU;
        internal System.Windows.Forms.TextBox txtProductNumber;
        internal System.Windows.Forms.Label label1;
        internal System.Windows.Forms.TextBox txtProductNotes;
        private Infragistics.Win.UltraWinGrid.UltraCombo cboProductCategory;
        private Infragistics.Win.UltraWinGrid.UltraCombo cboProductStatus;
        internal System.Windows.Forms.Label label2;
        internal System.Windows.Forms.Label label3;
        internal System.Windows.Forms.Label label4;
        internal System.Windows.Forms.TextBox txtProductBinLocation;
        internal System.Windows.Forms.Label label5;
        internal System.Windows.Forms.Label label6;
        private System.Windows.Forms.CheckBox chkProductTaxable1;
        private System.Windows.Forms.CheckBox chkProductTaxable2;
        internal System.Windows.Forms.Label label7;
        internal System.Windows.Forms.Label label8;
        internal System.Windows.Forms.TextBox txtProductLow;
        internal System.Windows.Forms.TextBox txtProductStock;
        internal System.Windows.Forms.Label label9;
        private Infragistics.Win.UltraWinGrid.UltraCombo cboProductIsService;
        private Infragistics.Win.UltraWinEditors.UltraCurrencyEditor txtProductPrice;
        private Infragistics.Win.UltraWinEditors.UltraCurrencyEditor ultraCurrencyEditor1;
        private Infragistics.Win.UltraWinEditors.UltraCurrencyEditor txtProductCost;
        private ToolStripButton tsbClose;
    }
}
