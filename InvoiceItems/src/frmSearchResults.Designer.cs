#pragma warning disable 1591

namespace InvoiceItems
{
    public partial class frmSearchResults : System.Windows.Forms.Form
    {

        //Form overrides dispose to clean up the component list.
        [System.Diagnostics.DebuggerNonUserCode()]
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
        internal System.Windows.Forms.Panel pnProductHeader;
        internal PureComponents.EntrySet.Controls.Header Header1;
        private System.Windows.Forms.Panel pnResults;
        internal System.Windows.Forms.Panel Panel2;
        internal System.Windows.Forms.ToolStrip tsFormMenu;
        internal System.Windows.Forms.ToolStripButton tsbEdit;
        internal System.Windows.Forms.ToolStripSeparator ToolStripSeparator2;
        private System.Windows.Forms.ToolStripButton tsbClose;
        internal Infragistics.Win.UltraWinGrid.UltraGrid ugProductResults;

        //NOTE: The following procedure is required by the Windows Form Designer
        //It can be modified using the Windows Form Designer.  
        //Do not modify it using the code editor.
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(frmSearchResults));
            PureComponents.EntrySet.Controls.HeaderStyle headerStyle1 = new PureComponents.EntrySet.Controls.HeaderStyle();
            PureComponents.EntrySet.Controls.HeaderBorderStyle headerBorderStyle1 = new PureComponents.EntrySet.Controls.HeaderBorderStyle();
            PureComponents.EntrySet.Controls.HeaderBorderStyle headerBorderStyle2 = new PureComponents.EntrySet.Controls.HeaderBorderStyle();
            PureComponents.EntrySet.Controls.HeaderBorderStyle headerBorderStyle3 = new PureComponents.EntrySet.Controls.HeaderBorderStyle();
            PureComponents.EntrySet.Controls.HeaderBorderStyle headerBorderStyle4 = new PureComponents.EntrySet.Controls.HeaderBorderStyle();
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
            pnProductHeader = new System.Windows.Forms.Panel();
            Header1 = new PureComponents.EntrySet.Controls.Header();
            pnResults = new System.Windows.Forms.Panel();
            ugProductResults = new Infragistics.Win.UltraWinGrid.UltraGrid();
            Panel2 = new System.Windows.Forms.Panel();
            tsFormMenu = new System.Windows.Forms.ToolStrip();
            tsbEdit = new System.Windows.Forms.ToolStripButton();
            ToolStripSeparator2 = new System.Windows.Forms.ToolStripSeparator();
            tsbClose = new System.Windows.Forms.ToolStripButton();
            pnProductHeader.SuspendLayout();
            pnResults.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(ugProductResults)).BeginInit();
            Panel2.SuspendLayout();
            tsFormMenu.SuspendLayout();
            SuspendLayout();
            // 
            // pnProductHeader
            // 
            pnProductHeader.Controls.Add(Header1);
            pnProductHeader.Dock = System.Windows.Forms.DockStyle.Top;
            pnProductHeader.Location = new System.Drawing.Point(0, 0);
            pnProductHeader.Name = "pnProductHeader";
            pnProductHeader.Size = new System.Drawing.Size(559, 57);
            pnProductHeader.TabIndex = 136;
            //
            //Header1
            //
            Header1.BackColor = System.Drawing.Color.Transparent;
            Header1.Dock = System.Windows.Forms.DockStyle.Fill;
            Header1.Image = (System.Drawing.Image)(resources.GetObject("Header1.Image"));
            Header1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Header1.Location = new System.Drawing.Point(0, 0);
            Header1.Name = "Header1";
            Header1.Size = new System.Drawing.Size(559, 57);
            headerStyle1.BackColor = System.Drawing.Color.FromArgb(0, 0, 0);
            headerBorderStyle1.Width = 3;
            headerStyle1.BorderBottom = headerBorderStyle1;
            headerBorderStyle2.FadeColor = System.Drawing.Color.FromArgb(160, 191, 245);
            headerBorderStyle2.LineColor = System.Drawing.Color.FromArgb(160, 191, 245);
            headerBorderStyle2.Width = 0;
            headerStyle1.BorderLeft = headerBorderStyle2;
            headerBorderStyle3.FadeColor = System.Drawing.Color.FromArgb(160, 191, 245);
            headerBorderStyle3.LineColor = System.Drawing.Color.FromArgb(158, 190, 245);
            headerBorderStyle3.Width = 0;
            headerStyle1.BorderRight = headerBorderStyle3;
            headerBorderStyle4.FadeColor = System.Drawing.Color.FromArgb(160, 191, 245);
            headerBorderStyle4.LineColor = System.Drawing.Color.FromArgb(158, 190, 245);
            headerBorderStyle4.Width = 0;
            headerStyle1.BorderTop = headerBorderStyle4;
            headerStyle1.FadeColor = System.Drawing.Color.Gray;
            headerStyle1.FillStyle = PureComponents.EntrySet.FillStyle.RoundHorizontalBump;
            headerStyle1.Font = new System.Drawing.Font("Verdana", 12.75f, System.Drawing.FontStyle.Bold);
            headerStyle1.FontSubstring = new System.Drawing.Font("Verdana", 8.25f);
            Header1.Style = headerStyle1;
            Header1.TabIndex = 1;
            Header1.Text = "Search Results";
            Header1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            //
            //pnResults
            //
            pnResults.Controls.Add(ugProductResults);
            pnResults.Location = new System.Drawing.Point(0, 63);
            pnResults.Name = "pnResults";
            pnResults.Size = new System.Drawing.Size(465, 328);
            pnResults.TabIndex = 137;
            //
            //ugProductResults
            //
            ugProductResults.Cursor = System.Windows.Forms.Cursors.Hand;
            appearance1.BackColor = System.Drawing.Color.White;
            ugProductResults.DisplayLayout.Appearance = appearance1;
            ugProductResults.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns;
            ugProductResults.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            ugProductResults.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance2.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance2.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance2.BorderColor = System.Drawing.SystemColors.Window;
            ugProductResults.DisplayLayout.GroupByBox.Appearance = appearance2;
            appearance3.ForeColor = System.Drawing.SystemColors.GrayText;
            ugProductResults.DisplayLayout.GroupByBox.BandLabelAppearance = appearance3;
            ugProductResults.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            appearance4.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance4.BackColor2 = System.Drawing.SystemColors.Control;
            appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance4.ForeColor = System.Drawing.SystemColors.GrayText;
            ugProductResults.DisplayLayout.GroupByBox.PromptAppearance = appearance4;
            ugProductResults.DisplayLayout.MaxColScrollRegions = 1;
            ugProductResults.DisplayLayout.MaxRowScrollRegions = 1;
            appearance5.BackColor = System.Drawing.SystemColors.Window;
            appearance5.ForeColor = System.Drawing.SystemColors.ControlText;
            ugProductResults.DisplayLayout.Override.ActiveCellAppearance = appearance5;
            appearance6.BackColor = System.Drawing.SystemColors.Highlight;
            appearance6.ForeColor = System.Drawing.SystemColors.HighlightText;
            ugProductResults.DisplayLayout.Override.ActiveRowAppearance = appearance6;
            ugProductResults.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes;
            ugProductResults.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False;
            ugProductResults.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.True;
            ugProductResults.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            ugProductResults.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance7.BackColor = System.Drawing.Color.Transparent;
            ugProductResults.DisplayLayout.Override.CardAreaAppearance = appearance7;
            appearance8.BorderColor = System.Drawing.Color.Silver;
            appearance8.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            ugProductResults.DisplayLayout.Override.CellAppearance = appearance8;
            ugProductResults.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            ugProductResults.DisplayLayout.Override.CellPadding = 0;
            ugProductResults.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand;
            appearance9.BackColor = System.Drawing.SystemColors.Control;
            appearance9.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance9.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance9.BorderColor = System.Drawing.SystemColors.Window;
            ugProductResults.DisplayLayout.Override.GroupByRowAppearance = appearance9;
            appearance10.BackColor = System.Drawing.Color.FromArgb(168, 167, 191);
            appearance10.BackColor2 = System.Drawing.Color.FromArgb(112, 111, 145);
            appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance10.FontData.BoldAsString = "True";
            appearance10.FontData.Name = "Arial";
            appearance10.FontData.SizeInPoints = 10f;
            appearance10.ForeColor = System.Drawing.Color.White;
            appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque;
            ugProductResults.DisplayLayout.Override.HeaderAppearance = appearance10;
            ugProductResults.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            ugProductResults.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed;
            appearance11.BackColor = System.Drawing.SystemColors.Window;
            appearance11.BorderColor = System.Drawing.Color.Silver;
            ugProductResults.DisplayLayout.Override.RowAppearance = appearance11;
            appearance12.BackColor = System.Drawing.Color.FromArgb(168, 167, 191);
            appearance12.BackColor2 = System.Drawing.Color.FromArgb(112, 111, 145);
            appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            ugProductResults.DisplayLayout.Override.RowSelectorAppearance = appearance12;
            ugProductResults.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance13.BackColor = System.Drawing.Color.FromArgb(251, 230, 148);
            appearance13.BackColor2 = System.Drawing.Color.FromArgb(238, 149, 21);
            appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            ugProductResults.DisplayLayout.Override.SelectedRowAppearance = appearance13;
            ugProductResults.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None;
            ugProductResults.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None;
            appearance14.BackColor = System.Drawing.SystemColors.ControlLight;
            ugProductResults.DisplayLayout.Override.TemplateAddRowAppearance = appearance14;
            ugProductResults.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            ugProductResults.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            ugProductResults.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl;
            ugProductResults.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand;
            ugProductResults.Dock = System.Windows.Forms.DockStyle.Fill;
            ugProductResults.Font = new System.Drawing.Font("Microsoft Sans Serif", 10f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            ugProductResults.Location = new System.Drawing.Point(0, 0);
            ugProductResults.Name = "ugProductResults";
            ugProductResults.Size = new System.Drawing.Size(465, 328);
            ugProductResults.TabIndex = 4;
            ugProductResults.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(ugProductResults_InitializeLayout);
            //
            //Panel2
            //
            Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            Panel2.Controls.Add(tsFormMenu);
            Panel2.Dock = System.Windows.Forms.DockStyle.Right;
            Panel2.Location = new System.Drawing.Point(471, 57);
            Panel2.Name = "Panel2";
            Panel2.Padding = new System.Windows.Forms.Padding(3);
            Panel2.Size = new System.Drawing.Size(88, 334);
            Panel2.TabIndex = 138;
            //
            //tsFormMenu
            //
            tsFormMenu.BackColor = System.Drawing.Color.Transparent;
            tsFormMenu.Dock = System.Windows.Forms.DockStyle.Fill;
            tsFormMenu.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden;
            tsFormMenu.ImageScalingSize = new System.Drawing.Size(48, 48);
            tsFormMenu.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { tsbEdit, ToolStripSeparator2, tsbClose });
            tsFormMenu.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow;
            tsFormMenu.Location = new System.Drawing.Point(3, 3);
            tsFormMenu.Margin = new System.Windows.Forms.Padding(5, 0, 5, 0);
            tsFormMenu.Name = "tsFormMenu";
            tsFormMenu.RenderMode = System.Windows.Forms.ToolStripRenderMode.System;
            tsFormMenu.Size = new System.Drawing.Size(80, 326);
            tsFormMenu.TabIndex = 2;
            tsFormMenu.Text = "ToolStrip1";
            //
            //tsbEdit
            //
            tsbEdit.Image = (System.Drawing.Image)(resources.GetObject("tsbEdit.Image"));
            tsbEdit.ImageTransparentColor = System.Drawing.Color.Magenta;
            tsbEdit.Name = "tsbEdit";
            tsbEdit.Size = new System.Drawing.Size(78, 65);
            tsbEdit.Text = "Select Item";
            tsbEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText;
            tsbEdit.ToolTipText = "Select Item";
            tsbEdit.Click += new System.EventHandler(tsbEdit_Click);
            //
            //ToolStripSeparator2
            //
            ToolStripSeparator2.Name = "ToolStripSeparator2";
            ToolStripSeparator2.Size = new System.Drawing.Size(78, 6);
            //
            //tsbClose
            //
            tsbClose.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right;
            tsbClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            tsbClose.Image = (System.Drawing.Image)(resources.GetObject("tsbClose.Image"));
            tsbClose.ImageTransparentColor = System.Drawing.Color.Magenta;
            tsbClose.Name = "tsbClose";
            tsbClose.Size = new System.Drawing.Size(78, 52);
            tsbClose.Text = "Close Product Information";
            tsbClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText;
            tsbClose.ToolTipText = "Close Product Information";
            tsbClose.Click += new System.EventHandler(tsbClose_Click);
            //
            //frmSearchResults
            //
            AutoScaleDimensions = new System.Drawing.SizeF(6f, 13f);
            AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            ClientSize = new System.Drawing.Size(559, 391);
            Controls.Add(Panel2);
            Controls.Add(pnResults);
            Controls.Add(pnProductHeader);
            Name = "frmSearchResults";
            StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            Text = "Search Results";
            pnProductHeader.ResumeLayout(false);
            pnResults.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(ugProductResults)).EndInit();
            Panel2.ResumeLayout(false);
            Panel2.PerformLayout();
            tsFormMenu.ResumeLayout(false);
            tsFormMenu.PerformLayout();
            ResumeLayout(false);
        }
    }
}

#pragma warning restore 1591
