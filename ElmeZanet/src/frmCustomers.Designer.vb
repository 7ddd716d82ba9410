Partial Class frmCustomers
    Inherits System.Windows.Forms.Form


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim LabelStyle1 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle2 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle3 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle4 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle5 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle6 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle7 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle8 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle9 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle10 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ComponentResourceManager2 As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomers))
        Dim MarkStyle1 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle2 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip1 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel1 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle1 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle1 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle3 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle4 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip2 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel2 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle2 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle2 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle5 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle6 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip3 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel3 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle3 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle3 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle7 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle8 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip4 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel4 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle4 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle4 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle9 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle10 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip5 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel5 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle5 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle5 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim Mark1 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle11 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim Mark2 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle12 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip6 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel6 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim DatePickerStyle1 As PureComponents.EntrySet.Controls.DatePickerStyle = New PureComponents.EntrySet.Controls.DatePickerStyle
        Dim DatePickerCalendarStyle1 As PureComponents.EntrySet.Controls.DatePickerCalendarStyle = New PureComponents.EntrySet.Controls.DatePickerCalendarStyle
        Dim ControlProgressStyle6 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle13 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle14 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip7 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel7 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle6 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle7 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim Mark3 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle15 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim Mark4 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle16 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip8 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel8 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim DatePickerStyle2 As PureComponents.EntrySet.Controls.DatePickerStyle = New PureComponents.EntrySet.Controls.DatePickerStyle
        Dim DatePickerCalendarStyle2 As PureComponents.EntrySet.Controls.DatePickerCalendarStyle = New PureComponents.EntrySet.Controls.DatePickerCalendarStyle
        Dim ControlProgressStyle8 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle17 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle18 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip9 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel9 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle7 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle9 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle19 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle20 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip10 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel10 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle8 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle10 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle21 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle22 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip11 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel11 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle9 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle11 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim LabelStyle11 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim HeaderStyle1 As PureComponents.EntrySet.Controls.HeaderStyle = New PureComponents.EntrySet.Controls.HeaderStyle
        Dim HeaderBorderStyle1 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle
        Dim HeaderBorderStyle2 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle
        Dim HeaderBorderStyle3 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle
        Dim HeaderBorderStyle4 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.labelBookValue = New PureComponents.EntrySet.Controls.Label
        Me.labelCost2 = New PureComponents.EntrySet.Controls.Label
        Me.labelRemainingLife = New PureComponents.EntrySet.Controls.Label
        Me.labelDepreciationLife = New PureComponents.EntrySet.Controls.Label
        Me.labelDateDue = New PureComponents.EntrySet.Controls.Label
        Me.labelCheckInDate = New PureComponents.EntrySet.Controls.Label
        Me.labelDaysUntilDue = New PureComponents.EntrySet.Controls.Label
        Me.labelCheckOutDate = New PureComponents.EntrySet.Controls.Label
        Me.labelLocation = New PureComponents.EntrySet.Controls.Label
        Me.labelAssignedTo = New PureComponents.EntrySet.Controls.Label
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.ugCustomerSearch = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.lblBalance = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lbl120Days = New System.Windows.Forms.Label
        Me.lbl90Days = New System.Windows.Forms.Label
        Me.lbl60Days = New System.Windows.Forms.Label
        Me.lbl30Days = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblContactLastName = New System.Windows.Forms.Label
        Me.lblContactFirstName = New System.Windows.Forms.Label
        Me.txtCustConLast = New System.Windows.Forms.TextBox
        Me.txtCustConFirst = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtCustConWebsite = New System.Windows.Forms.TextBox
        Me.txtCustConCell = New System.Windows.Forms.MaskedTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtCustConOffice = New System.Windows.Forms.MaskedTextBox
        Me.txtCustConPhone = New System.Windows.Forms.MaskedTextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.txtCustConEmail = New System.Windows.Forms.TextBox
        Me.txtCustBillPostal = New System.Windows.Forms.TextBox
        Me.txtCustBillState = New System.Windows.Forms.TextBox
        Me.txtCustBillCity = New System.Windows.Forms.TextBox
        Me.txtCustBillAddr1 = New System.Windows.Forms.TextBox
        Me.lblCompanyName = New System.Windows.Forms.Label
        Me.txtCustConCompany = New System.Windows.Forms.TextBox
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtCustConNotes = New System.Windows.Forms.TextBox
        Me.UltraTabPageControl5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ugCustomerInvoices = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.ugCustomerPayments = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraTabPageControl7 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.ugCustomerQuotes = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Gold_EditBox2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Gold_Container2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Forest_Label2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Forest_EditBox2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Gold_Label2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Ocean_Container2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Rose_EditBox2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Rose_Container2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Ocean_Label2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Ocean_EditBox2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Forest_Container2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Wood_Label1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Wood_EditBox1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sky_Container1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Silver_Label1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Silver_EditBox1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Silver_Container1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sky_EditBox1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sky_Label1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Wood_Container1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sunset_Label1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sunset_EditBox1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sunset_Container1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Rose_Label2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.editBoxBookValue = New PureComponents.EntrySet.Controls.EditBox
        Me.Silver_Container2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.editBoxCost2 = New PureComponents.EntrySet.Controls.EditBox
        Me.editBoxRemainingLife = New PureComponents.EntrySet.Controls.EditBox
        Me.editBoxDepreciationLife = New PureComponents.EntrySet.Controls.EditBox
        Me.editBoxDateDue = New PureComponents.EntrySet.Controls.EditBox
        Me.datePickerCheckInDate = New PureComponents.EntrySet.Controls.DatePicker
        Me.editBoxDaysUntilDue = New PureComponents.EntrySet.Controls.EditBox
        Me.datePickerCheckOutDate = New PureComponents.EntrySet.Controls.DatePicker
        Me.editBoxLocation = New PureComponents.EntrySet.Controls.EditBox
        Me.editBox15 = New PureComponents.EntrySet.Controls.EditBox
        Me.editBoxDepreciation = New PureComponents.EntrySet.Controls.EditBox
        Me.labelDepreciation = New PureComponents.EntrySet.Controls.Label
        Me.Wood_Label2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sky_EditBox2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sky_Container2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Silver_Label2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Silver_EditBox2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sky_Label2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sunset_Container2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Wood_EditBox2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Wood_Container2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sunset_Label2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sunset_EditBox2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Rose_Label1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Rose_EditBox1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Gold_Label = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Gold_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Gold_Container = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Forest_Label = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Ocean_Container = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Ocean_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Rose_Label = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Rose_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Rose_Container = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Ocean_Label = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Forest_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Forest_Container = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Silver_Container = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Silver_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Forest_Label1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Forest_EditBox1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Forest_Container1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Gold_Container1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Gold_EditBox1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Gold_Label1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Rose_Container1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Ocean_Label1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Ocean_EditBox1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Ocean_Container1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sky_Label = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sky_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sky_Container = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Silver_Label = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sunset_Container = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sunset_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Wood_Label = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Wood_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Wood_Container = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sunset_Label = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.UltraGridExcelExporter1 = New Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Header1 = New PureComponents.EntrySet.Controls.Header
        Me.pnMenu = New System.Windows.Forms.Panel
        Me.tsFormMenu = New System.Windows.Forms.ToolStrip
        Me.tsbAdd = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbEdit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbDelete = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbReload = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbSearch = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbProfile = New System.Windows.Forms.ToolStripButton
        Me.tsbClose = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbHelp = New System.Windows.Forms.ToolStripButton
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.utcCustomers = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.pnMain = New System.Windows.Forms.Panel
        CType(Me.labelBookValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labelCost2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labelRemainingLife, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labelDepreciationLife, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labelDateDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labelCheckInDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labelDaysUntilDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labelCheckOutDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labelLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labelAssignedTo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.ugCustomerSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        Me.UltraTabPageControl4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.UltraTabPageControl5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ugCustomerInvoices, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.ugCustomerPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.ugCustomerQuotes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.editBoxBookValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editBoxCost2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editBoxRemainingLife, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editBoxDepreciationLife, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editBoxDateDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datePickerCheckInDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editBoxDaysUntilDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datePickerCheckOutDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editBoxLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editBoxDepreciation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labelDepreciation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.pnMenu.SuspendLayout()
        Me.tsFormMenu.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.utcCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcCustomers.SuspendLayout()
        Me.pnMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'labelBookValue
        '
        Me.labelBookValue.BackColor = System.Drawing.Color.Transparent
        Me.labelBookValue.ForeColor = System.Drawing.Color.Black
        Me.labelBookValue.Location = New System.Drawing.Point(318, 36)
        Me.labelBookValue.Name = "labelBookValue"
        Me.labelBookValue.Size = New System.Drawing.Size(162, 20)
        LabelStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle1.ForeColor = System.Drawing.Color.DimGray
        Me.labelBookValue.Style = LabelStyle1
        Me.labelBookValue.TabIndex = 38
        Me.labelBookValue.TabStop = False
        Me.labelBookValue.Text = "Book Value:"
        Me.labelBookValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labelCost2
        '
        Me.labelCost2.BackColor = System.Drawing.Color.Transparent
        Me.labelCost2.ForeColor = System.Drawing.Color.Black
        Me.labelCost2.Location = New System.Drawing.Point(352, 12)
        Me.labelCost2.Name = "labelCost2"
        Me.labelCost2.Size = New System.Drawing.Size(128, 20)
        LabelStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle2.ForeColor = System.Drawing.Color.DimGray
        Me.labelCost2.Style = LabelStyle2
        Me.labelCost2.TabIndex = 36
        Me.labelCost2.TabStop = False
        Me.labelCost2.Text = "Cost:"
        Me.labelCost2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labelRemainingLife
        '
        Me.labelRemainingLife.BackColor = System.Drawing.Color.Transparent
        Me.labelRemainingLife.ForeColor = System.Drawing.Color.Black
        Me.labelRemainingLife.Location = New System.Drawing.Point(25, 36)
        Me.labelRemainingLife.Name = "labelRemainingLife"
        Me.labelRemainingLife.Size = New System.Drawing.Size(175, 20)
        LabelStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle3.ForeColor = System.Drawing.Color.DimGray
        Me.labelRemainingLife.Style = LabelStyle3
        Me.labelRemainingLife.TabIndex = 34
        Me.labelRemainingLife.TabStop = False
        Me.labelRemainingLife.Text = "Remaining Life (years):"
        Me.labelRemainingLife.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labelDepreciationLife
        '
        Me.labelDepreciationLife.BackColor = System.Drawing.Color.Transparent
        Me.labelDepreciationLife.ForeColor = System.Drawing.Color.Black
        Me.labelDepreciationLife.Location = New System.Drawing.Point(15, 12)
        Me.labelDepreciationLife.Name = "labelDepreciationLife"
        Me.labelDepreciationLife.Size = New System.Drawing.Size(185, 20)
        LabelStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle4.ForeColor = System.Drawing.Color.DimGray
        Me.labelDepreciationLife.Style = LabelStyle4
        Me.labelDepreciationLife.TabIndex = 32
        Me.labelDepreciationLife.TabStop = False
        Me.labelDepreciationLife.Text = "Depreciation Life (years):"
        Me.labelDepreciationLife.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labelDateDue
        '
        Me.labelDateDue.BackColor = System.Drawing.Color.Transparent
        Me.labelDateDue.ForeColor = System.Drawing.Color.Black
        Me.labelDateDue.Location = New System.Drawing.Point(327, 84)
        Me.labelDateDue.Name = "labelDateDue"
        Me.labelDateDue.Size = New System.Drawing.Size(153, 20)
        LabelStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle5.ForeColor = System.Drawing.Color.DimGray
        Me.labelDateDue.Style = LabelStyle5
        Me.labelDateDue.TabIndex = 47
        Me.labelDateDue.TabStop = False
        Me.labelDateDue.Text = "Date Due:"
        Me.labelDateDue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labelCheckInDate
        '
        Me.labelCheckInDate.BackColor = System.Drawing.Color.Transparent
        Me.labelCheckInDate.ForeColor = System.Drawing.Color.Black
        Me.labelCheckInDate.Location = New System.Drawing.Point(303, 60)
        Me.labelCheckInDate.Name = "labelCheckInDate"
        Me.labelCheckInDate.Size = New System.Drawing.Size(177, 20)
        LabelStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle6.ForeColor = System.Drawing.Color.DimGray
        Me.labelCheckInDate.Style = LabelStyle6
        Me.labelCheckInDate.TabIndex = 45
        Me.labelCheckInDate.TabStop = False
        Me.labelCheckInDate.Text = "Check In Date:"
        Me.labelCheckInDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labelDaysUntilDue
        '
        Me.labelDaysUntilDue.BackColor = System.Drawing.Color.Transparent
        Me.labelDaysUntilDue.ForeColor = System.Drawing.Color.Black
        Me.labelDaysUntilDue.Location = New System.Drawing.Point(302, 36)
        Me.labelDaysUntilDue.Name = "labelDaysUntilDue"
        Me.labelDaysUntilDue.Size = New System.Drawing.Size(178, 20)
        LabelStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle7.ForeColor = System.Drawing.Color.DimGray
        Me.labelDaysUntilDue.Style = LabelStyle7
        Me.labelDaysUntilDue.TabIndex = 43
        Me.labelDaysUntilDue.TabStop = False
        Me.labelDaysUntilDue.Text = "Days Until Due:"
        Me.labelDaysUntilDue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labelCheckOutDate
        '
        Me.labelCheckOutDate.BackColor = System.Drawing.Color.Transparent
        Me.labelCheckOutDate.ForeColor = System.Drawing.Color.Black
        Me.labelCheckOutDate.Location = New System.Drawing.Point(294, 12)
        Me.labelCheckOutDate.Name = "labelCheckOutDate"
        Me.labelCheckOutDate.Size = New System.Drawing.Size(186, 20)
        LabelStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle8.ForeColor = System.Drawing.Color.DimGray
        Me.labelCheckOutDate.Style = LabelStyle8
        Me.labelCheckOutDate.TabIndex = 41
        Me.labelCheckOutDate.TabStop = False
        Me.labelCheckOutDate.Text = "Check Out Date:"
        Me.labelCheckOutDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labelLocation
        '
        Me.labelLocation.BackColor = System.Drawing.Color.Transparent
        Me.labelLocation.ForeColor = System.Drawing.Color.Black
        Me.labelLocation.Location = New System.Drawing.Point(24, 36)
        Me.labelLocation.Name = "labelLocation"
        Me.labelLocation.Size = New System.Drawing.Size(236, 20)
        LabelStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle9.ForeColor = System.Drawing.Color.DimGray
        Me.labelLocation.Style = LabelStyle9
        Me.labelLocation.TabIndex = 39
        Me.labelLocation.TabStop = False
        Me.labelLocation.Text = "Location:"
        Me.labelLocation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labelAssignedTo
        '
        Me.labelAssignedTo.BackColor = System.Drawing.Color.Transparent
        Me.labelAssignedTo.ForeColor = System.Drawing.Color.Black
        Me.labelAssignedTo.Location = New System.Drawing.Point(6, 12)
        Me.labelAssignedTo.Name = "labelAssignedTo"
        Me.labelAssignedTo.Size = New System.Drawing.Size(254, 20)
        LabelStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle10.ForeColor = System.Drawing.Color.DimGray
        Me.labelAssignedTo.Style = LabelStyle10
        Me.labelAssignedTo.TabIndex = 37
        Me.labelAssignedTo.TabStop = False
        Me.labelAssignedTo.Text = "Assigned To:"
        Me.labelAssignedTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.ugCustomerSearch)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 38)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(777, 530)
        '
        'ugCustomerSearch
        '
        Me.ugCustomerSearch.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance1.BackColor = System.Drawing.Color.White
        Me.ugCustomerSearch.DisplayLayout.Appearance = Appearance1
        Me.ugCustomerSearch.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugCustomerSearch.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance2.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance2.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.BorderColor = System.Drawing.SystemColors.Window
        Me.ugCustomerSearch.DisplayLayout.GroupByBox.Appearance = Appearance2
        Appearance3.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugCustomerSearch.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance3
        Me.ugCustomerSearch.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance4.BackColor2 = System.Drawing.SystemColors.Control
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugCustomerSearch.DisplayLayout.GroupByBox.PromptAppearance = Appearance4
        Me.ugCustomerSearch.DisplayLayout.MaxColScrollRegions = 1
        Me.ugCustomerSearch.DisplayLayout.MaxRowScrollRegions = 1
        Appearance5.BackColor = System.Drawing.SystemColors.Window
        Appearance5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ugCustomerSearch.DisplayLayout.Override.ActiveCellAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.SystemColors.Highlight
        Appearance6.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ugCustomerSearch.DisplayLayout.Override.ActiveRowAppearance = Appearance6
        Me.ugCustomerSearch.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ugCustomerSearch.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugCustomerSearch.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugCustomerSearch.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ugCustomerSearch.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance7.BackColor = System.Drawing.Color.Transparent
        Me.ugCustomerSearch.DisplayLayout.Override.CardAreaAppearance = Appearance7
        Appearance8.BorderColor = System.Drawing.Color.Silver
        Appearance8.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ugCustomerSearch.DisplayLayout.Override.CellAppearance = Appearance8
        Me.ugCustomerSearch.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ugCustomerSearch.DisplayLayout.Override.CellPadding = 0
        Me.ugCustomerSearch.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance9.BackColor = System.Drawing.SystemColors.Control
        Appearance9.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance9.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance9.BorderColor = System.Drawing.SystemColors.Window
        Me.ugCustomerSearch.DisplayLayout.Override.GroupByRowAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance10.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance10.FontData.BoldAsString = "True"
        Appearance10.FontData.Name = "Arial"
        Appearance10.FontData.SizeInPoints = 10.0!
        Appearance10.ForeColor = System.Drawing.Color.White
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ugCustomerSearch.DisplayLayout.Override.HeaderAppearance = Appearance10
        Me.ugCustomerSearch.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ugCustomerSearch.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Appearance11.BorderColor = System.Drawing.Color.Silver
        Me.ugCustomerSearch.DisplayLayout.Override.RowAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance12.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugCustomerSearch.DisplayLayout.Override.RowSelectorAppearance = Appearance12
        Me.ugCustomerSearch.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance13.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugCustomerSearch.DisplayLayout.Override.SelectedRowAppearance = Appearance13
        Me.ugCustomerSearch.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugCustomerSearch.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ugCustomerSearch.DisplayLayout.Override.TemplateAddRowAppearance = Appearance14
        Me.ugCustomerSearch.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ugCustomerSearch.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugCustomerSearch.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ugCustomerSearch.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ugCustomerSearch.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.Horizontal
        Me.ugCustomerSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ugCustomerSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ugCustomerSearch.Location = New System.Drawing.Point(0, 0)
        Me.ugCustomerSearch.Name = "ugCustomerSearch"
        Me.ugCustomerSearch.Size = New System.Drawing.Size(777, 530)
        Me.ugCustomerSearch.TabIndex = 1
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox5)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Padding = New System.Windows.Forms.Padding(5)
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(777, 530)
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox5.Controls.Add(Me.UltraGroupBox1)
        Me.GroupBox5.Controls.Add(Me.lblContactLastName)
        Me.GroupBox5.Controls.Add(Me.lblContactFirstName)
        Me.GroupBox5.Controls.Add(Me.txtCustConLast)
        Me.GroupBox5.Controls.Add(Me.txtCustConFirst)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.txtCustConWebsite)
        Me.GroupBox5.Controls.Add(Me.txtCustConCell)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.txtCustConOffice)
        Me.GroupBox5.Controls.Add(Me.txtCustConPhone)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Controls.Add(Me.Label39)
        Me.GroupBox5.Controls.Add(Me.Label40)
        Me.GroupBox5.Controls.Add(Me.txtCustConEmail)
        Me.GroupBox5.Controls.Add(Me.txtCustBillPostal)
        Me.GroupBox5.Controls.Add(Me.txtCustBillState)
        Me.GroupBox5.Controls.Add(Me.txtCustBillCity)
        Me.GroupBox5.Controls.Add(Me.txtCustBillAddr1)
        Me.GroupBox5.Controls.Add(Me.lblCompanyName)
        Me.GroupBox5.Controls.Add(Me.txtCustConCompany)
        Me.GroupBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Black
        Me.GroupBox5.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(767, 520)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Controls.Add(Me.lblBalance)
        Me.UltraGroupBox1.Controls.Add(Me.Label8)
        Me.UltraGroupBox1.Controls.Add(Me.lbl120Days)
        Me.UltraGroupBox1.Controls.Add(Me.lbl90Days)
        Me.UltraGroupBox1.Controls.Add(Me.lbl60Days)
        Me.UltraGroupBox1.Controls.Add(Me.lbl30Days)
        Me.UltraGroupBox1.Controls.Add(Me.Label6)
        Me.UltraGroupBox1.Controls.Add(Me.Label5)
        Me.UltraGroupBox1.Controls.Add(Me.Label4)
        Me.UltraGroupBox1.Controls.Add(Me.Label3)
        Me.UltraGroupBox1.Location = New System.Drawing.Point(449, 23)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(254, 153)
        Me.UltraGroupBox1.TabIndex = 115
        Me.UltraGroupBox1.Text = "Account Status"
        '
        'lblBalance
        '
        Me.lblBalance.Location = New System.Drawing.Point(58, 116)
        Me.lblBalance.Name = "lblBalance"
        Me.lblBalance.Size = New System.Drawing.Size(190, 17)
        Me.lblBalance.TabIndex = 9
        Me.lblBalance.Text = "$0.00"
        Me.lblBalance.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(9, 116)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(52, 17)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "BAL:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl120Days
        '
        Me.lbl120Days.Location = New System.Drawing.Point(58, 96)
        Me.lbl120Days.Name = "lbl120Days"
        Me.lbl120Days.Size = New System.Drawing.Size(190, 17)
        Me.lbl120Days.TabIndex = 7
        Me.lbl120Days.Text = "$0.00"
        Me.lbl120Days.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl90Days
        '
        Me.lbl90Days.Location = New System.Drawing.Point(58, 75)
        Me.lbl90Days.Name = "lbl90Days"
        Me.lbl90Days.Size = New System.Drawing.Size(190, 17)
        Me.lbl90Days.TabIndex = 6
        Me.lbl90Days.Text = "$0.00"
        Me.lbl90Days.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl60Days
        '
        Me.lbl60Days.Location = New System.Drawing.Point(58, 54)
        Me.lbl60Days.Name = "lbl60Days"
        Me.lbl60Days.Size = New System.Drawing.Size(190, 17)
        Me.lbl60Days.TabIndex = 5
        Me.lbl60Days.Text = "$0.00"
        Me.lbl60Days.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl30Days
        '
        Me.lbl30Days.Location = New System.Drawing.Point(58, 34)
        Me.lbl30Days.Name = "lbl30Days"
        Me.lbl30Days.Size = New System.Drawing.Size(190, 17)
        Me.lbl30Days.TabIndex = 4
        Me.lbl30Days.Text = "$0.00"
        Me.lbl30Days.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(9, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 17)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "90+:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(6, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 17)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "60-90:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(6, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 17)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "30-60:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(9, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 17)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "1-30:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblContactLastName
        '
        Me.lblContactLastName.BackColor = System.Drawing.Color.Transparent
        Me.lblContactLastName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContactLastName.ForeColor = System.Drawing.Color.Black
        Me.lblContactLastName.Location = New System.Drawing.Point(235, 73)
        Me.lblContactLastName.Name = "lblContactLastName"
        Me.lblContactLastName.Size = New System.Drawing.Size(144, 16)
        Me.lblContactLastName.TabIndex = 114
        Me.lblContactLastName.Text = "Contact Last Name"
        '
        'lblContactFirstName
        '
        Me.lblContactFirstName.BackColor = System.Drawing.Color.Transparent
        Me.lblContactFirstName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContactFirstName.ForeColor = System.Drawing.Color.Black
        Me.lblContactFirstName.Location = New System.Drawing.Point(17, 73)
        Me.lblContactFirstName.Name = "lblContactFirstName"
        Me.lblContactFirstName.Size = New System.Drawing.Size(152, 16)
        Me.lblContactFirstName.TabIndex = 113
        Me.lblContactFirstName.Text = "Contact First Name"
        '
        'txtCustConLast
        '
        Me.txtCustConLast.BackColor = System.Drawing.Color.LightGray
        Me.txtCustConLast.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCustConLast.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustConLast.Location = New System.Drawing.Point(235, 89)
        Me.txtCustConLast.Name = "txtCustConLast"
        Me.txtCustConLast.ReadOnly = True
        Me.txtCustConLast.Size = New System.Drawing.Size(208, 16)
        Me.txtCustConLast.TabIndex = 112
        '
        'txtCustConFirst
        '
        Me.txtCustConFirst.BackColor = System.Drawing.Color.LightGray
        Me.txtCustConFirst.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCustConFirst.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustConFirst.Location = New System.Drawing.Point(17, 89)
        Me.txtCustConFirst.Name = "txtCustConFirst"
        Me.txtCustConFirst.ReadOnly = True
        Me.txtCustConFirst.Size = New System.Drawing.Size(212, 16)
        Me.txtCustConFirst.TabIndex = 111
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(17, 318)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 16)
        Me.Label2.TabIndex = 110
        Me.Label2.Text = "Website"
        '
        'txtCustConWebsite
        '
        Me.txtCustConWebsite.BackColor = System.Drawing.Color.LightGray
        Me.txtCustConWebsite.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCustConWebsite.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustConWebsite.Location = New System.Drawing.Point(17, 334)
        Me.txtCustConWebsite.Name = "txtCustConWebsite"
        Me.txtCustConWebsite.ReadOnly = True
        Me.txtCustConWebsite.Size = New System.Drawing.Size(426, 16)
        Me.txtCustConWebsite.TabIndex = 109
        '
        'txtCustConCell
        '
        Me.txtCustConCell.BackColor = System.Drawing.Color.LightGray
        Me.txtCustConCell.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCustConCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustConCell.Location = New System.Drawing.Point(291, 244)
        Me.txtCustConCell.Mask = "(999) 000-0000"
        Me.txtCustConCell.Name = "txtCustConCell"
        Me.txtCustConCell.ReadOnly = True
        Me.txtCustConCell.Size = New System.Drawing.Size(152, 16)
        Me.txtCustConCell.TabIndex = 107
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(291, 228)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 16)
        Me.Label1.TabIndex = 108
        Me.Label1.Text = "Cell Number"
        '
        'txtCustConOffice
        '
        Me.txtCustConOffice.BackColor = System.Drawing.Color.LightGray
        Me.txtCustConOffice.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCustConOffice.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustConOffice.Location = New System.Drawing.Point(155, 244)
        Me.txtCustConOffice.Mask = "(999) 000-0000"
        Me.txtCustConOffice.Name = "txtCustConOffice"
        Me.txtCustConOffice.ReadOnly = True
        Me.txtCustConOffice.Size = New System.Drawing.Size(132, 16)
        Me.txtCustConOffice.TabIndex = 98
        '
        'txtCustConPhone
        '
        Me.txtCustConPhone.BackColor = System.Drawing.Color.LightGray
        Me.txtCustConPhone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCustConPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustConPhone.Location = New System.Drawing.Point(17, 244)
        Me.txtCustConPhone.Mask = "(999) 000-0000"
        Me.txtCustConPhone.Name = "txtCustConPhone"
        Me.txtCustConPhone.ReadOnly = True
        Me.txtCustConPhone.Size = New System.Drawing.Size(132, 16)
        Me.txtCustConPhone.TabIndex = 97
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(155, 228)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(96, 16)
        Me.Label25.TabIndex = 106
        Me.Label25.Text = "Office Number"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(19, 228)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(96, 16)
        Me.Label26.TabIndex = 105
        Me.Label26.Text = "Phone Number"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(17, 274)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(96, 16)
        Me.Label23.TabIndex = 104
        Me.Label23.Text = "Email Addr"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(355, 182)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(96, 16)
        Me.Label29.TabIndex = 103
        Me.Label29.Text = "Postal"
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(291, 182)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(40, 16)
        Me.Label38.TabIndex = 102
        Me.Label38.Text = "State"
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(17, 182)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(96, 16)
        Me.Label39.TabIndex = 101
        Me.Label39.Text = "City"
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(17, 115)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(192, 16)
        Me.Label40.TabIndex = 100
        Me.Label40.Text = "Address"
        '
        'txtCustConEmail
        '
        Me.txtCustConEmail.BackColor = System.Drawing.Color.LightGray
        Me.txtCustConEmail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCustConEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustConEmail.Location = New System.Drawing.Point(17, 290)
        Me.txtCustConEmail.Name = "txtCustConEmail"
        Me.txtCustConEmail.ReadOnly = True
        Me.txtCustConEmail.Size = New System.Drawing.Size(426, 16)
        Me.txtCustConEmail.TabIndex = 99
        '
        'txtCustBillPostal
        '
        Me.txtCustBillPostal.BackColor = System.Drawing.Color.LightGray
        Me.txtCustBillPostal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCustBillPostal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustBillPostal.Location = New System.Drawing.Point(355, 198)
        Me.txtCustBillPostal.Name = "txtCustBillPostal"
        Me.txtCustBillPostal.ReadOnly = True
        Me.txtCustBillPostal.Size = New System.Drawing.Size(88, 16)
        Me.txtCustBillPostal.TabIndex = 96
        '
        'txtCustBillState
        '
        Me.txtCustBillState.BackColor = System.Drawing.Color.LightGray
        Me.txtCustBillState.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCustBillState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustBillState.Location = New System.Drawing.Point(291, 198)
        Me.txtCustBillState.Name = "txtCustBillState"
        Me.txtCustBillState.ReadOnly = True
        Me.txtCustBillState.Size = New System.Drawing.Size(56, 16)
        Me.txtCustBillState.TabIndex = 95
        '
        'txtCustBillCity
        '
        Me.txtCustBillCity.BackColor = System.Drawing.Color.LightGray
        Me.txtCustBillCity.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCustBillCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustBillCity.Location = New System.Drawing.Point(17, 198)
        Me.txtCustBillCity.Name = "txtCustBillCity"
        Me.txtCustBillCity.ReadOnly = True
        Me.txtCustBillCity.Size = New System.Drawing.Size(270, 16)
        Me.txtCustBillCity.TabIndex = 94
        '
        'txtCustBillAddr1
        '
        Me.txtCustBillAddr1.BackColor = System.Drawing.Color.LightGray
        Me.txtCustBillAddr1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCustBillAddr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustBillAddr1.Location = New System.Drawing.Point(17, 131)
        Me.txtCustBillAddr1.Multiline = True
        Me.txtCustBillAddr1.Name = "txtCustBillAddr1"
        Me.txtCustBillAddr1.ReadOnly = True
        Me.txtCustBillAddr1.Size = New System.Drawing.Size(426, 49)
        Me.txtCustBillAddr1.TabIndex = 93
        '
        'lblCompanyName
        '
        Me.lblCompanyName.BackColor = System.Drawing.Color.Transparent
        Me.lblCompanyName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompanyName.ForeColor = System.Drawing.Color.Black
        Me.lblCompanyName.Location = New System.Drawing.Point(17, 26)
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Size = New System.Drawing.Size(96, 16)
        Me.lblCompanyName.TabIndex = 72
        Me.lblCompanyName.Text = "Customer Name"
        '
        'txtCustConCompany
        '
        Me.txtCustConCompany.BackColor = System.Drawing.Color.LightGray
        Me.txtCustConCompany.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCustConCompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustConCompany.Location = New System.Drawing.Point(17, 42)
        Me.txtCustConCompany.Name = "txtCustConCompany"
        Me.txtCustConCompany.ReadOnly = True
        Me.txtCustConCompany.Size = New System.Drawing.Size(426, 16)
        Me.txtCustConCompany.TabIndex = 71
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Padding = New System.Windows.Forms.Padding(5)
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(777, 530)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox2.Controls.Add(Me.txtCustConNotes)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(10, 5, 10, 5)
        Me.GroupBox2.Size = New System.Drawing.Size(767, 520)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        '
        'txtCustConNotes
        '
        Me.txtCustConNotes.BackColor = System.Drawing.Color.LightGray
        Me.txtCustConNotes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustConNotes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCustConNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustConNotes.Location = New System.Drawing.Point(10, 21)
        Me.txtCustConNotes.Multiline = True
        Me.txtCustConNotes.Name = "txtCustConNotes"
        Me.txtCustConNotes.ReadOnly = True
        Me.txtCustConNotes.Size = New System.Drawing.Size(747, 494)
        Me.txtCustConNotes.TabIndex = 93
        '
        'UltraTabPageControl5
        '
        Me.UltraTabPageControl5.Controls.Add(Me.GroupBox3)
        Me.UltraTabPageControl5.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl5.Name = "UltraTabPageControl5"
        Me.UltraTabPageControl5.Padding = New System.Windows.Forms.Padding(5)
        Me.UltraTabPageControl5.Size = New System.Drawing.Size(777, 530)
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox3.Controls.Add(Me.ugCustomerInvoices)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Black
        Me.GroupBox3.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(10, 5, 10, 5)
        Me.GroupBox3.Size = New System.Drawing.Size(767, 520)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        '
        'ugCustomerInvoices
        '
        Me.ugCustomerInvoices.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance15.BackColor = System.Drawing.Color.White
        Me.ugCustomerInvoices.DisplayLayout.Appearance = Appearance15
        Me.ugCustomerInvoices.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugCustomerInvoices.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance16.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance16.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance16.BorderColor = System.Drawing.SystemColors.Window
        Me.ugCustomerInvoices.DisplayLayout.GroupByBox.Appearance = Appearance16
        Appearance17.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugCustomerInvoices.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance17
        Me.ugCustomerInvoices.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance18.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance18.BackColor2 = System.Drawing.SystemColors.Control
        Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance18.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugCustomerInvoices.DisplayLayout.GroupByBox.PromptAppearance = Appearance18
        Me.ugCustomerInvoices.DisplayLayout.MaxColScrollRegions = 1
        Me.ugCustomerInvoices.DisplayLayout.MaxRowScrollRegions = 1
        Appearance19.BackColor = System.Drawing.SystemColors.Window
        Appearance19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ugCustomerInvoices.DisplayLayout.Override.ActiveCellAppearance = Appearance19
        Appearance20.BackColor = System.Drawing.SystemColors.Highlight
        Appearance20.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ugCustomerInvoices.DisplayLayout.Override.ActiveRowAppearance = Appearance20
        Me.ugCustomerInvoices.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ugCustomerInvoices.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugCustomerInvoices.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugCustomerInvoices.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ugCustomerInvoices.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance21.BackColor = System.Drawing.Color.Transparent
        Me.ugCustomerInvoices.DisplayLayout.Override.CardAreaAppearance = Appearance21
        Appearance22.BorderColor = System.Drawing.Color.Silver
        Appearance22.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ugCustomerInvoices.DisplayLayout.Override.CellAppearance = Appearance22
        Me.ugCustomerInvoices.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ugCustomerInvoices.DisplayLayout.Override.CellPadding = 0
        Me.ugCustomerInvoices.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance23.BackColor = System.Drawing.SystemColors.Control
        Appearance23.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance23.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance23.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance23.BorderColor = System.Drawing.SystemColors.Window
        Me.ugCustomerInvoices.DisplayLayout.Override.GroupByRowAppearance = Appearance23
        Appearance24.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance24.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance24.FontData.BoldAsString = "True"
        Appearance24.FontData.Name = "Arial"
        Appearance24.FontData.SizeInPoints = 10.0!
        Appearance24.ForeColor = System.Drawing.Color.White
        Appearance24.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ugCustomerInvoices.DisplayLayout.Override.HeaderAppearance = Appearance24
        Me.ugCustomerInvoices.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ugCustomerInvoices.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance25.BackColor = System.Drawing.SystemColors.Window
        Appearance25.BorderColor = System.Drawing.Color.Silver
        Me.ugCustomerInvoices.DisplayLayout.Override.RowAppearance = Appearance25
        Appearance26.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance26.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance26.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugCustomerInvoices.DisplayLayout.Override.RowSelectorAppearance = Appearance26
        Me.ugCustomerInvoices.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance27.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance27.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugCustomerInvoices.DisplayLayout.Override.SelectedRowAppearance = Appearance27
        Me.ugCustomerInvoices.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugCustomerInvoices.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance28.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ugCustomerInvoices.DisplayLayout.Override.TemplateAddRowAppearance = Appearance28
        Me.ugCustomerInvoices.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ugCustomerInvoices.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugCustomerInvoices.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ugCustomerInvoices.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ugCustomerInvoices.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.Horizontal
        Me.ugCustomerInvoices.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ugCustomerInvoices.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ugCustomerInvoices.Location = New System.Drawing.Point(10, 21)
        Me.ugCustomerInvoices.Name = "ugCustomerInvoices"
        Me.ugCustomerInvoices.Size = New System.Drawing.Size(747, 494)
        Me.ugCustomerInvoices.TabIndex = 2
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.GroupBox4)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Padding = New System.Windows.Forms.Padding(5)
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(777, 530)
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox4.Controls.Add(Me.ugCustomerPayments)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Black
        Me.GroupBox4.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(10, 5, 10, 5)
        Me.GroupBox4.Size = New System.Drawing.Size(767, 520)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        '
        'ugCustomerPayments
        '
        Me.ugCustomerPayments.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance29.BackColor = System.Drawing.Color.White
        Me.ugCustomerPayments.DisplayLayout.Appearance = Appearance29
        Me.ugCustomerPayments.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugCustomerPayments.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance30.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance30.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance30.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance30.BorderColor = System.Drawing.SystemColors.Window
        Me.ugCustomerPayments.DisplayLayout.GroupByBox.Appearance = Appearance30
        Appearance31.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugCustomerPayments.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance31
        Me.ugCustomerPayments.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance32.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance32.BackColor2 = System.Drawing.SystemColors.Control
        Appearance32.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance32.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugCustomerPayments.DisplayLayout.GroupByBox.PromptAppearance = Appearance32
        Me.ugCustomerPayments.DisplayLayout.MaxColScrollRegions = 1
        Me.ugCustomerPayments.DisplayLayout.MaxRowScrollRegions = 1
        Appearance33.BackColor = System.Drawing.SystemColors.Window
        Appearance33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ugCustomerPayments.DisplayLayout.Override.ActiveCellAppearance = Appearance33
        Appearance34.BackColor = System.Drawing.SystemColors.Highlight
        Appearance34.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ugCustomerPayments.DisplayLayout.Override.ActiveRowAppearance = Appearance34
        Me.ugCustomerPayments.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ugCustomerPayments.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugCustomerPayments.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugCustomerPayments.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ugCustomerPayments.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance35.BackColor = System.Drawing.Color.Transparent
        Me.ugCustomerPayments.DisplayLayout.Override.CardAreaAppearance = Appearance35
        Appearance36.BorderColor = System.Drawing.Color.Silver
        Appearance36.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ugCustomerPayments.DisplayLayout.Override.CellAppearance = Appearance36
        Me.ugCustomerPayments.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ugCustomerPayments.DisplayLayout.Override.CellPadding = 0
        Me.ugCustomerPayments.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance37.BackColor = System.Drawing.SystemColors.Control
        Appearance37.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance37.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance37.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance37.BorderColor = System.Drawing.SystemColors.Window
        Me.ugCustomerPayments.DisplayLayout.Override.GroupByRowAppearance = Appearance37
        Appearance38.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance38.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance38.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance38.FontData.BoldAsString = "True"
        Appearance38.FontData.Name = "Arial"
        Appearance38.FontData.SizeInPoints = 10.0!
        Appearance38.ForeColor = System.Drawing.Color.White
        Appearance38.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ugCustomerPayments.DisplayLayout.Override.HeaderAppearance = Appearance38
        Me.ugCustomerPayments.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ugCustomerPayments.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance39.BackColor = System.Drawing.SystemColors.Window
        Appearance39.BorderColor = System.Drawing.Color.Silver
        Me.ugCustomerPayments.DisplayLayout.Override.RowAppearance = Appearance39
        Appearance40.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance40.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance40.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugCustomerPayments.DisplayLayout.Override.RowSelectorAppearance = Appearance40
        Me.ugCustomerPayments.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance41.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance41.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance41.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugCustomerPayments.DisplayLayout.Override.SelectedRowAppearance = Appearance41
        Me.ugCustomerPayments.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugCustomerPayments.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance42.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ugCustomerPayments.DisplayLayout.Override.TemplateAddRowAppearance = Appearance42
        Me.ugCustomerPayments.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ugCustomerPayments.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugCustomerPayments.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ugCustomerPayments.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ugCustomerPayments.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.Horizontal
        Me.ugCustomerPayments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ugCustomerPayments.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ugCustomerPayments.Location = New System.Drawing.Point(10, 21)
        Me.ugCustomerPayments.Name = "ugCustomerPayments"
        Me.ugCustomerPayments.Size = New System.Drawing.Size(747, 494)
        Me.ugCustomerPayments.TabIndex = 2
        '
        'UltraTabPageControl7
        '
        Me.UltraTabPageControl7.Controls.Add(Me.GroupBox6)
        Me.UltraTabPageControl7.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl7.Name = "UltraTabPageControl7"
        Me.UltraTabPageControl7.Padding = New System.Windows.Forms.Padding(5)
        Me.UltraTabPageControl7.Size = New System.Drawing.Size(777, 530)
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox6.Controls.Add(Me.ugCustomerQuotes)
        Me.GroupBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.Black
        Me.GroupBox6.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(10, 5, 10, 5)
        Me.GroupBox6.Size = New System.Drawing.Size(767, 520)
        Me.GroupBox6.TabIndex = 4
        Me.GroupBox6.TabStop = False
        '
        'ugCustomerQuotes
        '
        Me.ugCustomerQuotes.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance43.BackColor = System.Drawing.Color.White
        Me.ugCustomerQuotes.DisplayLayout.Appearance = Appearance43
        Me.ugCustomerQuotes.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugCustomerQuotes.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance44.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance44.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance44.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance44.BorderColor = System.Drawing.SystemColors.Window
        Me.ugCustomerQuotes.DisplayLayout.GroupByBox.Appearance = Appearance44
        Appearance45.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugCustomerQuotes.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance45
        Me.ugCustomerQuotes.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance46.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance46.BackColor2 = System.Drawing.SystemColors.Control
        Appearance46.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance46.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugCustomerQuotes.DisplayLayout.GroupByBox.PromptAppearance = Appearance46
        Me.ugCustomerQuotes.DisplayLayout.MaxColScrollRegions = 1
        Me.ugCustomerQuotes.DisplayLayout.MaxRowScrollRegions = 1
        Appearance47.BackColor = System.Drawing.SystemColors.Window
        Appearance47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ugCustomerQuotes.DisplayLayout.Override.ActiveCellAppearance = Appearance47
        Appearance48.BackColor = System.Drawing.SystemColors.Highlight
        Appearance48.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ugCustomerQuotes.DisplayLayout.Override.ActiveRowAppearance = Appearance48
        Me.ugCustomerQuotes.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ugCustomerQuotes.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugCustomerQuotes.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugCustomerQuotes.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ugCustomerQuotes.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance49.BackColor = System.Drawing.Color.Transparent
        Me.ugCustomerQuotes.DisplayLayout.Override.CardAreaAppearance = Appearance49
        Appearance50.BorderColor = System.Drawing.Color.Silver
        Appearance50.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ugCustomerQuotes.DisplayLayout.Override.CellAppearance = Appearance50
        Me.ugCustomerQuotes.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ugCustomerQuotes.DisplayLayout.Override.CellPadding = 0
        Me.ugCustomerQuotes.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance51.BackColor = System.Drawing.SystemColors.Control
        Appearance51.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance51.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance51.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance51.BorderColor = System.Drawing.SystemColors.Window
        Me.ugCustomerQuotes.DisplayLayout.Override.GroupByRowAppearance = Appearance51
        Appearance52.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance52.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance52.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance52.FontData.BoldAsString = "True"
        Appearance52.FontData.Name = "Arial"
        Appearance52.FontData.SizeInPoints = 10.0!
        Appearance52.ForeColor = System.Drawing.Color.White
        Appearance52.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ugCustomerQuotes.DisplayLayout.Override.HeaderAppearance = Appearance52
        Me.ugCustomerQuotes.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ugCustomerQuotes.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance53.BackColor = System.Drawing.SystemColors.Window
        Appearance53.BorderColor = System.Drawing.Color.Silver
        Me.ugCustomerQuotes.DisplayLayout.Override.RowAppearance = Appearance53
        Appearance54.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance54.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance54.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugCustomerQuotes.DisplayLayout.Override.RowSelectorAppearance = Appearance54
        Me.ugCustomerQuotes.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance55.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance55.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance55.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugCustomerQuotes.DisplayLayout.Override.SelectedRowAppearance = Appearance55
        Me.ugCustomerQuotes.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugCustomerQuotes.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance56.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ugCustomerQuotes.DisplayLayout.Override.TemplateAddRowAppearance = Appearance56
        Me.ugCustomerQuotes.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ugCustomerQuotes.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugCustomerQuotes.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ugCustomerQuotes.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ugCustomerQuotes.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.Horizontal
        Me.ugCustomerQuotes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ugCustomerQuotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ugCustomerQuotes.Location = New System.Drawing.Point(10, 21)
        Me.ugCustomerQuotes.Name = "ugCustomerQuotes"
        Me.ugCustomerQuotes.Size = New System.Drawing.Size(747, 494)
        Me.ugCustomerQuotes.TabIndex = 2
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Padding = New System.Windows.Forms.Padding(5)
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(777, 530)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(767, 520)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(ComponentResourceManager2.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "binoculars.png")
        Me.ImageList1.Images.SetKeyName(1, "home.png")
        Me.ImageList1.Images.SetKeyName(2, "phone.png")
        Me.ImageList1.Images.SetKeyName(3, "message.png")
        Me.ImageList1.Images.SetKeyName(4, "shopping_cart.png")
        Me.ImageList1.Images.SetKeyName(5, "credit_card.png")
        Me.ImageList1.Images.SetKeyName(6, "fax.png")
        '
        'Gold_EditBox2
        '
        Me.Gold_EditBox2.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Gold_EditBox2.BorderColor = System.Drawing.Color.Goldenrod
        Me.Gold_EditBox2.FadeColor = System.Drawing.Color.White
        Me.Gold_EditBox2.ForeColor = System.Drawing.Color.Black
        Me.Gold_EditBox2.Name = "Gold_EditBox2"
        '
        'Gold_Container2
        '
        Me.Gold_Container2.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Gold_Container2.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Gold_Container2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Gold_Container2.FillStyle = PureComponents.EntrySet.FillStyle.Vertical
        Me.Gold_Container2.ForeColor = System.Drawing.Color.Black
        Me.Gold_Container2.Name = "Gold_Container2"
        '
        'Forest_Label2
        '
        Me.Forest_Label2.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Forest_Label2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Forest_Label2.FadeColor = System.Drawing.Color.DarkGreen
        Me.Forest_Label2.ForeColor = System.Drawing.Color.White
        Me.Forest_Label2.Name = "Forest_Label2"
        '
        'Forest_EditBox2
        '
        Me.Forest_EditBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Forest_EditBox2.BorderColor = System.Drawing.Color.ForestGreen
        Me.Forest_EditBox2.FadeColor = System.Drawing.Color.White
        Me.Forest_EditBox2.ForeColor = System.Drawing.Color.Black
        Me.Forest_EditBox2.Name = "Forest_EditBox2"
        '
        'Gold_Label2
        '
        Me.Gold_Label2.BackColor = System.Drawing.Color.Goldenrod
        Me.Gold_Label2.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Gold_Label2.FadeColor = System.Drawing.Color.SaddleBrown
        Me.Gold_Label2.ForeColor = System.Drawing.Color.White
        Me.Gold_Label2.Name = "Gold_Label2"
        '
        'Ocean_Container2
        '
        Me.Ocean_Container2.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Ocean_Container2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Ocean_Container2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.Ocean_Container2.FillStyle = PureComponents.EntrySet.FillStyle.Vertical
        Me.Ocean_Container2.ForeColor = System.Drawing.Color.Black
        Me.Ocean_Container2.Name = "Ocean_Container2"
        '
        'Rose_EditBox2
        '
        Me.Rose_EditBox2.BackColor = System.Drawing.Color.MistyRose
        Me.Rose_EditBox2.BorderColor = System.Drawing.Color.Red
        Me.Rose_EditBox2.FadeColor = System.Drawing.Color.White
        Me.Rose_EditBox2.ForeColor = System.Drawing.Color.Black
        Me.Rose_EditBox2.Name = "Rose_EditBox2"
        '
        'Rose_Container2
        '
        Me.Rose_Container2.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.Rose_Container2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Rose_Container2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Rose_Container2.FillStyle = PureComponents.EntrySet.FillStyle.Vertical
        Me.Rose_Container2.ForeColor = System.Drawing.Color.Black
        Me.Rose_Container2.Name = "Rose_Container2"
        '
        'Ocean_Label2
        '
        Me.Ocean_Label2.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Ocean_Label2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Ocean_Label2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.Ocean_Label2.ForeColor = System.Drawing.Color.White
        Me.Ocean_Label2.Name = "Ocean_Label2"
        '
        'Ocean_EditBox2
        '
        Me.Ocean_EditBox2.BackColor = System.Drawing.Color.LightCyan
        Me.Ocean_EditBox2.BorderColor = System.Drawing.Color.CadetBlue
        Me.Ocean_EditBox2.FadeColor = System.Drawing.Color.White
        Me.Ocean_EditBox2.ForeColor = System.Drawing.Color.Black
        Me.Ocean_EditBox2.Name = "Ocean_EditBox2"
        '
        'Forest_Container2
        '
        Me.Forest_Container2.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.Forest_Container2.BorderColor = System.Drawing.Color.DarkGreen
        Me.Forest_Container2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(126, Byte), Integer))
        Me.Forest_Container2.FillStyle = PureComponents.EntrySet.FillStyle.Vertical
        Me.Forest_Container2.ForeColor = System.Drawing.Color.Black
        Me.Forest_Container2.Name = "Forest_Container2"
        '
        'Wood_Label1
        '
        Me.Wood_Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(157, Byte), Integer))
        Me.Wood_Label1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_Label1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.Wood_Label1.ForeColor = System.Drawing.Color.White
        Me.Wood_Label1.Name = "Wood_Label1"
        '
        'Wood_EditBox1
        '
        Me.Wood_EditBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Wood_EditBox1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_EditBox1.FadeColor = System.Drawing.Color.White
        Me.Wood_EditBox1.ForeColor = System.Drawing.Color.Black
        Me.Wood_EditBox1.Name = "Wood_EditBox1"
        '
        'Sky_Container1
        '
        Me.Sky_Container1.BackColor = System.Drawing.Color.LightBlue
        Me.Sky_Container1.BorderColor = System.Drawing.Color.Blue
        Me.Sky_Container1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Sky_Container1.FillStyle = PureComponents.EntrySet.FillStyle.Vertical
        Me.Sky_Container1.ForeColor = System.Drawing.Color.Black
        Me.Sky_Container1.Name = "Sky_Container1"
        '
        'Silver_Label1
        '
        Me.Silver_Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.Silver_Label1.BorderColor = System.Drawing.Color.DarkGray
        Me.Silver_Label1.FadeColor = System.Drawing.Color.DimGray
        Me.Silver_Label1.ForeColor = System.Drawing.Color.White
        Me.Silver_Label1.Name = "Silver_Label1"
        '
        'Silver_EditBox1
        '
        Me.Silver_EditBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Silver_EditBox1.BorderColor = System.Drawing.Color.DarkGray
        Me.Silver_EditBox1.FadeColor = System.Drawing.Color.White
        Me.Silver_EditBox1.ForeColor = System.Drawing.Color.Black
        Me.Silver_EditBox1.Name = "Silver_EditBox1"
        '
        'Silver_Container1
        '
        Me.Silver_Container1.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Silver_Container1.BorderColor = System.Drawing.Color.Gray
        Me.Silver_Container1.FadeColor = System.Drawing.Color.LightGray
        Me.Silver_Container1.FillStyle = PureComponents.EntrySet.FillStyle.Vertical
        Me.Silver_Container1.ForeColor = System.Drawing.Color.Black
        Me.Silver_Container1.Name = "Silver_Container1"
        '
        'Sky_EditBox1
        '
        Me.Sky_EditBox1.BackColor = System.Drawing.Color.LightBlue
        Me.Sky_EditBox1.BorderColor = System.Drawing.Color.Blue
        Me.Sky_EditBox1.FadeColor = System.Drawing.Color.White
        Me.Sky_EditBox1.ForeColor = System.Drawing.Color.Black
        Me.Sky_EditBox1.Name = "Sky_EditBox1"
        '
        'Sky_Label1
        '
        Me.Sky_Label1.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Sky_Label1.BorderColor = System.Drawing.Color.RoyalBlue
        Me.Sky_Label1.FadeColor = System.Drawing.Color.MediumBlue
        Me.Sky_Label1.ForeColor = System.Drawing.Color.White
        Me.Sky_Label1.Name = "Sky_Label1"
        '
        'Wood_Container1
        '
        Me.Wood_Container1.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Wood_Container1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_Container1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.Wood_Container1.FillStyle = PureComponents.EntrySet.FillStyle.Vertical
        Me.Wood_Container1.ForeColor = System.Drawing.Color.Black
        Me.Wood_Container1.Name = "Wood_Container1"
        '
        'Sunset_Label1
        '
        Me.Sunset_Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Sunset_Label1.BorderColor = System.Drawing.Color.DarkRed
        Me.Sunset_Label1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Sunset_Label1.ForeColor = System.Drawing.Color.White
        Me.Sunset_Label1.Name = "Sunset_Label1"
        '
        'Sunset_EditBox1
        '
        Me.Sunset_EditBox1.BackColor = System.Drawing.Color.NavajoWhite
        Me.Sunset_EditBox1.BorderColor = System.Drawing.Color.Chocolate
        Me.Sunset_EditBox1.FadeColor = System.Drawing.Color.White
        Me.Sunset_EditBox1.ForeColor = System.Drawing.Color.Black
        Me.Sunset_EditBox1.Name = "Sunset_EditBox1"
        '
        'Sunset_Container1
        '
        Me.Sunset_Container1.BackColor = System.Drawing.Color.NavajoWhite
        Me.Sunset_Container1.BorderColor = System.Drawing.Color.Firebrick
        Me.Sunset_Container1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Sunset_Container1.FillStyle = PureComponents.EntrySet.FillStyle.Vertical
        Me.Sunset_Container1.ForeColor = System.Drawing.Color.Black
        Me.Sunset_Container1.Name = "Sunset_Container1"
        '
        'Rose_Label2
        '
        Me.Rose_Label2.BackColor = System.Drawing.Color.Red
        Me.Rose_Label2.BorderColor = System.Drawing.Color.Maroon
        Me.Rose_Label2.FadeColor = System.Drawing.Color.DarkRed
        Me.Rose_Label2.ForeColor = System.Drawing.Color.White
        Me.Rose_Label2.Name = "Rose_Label2"
        '
        'editBoxBookValue
        '
        Me.editBoxBookValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.editBoxBookValue.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.editBoxBookValue.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.editBoxBookValue.Description = Nothing
        Me.editBoxBookValue.HintText = ""
        Me.editBoxBookValue.LeftMark.Style = MarkStyle1
        Me.editBoxBookValue.Location = New System.Drawing.Point(384, 36)
        Me.editBoxBookValue.Name = "editBoxBookValue"
        Me.editBoxBookValue.ReadOnly = True
        Me.editBoxBookValue.RightMark.Style = MarkStyle2
        Me.editBoxBookValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        ScreenTip1.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip1.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip1.FadeColor = System.Drawing.Color.White
        ScreenTip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip1.ForeColor = System.Drawing.Color.Black
        Me.editBoxBookValue.ScreenTip = ScreenTip1
        Me.editBoxBookValue.Size = New System.Drawing.Size(96, 20)
        StickyLabel1.LabelControl = Me.labelBookValue
        Me.editBoxBookValue.StickyLabel = StickyLabel1
        EditBoxStyle1.FadeColor = System.Drawing.Color.AliceBlue
        EditBoxStyle1.FillStyle = PureComponents.EntrySet.FillStyle.None
        EditBoxStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle1.FadeColor = System.Drawing.Color.White
        EditBoxStyle1.ProgressStyle = ControlProgressStyle1
        Me.editBoxBookValue.Style = EditBoxStyle1
        Me.editBoxBookValue.TabIndex = 3
        '
        'Silver_Container2
        '
        Me.Silver_Container2.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Silver_Container2.BorderColor = System.Drawing.Color.Gray
        Me.Silver_Container2.FadeColor = System.Drawing.Color.LightGray
        Me.Silver_Container2.FillStyle = PureComponents.EntrySet.FillStyle.Vertical
        Me.Silver_Container2.ForeColor = System.Drawing.Color.Black
        Me.Silver_Container2.Name = "Silver_Container2"
        '
        'editBoxCost2
        '
        Me.editBoxCost2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.editBoxCost2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.editBoxCost2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.editBoxCost2.Description = Nothing
        Me.editBoxCost2.HintText = ""
        Me.editBoxCost2.LeftMark.Style = MarkStyle3
        Me.editBoxCost2.Location = New System.Drawing.Point(384, 12)
        Me.editBoxCost2.Name = "editBoxCost2"
        Me.editBoxCost2.RightMark.Style = MarkStyle4
        Me.editBoxCost2.RightToLeft = System.Windows.Forms.RightToLeft.No
        ScreenTip2.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip2.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip2.FadeColor = System.Drawing.Color.White
        ScreenTip2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip2.ForeColor = System.Drawing.Color.Black
        Me.editBoxCost2.ScreenTip = ScreenTip2
        Me.editBoxCost2.Size = New System.Drawing.Size(96, 20)
        StickyLabel2.LabelControl = Me.labelCost2
        Me.editBoxCost2.StickyLabel = StickyLabel2
        EditBoxStyle2.BackColor = System.Drawing.Color.White
        EditBoxStyle2.BorderColor = System.Drawing.Color.SteelBlue
        EditBoxStyle2.FadeColor = System.Drawing.Color.AliceBlue
        EditBoxStyle2.FillStyle = PureComponents.EntrySet.FillStyle.Horizontal
        EditBoxStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle2.FadeColor = System.Drawing.Color.White
        EditBoxStyle2.ProgressStyle = ControlProgressStyle2
        Me.editBoxCost2.Style = EditBoxStyle2
        Me.editBoxCost2.TabIndex = 2
        '
        'editBoxRemainingLife
        '
        Me.editBoxRemainingLife.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.editBoxRemainingLife.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.editBoxRemainingLife.Description = Nothing
        Me.editBoxRemainingLife.HintText = ""
        Me.editBoxRemainingLife.LeftMark.Style = MarkStyle5
        Me.editBoxRemainingLife.Location = New System.Drawing.Point(140, 36)
        Me.editBoxRemainingLife.Name = "editBoxRemainingLife"
        Me.editBoxRemainingLife.ReadOnly = True
        Me.editBoxRemainingLife.RightMark.Style = MarkStyle6
        Me.editBoxRemainingLife.RightToLeft = System.Windows.Forms.RightToLeft.No
        ScreenTip3.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip3.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip3.FadeColor = System.Drawing.Color.White
        ScreenTip3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip3.ForeColor = System.Drawing.Color.Black
        Me.editBoxRemainingLife.ScreenTip = ScreenTip3
        Me.editBoxRemainingLife.Size = New System.Drawing.Size(60, 20)
        StickyLabel3.LabelControl = Me.labelRemainingLife
        Me.editBoxRemainingLife.StickyLabel = StickyLabel3
        EditBoxStyle3.FadeColor = System.Drawing.Color.AliceBlue
        EditBoxStyle3.FillStyle = PureComponents.EntrySet.FillStyle.None
        EditBoxStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle3.FadeColor = System.Drawing.Color.White
        EditBoxStyle3.ProgressStyle = ControlProgressStyle3
        Me.editBoxRemainingLife.Style = EditBoxStyle3
        Me.editBoxRemainingLife.TabIndex = 1
        '
        'editBoxDepreciationLife
        '
        Me.editBoxDepreciationLife.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.editBoxDepreciationLife.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.editBoxDepreciationLife.Description = Nothing
        Me.editBoxDepreciationLife.HintText = ""
        Me.editBoxDepreciationLife.LeftMark.Style = MarkStyle7
        Me.editBoxDepreciationLife.Location = New System.Drawing.Point(140, 12)
        Me.editBoxDepreciationLife.Name = "editBoxDepreciationLife"
        Me.editBoxDepreciationLife.RightMark.Style = MarkStyle8
        Me.editBoxDepreciationLife.RightToLeft = System.Windows.Forms.RightToLeft.No
        ScreenTip4.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip4.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip4.FadeColor = System.Drawing.Color.White
        ScreenTip4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip4.ForeColor = System.Drawing.Color.Black
        Me.editBoxDepreciationLife.ScreenTip = ScreenTip4
        Me.editBoxDepreciationLife.Size = New System.Drawing.Size(60, 20)
        StickyLabel4.LabelControl = Me.labelDepreciationLife
        Me.editBoxDepreciationLife.StickyLabel = StickyLabel4
        EditBoxStyle4.BackColor = System.Drawing.Color.White
        EditBoxStyle4.BorderColor = System.Drawing.Color.SteelBlue
        EditBoxStyle4.FadeColor = System.Drawing.Color.AliceBlue
        EditBoxStyle4.FillStyle = PureComponents.EntrySet.FillStyle.Horizontal
        EditBoxStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle4.FadeColor = System.Drawing.Color.White
        EditBoxStyle4.ProgressStyle = ControlProgressStyle4
        Me.editBoxDepreciationLife.Style = EditBoxStyle4
        Me.editBoxDepreciationLife.TabIndex = 0
        '
        'editBoxDateDue
        '
        Me.editBoxDateDue.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.editBoxDateDue.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.editBoxDateDue.Description = Nothing
        Me.editBoxDateDue.HintText = ""
        Me.editBoxDateDue.LeftMark.Style = MarkStyle9
        Me.editBoxDateDue.Location = New System.Drawing.Point(384, 84)
        Me.editBoxDateDue.Name = "editBoxDateDue"
        Me.editBoxDateDue.ReadOnly = True
        Me.editBoxDateDue.RightMark.Style = MarkStyle10
        ScreenTip5.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip5.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip5.FadeColor = System.Drawing.Color.White
        ScreenTip5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip5.ForeColor = System.Drawing.Color.Black
        Me.editBoxDateDue.ScreenTip = ScreenTip5
        Me.editBoxDateDue.Size = New System.Drawing.Size(96, 20)
        StickyLabel5.LabelControl = Me.labelDateDue
        Me.editBoxDateDue.StickyLabel = StickyLabel5
        EditBoxStyle5.FillStyle = PureComponents.EntrySet.FillStyle.None
        EditBoxStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle5.FadeColor = System.Drawing.Color.White
        EditBoxStyle5.ProgressStyle = ControlProgressStyle5
        Me.editBoxDateDue.Style = EditBoxStyle5
        Me.editBoxDateDue.TabIndex = 5
        '
        'datePickerCheckInDate
        '
        Me.datePickerCheckInDate.Description = Nothing
        Mark1.Style = MarkStyle11
        Me.datePickerCheckInDate.LeftMark = Mark1
        Me.datePickerCheckInDate.Location = New System.Drawing.Point(384, 60)
        Me.datePickerCheckInDate.Name = "datePickerCheckInDate"
        Mark2.Style = MarkStyle12
        Me.datePickerCheckInDate.RightMark = Mark2
        ScreenTip6.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip6.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip6.FadeColor = System.Drawing.Color.White
        ScreenTip6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip6.ForeColor = System.Drawing.Color.Black
        Me.datePickerCheckInDate.ScreenTip = ScreenTip6
        Me.datePickerCheckInDate.Size = New System.Drawing.Size(96, 20)
        StickyLabel6.LabelControl = Me.labelCheckInDate
        Me.datePickerCheckInDate.StickyLabel = StickyLabel6
        DatePickerStyle1.BackColor = System.Drawing.Color.White
        DatePickerStyle1.BorderColor = System.Drawing.Color.SteelBlue
        DatePickerCalendarStyle1.BackColor = System.Drawing.SystemColors.Window
        DatePickerCalendarStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DatePickerStyle1.CalendarStyle = DatePickerCalendarStyle1
        DatePickerStyle1.FadeColor = System.Drawing.Color.AliceBlue
        DatePickerStyle1.FillStyle = PureComponents.EntrySet.FillStyle.Horizontal
        ControlProgressStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle6.FadeColor = System.Drawing.Color.White
        DatePickerStyle1.ProgressStyle = ControlProgressStyle6
        Me.datePickerCheckInDate.Style = DatePickerStyle1
        Me.datePickerCheckInDate.TabIndex = 4
        Me.datePickerCheckInDate.Value = New Date(CType(0, Long))
        '
        'editBoxDaysUntilDue
        '
        Me.editBoxDaysUntilDue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.editBoxDaysUntilDue.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.editBoxDaysUntilDue.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.editBoxDaysUntilDue.Description = Nothing
        Me.editBoxDaysUntilDue.HintText = ""
        Me.editBoxDaysUntilDue.LeftMark.Style = MarkStyle13
        Me.editBoxDaysUntilDue.Location = New System.Drawing.Point(384, 36)
        Me.editBoxDaysUntilDue.Name = "editBoxDaysUntilDue"
        Me.editBoxDaysUntilDue.RightMark.Style = MarkStyle14
        Me.editBoxDaysUntilDue.RightToLeft = System.Windows.Forms.RightToLeft.No
        ScreenTip7.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip7.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip7.FadeColor = System.Drawing.Color.White
        ScreenTip7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip7.ForeColor = System.Drawing.Color.Black
        Me.editBoxDaysUntilDue.ScreenTip = ScreenTip7
        Me.editBoxDaysUntilDue.Size = New System.Drawing.Size(96, 20)
        StickyLabel7.LabelControl = Me.labelDaysUntilDue
        Me.editBoxDaysUntilDue.StickyLabel = StickyLabel7
        EditBoxStyle6.BackColor = System.Drawing.Color.White
        EditBoxStyle6.BorderColor = System.Drawing.Color.SteelBlue
        EditBoxStyle6.FadeColor = System.Drawing.Color.AliceBlue
        EditBoxStyle6.FillStyle = PureComponents.EntrySet.FillStyle.Horizontal
        EditBoxStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle7.FadeColor = System.Drawing.Color.White
        EditBoxStyle6.ProgressStyle = ControlProgressStyle7
        Me.editBoxDaysUntilDue.Style = EditBoxStyle6
        Me.editBoxDaysUntilDue.TabIndex = 3
        '
        'datePickerCheckOutDate
        '
        Me.datePickerCheckOutDate.Description = Nothing
        Mark3.Style = MarkStyle15
        Me.datePickerCheckOutDate.LeftMark = Mark3
        Me.datePickerCheckOutDate.Location = New System.Drawing.Point(384, 12)
        Me.datePickerCheckOutDate.Name = "datePickerCheckOutDate"
        Mark4.Style = MarkStyle16
        Me.datePickerCheckOutDate.RightMark = Mark4
        ScreenTip8.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip8.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip8.FadeColor = System.Drawing.Color.White
        ScreenTip8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip8.ForeColor = System.Drawing.Color.Black
        Me.datePickerCheckOutDate.ScreenTip = ScreenTip8
        Me.datePickerCheckOutDate.Size = New System.Drawing.Size(96, 20)
        StickyLabel8.LabelControl = Me.labelCheckOutDate
        Me.datePickerCheckOutDate.StickyLabel = StickyLabel8
        DatePickerStyle2.BackColor = System.Drawing.Color.White
        DatePickerStyle2.BorderColor = System.Drawing.Color.SteelBlue
        DatePickerCalendarStyle2.BackColor = System.Drawing.SystemColors.Window
        DatePickerCalendarStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DatePickerStyle2.CalendarStyle = DatePickerCalendarStyle2
        DatePickerStyle2.FadeColor = System.Drawing.Color.AliceBlue
        DatePickerStyle2.FillStyle = PureComponents.EntrySet.FillStyle.Horizontal
        ControlProgressStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle8.FadeColor = System.Drawing.Color.White
        DatePickerStyle2.ProgressStyle = ControlProgressStyle8
        Me.datePickerCheckOutDate.Style = DatePickerStyle2
        Me.datePickerCheckOutDate.TabIndex = 2
        Me.datePickerCheckOutDate.Value = New Date(CType(0, Long))
        '
        'editBoxLocation
        '
        Me.editBoxLocation.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.editBoxLocation.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.editBoxLocation.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.editBoxLocation.Description = Nothing
        Me.editBoxLocation.HintText = ""
        Me.editBoxLocation.LeftMark.Style = MarkStyle17
        Me.editBoxLocation.Location = New System.Drawing.Point(76, 36)
        Me.editBoxLocation.Name = "editBoxLocation"
        Me.editBoxLocation.RightMark.Style = MarkStyle18
        Me.editBoxLocation.RightToLeft = System.Windows.Forms.RightToLeft.No
        ScreenTip9.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip9.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip9.FadeColor = System.Drawing.Color.White
        ScreenTip9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip9.ForeColor = System.Drawing.Color.Black
        Me.editBoxLocation.ScreenTip = ScreenTip9
        Me.editBoxLocation.Size = New System.Drawing.Size(184, 20)
        StickyLabel9.LabelControl = Me.labelLocation
        Me.editBoxLocation.StickyLabel = StickyLabel9
        EditBoxStyle7.BackColor = System.Drawing.Color.White
        EditBoxStyle7.BorderColor = System.Drawing.Color.SteelBlue
        EditBoxStyle7.FadeColor = System.Drawing.Color.AliceBlue
        EditBoxStyle7.FillStyle = PureComponents.EntrySet.FillStyle.Horizontal
        EditBoxStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle9.FadeColor = System.Drawing.Color.White
        EditBoxStyle7.ProgressStyle = ControlProgressStyle9
        Me.editBoxLocation.Style = EditBoxStyle7
        Me.editBoxLocation.TabIndex = 1
        '
        'editBox15
        '
        Me.editBox15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.editBox15.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.editBox15.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.editBox15.Description = Nothing
        Me.editBox15.HintText = ""
        Me.editBox15.LeftMark.Style = MarkStyle19
        Me.editBox15.Location = New System.Drawing.Point(76, 12)
        Me.editBox15.Name = "editBox15"
        Me.editBox15.RightMark.Style = MarkStyle20
        Me.editBox15.RightToLeft = System.Windows.Forms.RightToLeft.No
        ScreenTip10.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip10.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip10.FadeColor = System.Drawing.Color.White
        ScreenTip10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip10.ForeColor = System.Drawing.Color.Black
        Me.editBox15.ScreenTip = ScreenTip10
        Me.editBox15.Size = New System.Drawing.Size(184, 20)
        StickyLabel10.LabelControl = Me.labelAssignedTo
        Me.editBox15.StickyLabel = StickyLabel10
        EditBoxStyle8.BackColor = System.Drawing.Color.White
        EditBoxStyle8.BorderColor = System.Drawing.Color.SteelBlue
        EditBoxStyle8.FadeColor = System.Drawing.Color.AliceBlue
        EditBoxStyle8.FillStyle = PureComponents.EntrySet.FillStyle.Horizontal
        EditBoxStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle10.FadeColor = System.Drawing.Color.White
        EditBoxStyle8.ProgressStyle = ControlProgressStyle10
        Me.editBox15.Style = EditBoxStyle8
        Me.editBox15.TabIndex = 0
        '
        'editBoxDepreciation
        '
        Me.editBoxDepreciation.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.editBoxDepreciation.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.editBoxDepreciation.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.editBoxDepreciation.Description = Nothing
        Me.editBoxDepreciation.HintText = ""
        Me.editBoxDepreciation.LeftMark.Style = MarkStyle21
        Me.editBoxDepreciation.Location = New System.Drawing.Point(384, 60)
        Me.editBoxDepreciation.Name = "editBoxDepreciation"
        Me.editBoxDepreciation.ReadOnly = True
        Me.editBoxDepreciation.RightMark.Style = MarkStyle22
        Me.editBoxDepreciation.RightToLeft = System.Windows.Forms.RightToLeft.No
        ScreenTip11.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip11.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip11.FadeColor = System.Drawing.Color.White
        ScreenTip11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip11.ForeColor = System.Drawing.Color.Black
        Me.editBoxDepreciation.ScreenTip = ScreenTip11
        Me.editBoxDepreciation.Size = New System.Drawing.Size(96, 20)
        Me.editBoxDepreciation.StickyLabel = StickyLabel11
        EditBoxStyle9.FadeColor = System.Drawing.Color.AliceBlue
        EditBoxStyle9.FillStyle = PureComponents.EntrySet.FillStyle.Horizontal
        EditBoxStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle11.FadeColor = System.Drawing.Color.White
        EditBoxStyle9.ProgressStyle = ControlProgressStyle11
        Me.editBoxDepreciation.Style = EditBoxStyle9
        Me.editBoxDepreciation.TabIndex = 4
        '
        'labelDepreciation
        '
        Me.labelDepreciation.BackColor = System.Drawing.Color.Transparent
        Me.labelDepreciation.ForeColor = System.Drawing.Color.Black
        Me.labelDepreciation.Location = New System.Drawing.Point(313, 60)
        Me.labelDepreciation.Name = "labelDepreciation"
        Me.labelDepreciation.Size = New System.Drawing.Size(167, 20)
        LabelStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle11.ForeColor = System.Drawing.Color.DimGray
        Me.labelDepreciation.Style = LabelStyle11
        Me.labelDepreciation.TabIndex = 40
        Me.labelDepreciation.TabStop = False
        Me.labelDepreciation.Text = "Depreciation:"
        Me.labelDepreciation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Wood_Label2
        '
        Me.Wood_Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(157, Byte), Integer))
        Me.Wood_Label2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_Label2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.Wood_Label2.ForeColor = System.Drawing.Color.White
        Me.Wood_Label2.Name = "Wood_Label2"
        '
        'Sky_EditBox2
        '
        Me.Sky_EditBox2.BackColor = System.Drawing.Color.LightBlue
        Me.Sky_EditBox2.BorderColor = System.Drawing.Color.Blue
        Me.Sky_EditBox2.FadeColor = System.Drawing.Color.White
        Me.Sky_EditBox2.ForeColor = System.Drawing.Color.Black
        Me.Sky_EditBox2.Name = "Sky_EditBox2"
        '
        'Sky_Container2
        '
        Me.Sky_Container2.BackColor = System.Drawing.Color.LightBlue
        Me.Sky_Container2.BorderColor = System.Drawing.Color.Blue
        Me.Sky_Container2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Sky_Container2.FillStyle = PureComponents.EntrySet.FillStyle.Vertical
        Me.Sky_Container2.ForeColor = System.Drawing.Color.Black
        Me.Sky_Container2.Name = "Sky_Container2"
        '
        'Silver_Label2
        '
        Me.Silver_Label2.BackColor = System.Drawing.Color.Gainsboro
        Me.Silver_Label2.BorderColor = System.Drawing.Color.DarkGray
        Me.Silver_Label2.FadeColor = System.Drawing.Color.DimGray
        Me.Silver_Label2.ForeColor = System.Drawing.Color.White
        Me.Silver_Label2.Name = "Silver_Label2"
        '
        'Silver_EditBox2
        '
        Me.Silver_EditBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Silver_EditBox2.BorderColor = System.Drawing.Color.DarkGray
        Me.Silver_EditBox2.FadeColor = System.Drawing.Color.White
        Me.Silver_EditBox2.ForeColor = System.Drawing.Color.Black
        Me.Silver_EditBox2.Name = "Silver_EditBox2"
        '
        'Sky_Label2
        '
        Me.Sky_Label2.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Sky_Label2.BorderColor = System.Drawing.Color.RoyalBlue
        Me.Sky_Label2.FadeColor = System.Drawing.Color.MediumBlue
        Me.Sky_Label2.ForeColor = System.Drawing.Color.White
        Me.Sky_Label2.Name = "Sky_Label2"
        '
        'Sunset_Container2
        '
        Me.Sunset_Container2.BackColor = System.Drawing.Color.NavajoWhite
        Me.Sunset_Container2.BorderColor = System.Drawing.Color.Firebrick
        Me.Sunset_Container2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Sunset_Container2.FillStyle = PureComponents.EntrySet.FillStyle.Vertical
        Me.Sunset_Container2.ForeColor = System.Drawing.Color.Black
        Me.Sunset_Container2.Name = "Sunset_Container2"
        '
        'Wood_EditBox2
        '
        Me.Wood_EditBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Wood_EditBox2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_EditBox2.FadeColor = System.Drawing.Color.White
        Me.Wood_EditBox2.ForeColor = System.Drawing.Color.Black
        Me.Wood_EditBox2.Name = "Wood_EditBox2"
        '
        'Wood_Container2
        '
        Me.Wood_Container2.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Wood_Container2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_Container2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.Wood_Container2.FillStyle = PureComponents.EntrySet.FillStyle.Vertical
        Me.Wood_Container2.ForeColor = System.Drawing.Color.Black
        Me.Wood_Container2.Name = "Wood_Container2"
        '
        'Sunset_Label2
        '
        Me.Sunset_Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Sunset_Label2.BorderColor = System.Drawing.Color.DarkRed
        Me.Sunset_Label2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Sunset_Label2.ForeColor = System.Drawing.Color.White
        Me.Sunset_Label2.Name = "Sunset_Label2"
        '
        'Sunset_EditBox2
        '
        Me.Sunset_EditBox2.BackColor = System.Drawing.Color.NavajoWhite
        Me.Sunset_EditBox2.BorderColor = System.Drawing.Color.Chocolate
        Me.Sunset_EditBox2.FadeColor = System.Drawing.Color.White
        Me.Sunset_EditBox2.ForeColor = System.Drawing.Color.Black
        Me.Sunset_EditBox2.Name = "Sunset_EditBox2"
        '
        'Rose_Label1
        '
        Me.Rose_Label1.BackColor = System.Drawing.Color.Red
        Me.Rose_Label1.BorderColor = System.Drawing.Color.Maroon
        Me.Rose_Label1.FadeColor = System.Drawing.Color.DarkRed
        Me.Rose_Label1.ForeColor = System.Drawing.Color.White
        Me.Rose_Label1.Name = "Rose_Label1"
        '
        'Rose_EditBox1
        '
        Me.Rose_EditBox1.BackColor = System.Drawing.Color.MistyRose
        Me.Rose_EditBox1.BorderColor = System.Drawing.Color.Red
        Me.Rose_EditBox1.FadeColor = System.Drawing.Color.White
        Me.Rose_EditBox1.ForeColor = System.Drawing.Color.Black
        Me.Rose_EditBox1.Name = "Rose_EditBox1"
        '
        'Gold_Label
        '
        Me.Gold_Label.BackColor = System.Drawing.Color.Goldenrod
        Me.Gold_Label.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Gold_Label.FadeColor = System.Drawing.Color.SaddleBrown
        Me.Gold_Label.ForeColor = System.Drawing.Color.White
        Me.Gold_Label.Name = "Gold_Label"
        '
        'Gold_EditBox
        '
        Me.Gold_EditBox.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Gold_EditBox.BorderColor = System.Drawing.Color.Goldenrod
        Me.Gold_EditBox.FadeColor = System.Drawing.Color.White
        Me.Gold_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Gold_EditBox.Name = "Gold_EditBox"
        '
        'Gold_Container
        '
        Me.Gold_Container.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Gold_Container.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Gold_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Gold_Container.FillStyle = PureComponents.EntrySet.FillStyle.Vertical
        Me.Gold_Container.ForeColor = System.Drawing.Color.Black
        Me.Gold_Container.Name = "Gold_Container"
        '
        'Forest_Label
        '
        Me.Forest_Label.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Forest_Label.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Forest_Label.FadeColor = System.Drawing.Color.DarkGreen
        Me.Forest_Label.ForeColor = System.Drawing.Color.White
        Me.Forest_Label.Name = "Forest_Label"
        '
        'Ocean_Container
        '
        Me.Ocean_Container.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Ocean_Container.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Ocean_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.Ocean_Container.FillStyle = PureComponents.EntrySet.FillStyle.Vertical
        Me.Ocean_Container.ForeColor = System.Drawing.Color.Black
        Me.Ocean_Container.Name = "Ocean_Container"
        '
        'Ocean_EditBox
        '
        Me.Ocean_EditBox.BackColor = System.Drawing.Color.LightCyan
        Me.Ocean_EditBox.BorderColor = System.Drawing.Color.CadetBlue
        Me.Ocean_EditBox.FadeColor = System.Drawing.Color.White
        Me.Ocean_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Ocean_EditBox.Name = "Ocean_EditBox"
        '
        'Rose_Label
        '
        Me.Rose_Label.BackColor = System.Drawing.Color.Red
        Me.Rose_Label.BorderColor = System.Drawing.Color.Maroon
        Me.Rose_Label.FadeColor = System.Drawing.Color.DarkRed
        Me.Rose_Label.ForeColor = System.Drawing.Color.White
        Me.Rose_Label.Name = "Rose_Label"
        '
        'Rose_EditBox
        '
        Me.Rose_EditBox.BackColor = System.Drawing.Color.MistyRose
        Me.Rose_EditBox.BorderColor = System.Drawing.Color.Red
        Me.Rose_EditBox.FadeColor = System.Drawing.Color.White
        Me.Rose_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Rose_EditBox.Name = "Rose_EditBox"
        '
        'Rose_Container
        '
        Me.Rose_Container.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.Rose_Container.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Rose_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Rose_Container.FillStyle = PureComponents.EntrySet.FillStyle.Vertical
        Me.Rose_Container.ForeColor = System.Drawing.Color.Black
        Me.Rose_Container.Name = "Rose_Container"
        '
        'Ocean_Label
        '
        Me.Ocean_Label.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Ocean_Label.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Ocean_Label.FadeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.Ocean_Label.ForeColor = System.Drawing.Color.White
        Me.Ocean_Label.Name = "Ocean_Label"
        '
        'Forest_EditBox
        '
        Me.Forest_EditBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Forest_EditBox.BorderColor = System.Drawing.Color.ForestGreen
        Me.Forest_EditBox.FadeColor = System.Drawing.Color.White
        Me.Forest_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Forest_EditBox.Name = "Forest_EditBox"
        '
        'Forest_Container
        '
        Me.Forest_Container.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.Forest_Container.BorderColor = System.Drawing.Color.DarkGreen
        Me.Forest_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(126, Byte), Integer))
        Me.Forest_Container.FillStyle = PureComponents.EntrySet.FillStyle.Vertical
        Me.Forest_Container.ForeColor = System.Drawing.Color.Black
        Me.Forest_Container.Name = "Forest_Container"
        '
        'Silver_Container
        '
        Me.Silver_Container.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Silver_Container.BorderColor = System.Drawing.Color.Gray
        Me.Silver_Container.FadeColor = System.Drawing.Color.LightGray
        Me.Silver_Container.FillStyle = PureComponents.EntrySet.FillStyle.Vertical
        Me.Silver_Container.ForeColor = System.Drawing.Color.Black
        Me.Silver_Container.Name = "Silver_Container"
        '
        'Silver_EditBox
        '
        Me.Silver_EditBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Silver_EditBox.BorderColor = System.Drawing.Color.DarkGray
        Me.Silver_EditBox.FadeColor = System.Drawing.Color.White
        Me.Silver_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Silver_EditBox.Name = "Silver_EditBox"
        '
        'Forest_Label1
        '
        Me.Forest_Label1.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Forest_Label1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Forest_Label1.FadeColor = System.Drawing.Color.DarkGreen
        Me.Forest_Label1.ForeColor = System.Drawing.Color.White
        Me.Forest_Label1.Name = "Forest_Label1"
        '
        'Forest_EditBox1
        '
        Me.Forest_EditBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Forest_EditBox1.BorderColor = System.Drawing.Color.ForestGreen
        Me.Forest_EditBox1.FadeColor = System.Drawing.Color.White
        Me.Forest_EditBox1.ForeColor = System.Drawing.Color.Black
        Me.Forest_EditBox1.Name = "Forest_EditBox1"
        '
        'Forest_Container1
        '
        Me.Forest_Container1.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.Forest_Container1.BorderColor = System.Drawing.Color.DarkGreen
        Me.Forest_Container1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(126, Byte), Integer))
        Me.Forest_Container1.FillStyle = PureComponents.EntrySet.FillStyle.Vertical
        Me.Forest_Container1.ForeColor = System.Drawing.Color.Black
        Me.Forest_Container1.Name = "Forest_Container1"
        '
        'Gold_Container1
        '
        Me.Gold_Container1.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Gold_Container1.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Gold_Container1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Gold_Container1.FillStyle = PureComponents.EntrySet.FillStyle.Vertical
        Me.Gold_Container1.ForeColor = System.Drawing.Color.Black
        Me.Gold_Container1.Name = "Gold_Container1"
        '
        'Gold_EditBox1
        '
        Me.Gold_EditBox1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Gold_EditBox1.BorderColor = System.Drawing.Color.Goldenrod
        Me.Gold_EditBox1.FadeColor = System.Drawing.Color.White
        Me.Gold_EditBox1.ForeColor = System.Drawing.Color.Black
        Me.Gold_EditBox1.Name = "Gold_EditBox1"
        '
        'Gold_Label1
        '
        Me.Gold_Label1.BackColor = System.Drawing.Color.Goldenrod
        Me.Gold_Label1.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Gold_Label1.FadeColor = System.Drawing.Color.SaddleBrown
        Me.Gold_Label1.ForeColor = System.Drawing.Color.White
        Me.Gold_Label1.Name = "Gold_Label1"
        '
        'Rose_Container1
        '
        Me.Rose_Container1.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.Rose_Container1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Rose_Container1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Rose_Container1.FillStyle = PureComponents.EntrySet.FillStyle.Vertical
        Me.Rose_Container1.ForeColor = System.Drawing.Color.Black
        Me.Rose_Container1.Name = "Rose_Container1"
        '
        'Ocean_Label1
        '
        Me.Ocean_Label1.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Ocean_Label1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Ocean_Label1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.Ocean_Label1.ForeColor = System.Drawing.Color.White
        Me.Ocean_Label1.Name = "Ocean_Label1"
        '
        'Ocean_EditBox1
        '
        Me.Ocean_EditBox1.BackColor = System.Drawing.Color.LightCyan
        Me.Ocean_EditBox1.BorderColor = System.Drawing.Color.CadetBlue
        Me.Ocean_EditBox1.FadeColor = System.Drawing.Color.White
        Me.Ocean_EditBox1.ForeColor = System.Drawing.Color.Black
        Me.Ocean_EditBox1.Name = "Ocean_EditBox1"
        '
        'Ocean_Container1
        '
        Me.Ocean_Container1.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Ocean_Container1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Ocean_Container1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.Ocean_Container1.FillStyle = PureComponents.EntrySet.FillStyle.Vertical
        Me.Ocean_Container1.ForeColor = System.Drawing.Color.Black
        Me.Ocean_Container1.Name = "Ocean_Container1"
        '
        'Sky_Label
        '
        Me.Sky_Label.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Sky_Label.BorderColor = System.Drawing.Color.RoyalBlue
        Me.Sky_Label.FadeColor = System.Drawing.Color.MediumBlue
        Me.Sky_Label.ForeColor = System.Drawing.Color.White
        Me.Sky_Label.Name = "Sky_Label"
        '
        'Sky_EditBox
        '
        Me.Sky_EditBox.BackColor = System.Drawing.Color.LightBlue
        Me.Sky_EditBox.BorderColor = System.Drawing.Color.Blue
        Me.Sky_EditBox.FadeColor = System.Drawing.Color.White
        Me.Sky_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Sky_EditBox.Name = "Sky_EditBox"
        '
        'Sky_Container
        '
        Me.Sky_Container.BackColor = System.Drawing.Color.LightBlue
        Me.Sky_Container.BorderColor = System.Drawing.Color.Blue
        Me.Sky_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Sky_Container.FillStyle = PureComponents.EntrySet.FillStyle.Vertical
        Me.Sky_Container.ForeColor = System.Drawing.Color.Black
        Me.Sky_Container.Name = "Sky_Container"
        '
        'Silver_Label
        '
        Me.Silver_Label.BackColor = System.Drawing.Color.Gainsboro
        Me.Silver_Label.BorderColor = System.Drawing.Color.DarkGray
        Me.Silver_Label.FadeColor = System.Drawing.Color.DimGray
        Me.Silver_Label.ForeColor = System.Drawing.Color.White
        Me.Silver_Label.Name = "Silver_Label"
        '
        'Sunset_Container
        '
        Me.Sunset_Container.BackColor = System.Drawing.Color.NavajoWhite
        Me.Sunset_Container.BorderColor = System.Drawing.Color.Firebrick
        Me.Sunset_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Sunset_Container.FillStyle = PureComponents.EntrySet.FillStyle.Vertical
        Me.Sunset_Container.ForeColor = System.Drawing.Color.Black
        Me.Sunset_Container.Name = "Sunset_Container"
        '
        'Sunset_EditBox
        '
        Me.Sunset_EditBox.BackColor = System.Drawing.Color.NavajoWhite
        Me.Sunset_EditBox.BorderColor = System.Drawing.Color.Chocolate
        Me.Sunset_EditBox.FadeColor = System.Drawing.Color.White
        Me.Sunset_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Sunset_EditBox.Name = "Sunset_EditBox"
        '
        'Wood_Label
        '
        Me.Wood_Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(157, Byte), Integer))
        Me.Wood_Label.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_Label.FadeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.Wood_Label.ForeColor = System.Drawing.Color.White
        Me.Wood_Label.Name = "Wood_Label"
        '
        'Wood_EditBox
        '
        Me.Wood_EditBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Wood_EditBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_EditBox.FadeColor = System.Drawing.Color.White
        Me.Wood_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Wood_EditBox.Name = "Wood_EditBox"
        '
        'Wood_Container
        '
        Me.Wood_Container.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Wood_Container.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.Wood_Container.FillStyle = PureComponents.EntrySet.FillStyle.Vertical
        Me.Wood_Container.ForeColor = System.Drawing.Color.Black
        Me.Wood_Container.Name = "Wood_Container"
        '
        'Sunset_Label
        '
        Me.Sunset_Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Sunset_Label.BorderColor = System.Drawing.Color.DarkRed
        Me.Sunset_Label.FadeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Sunset_Label.ForeColor = System.Drawing.Color.White
        Me.Sunset_Label.Name = "Sunset_Label"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Header1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(889, 61)
        Me.Panel1.TabIndex = 0
        '
        'Header1
        '
        Me.Header1.BackColor = System.Drawing.Color.Transparent
        Me.Header1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Header1.Image = My.Resources.Resources.profile
        Me.Header1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Header1.Location = New System.Drawing.Point(0, 0)
        Me.Header1.Name = "Header1"
        Me.Header1.Size = New System.Drawing.Size(889, 61)
        HeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        HeaderBorderStyle1.Width = 3
        HeaderStyle1.BorderBottom = HeaderBorderStyle1
        HeaderBorderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle2.LineColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle2.Width = 0
        HeaderStyle1.BorderLeft = HeaderBorderStyle2
        HeaderBorderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle3.LineColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle3.Width = 0
        HeaderStyle1.BorderRight = HeaderBorderStyle3
        HeaderBorderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle4.LineColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle4.Width = 0
        HeaderStyle1.BorderTop = HeaderBorderStyle4
        HeaderStyle1.FadeColor = System.Drawing.Color.Gray
        HeaderStyle1.FillStyle = PureComponents.EntrySet.FillStyle.Camera
        HeaderStyle1.Font = New System.Drawing.Font("Verdana", 12.75!, System.Drawing.FontStyle.Bold)
        HeaderStyle1.FontSubstring = New System.Drawing.Font("Verdana", 8.25!)
        Me.Header1.Style = HeaderStyle1
        Me.Header1.TabIndex = 0
        Me.Header1.Text = "Customers"
        Me.Header1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnMenu
        '
        Me.pnMenu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnMenu.Controls.Add(Me.tsFormMenu)
        Me.pnMenu.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnMenu.Location = New System.Drawing.Point(789, 61)
        Me.pnMenu.Name = "pnMenu"
        Me.pnMenu.Padding = New System.Windows.Forms.Padding(3)
        Me.pnMenu.Size = New System.Drawing.Size(100, 579)
        Me.pnMenu.TabIndex = 1
        '
        'tsFormMenu
        '
        Me.tsFormMenu.BackColor = System.Drawing.Color.Transparent
        Me.tsFormMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tsFormMenu.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsFormMenu.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.tsFormMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbAdd, Me.ToolStripSeparator1, Me.tsbEdit, Me.ToolStripSeparator2, Me.tsbDelete, Me.ToolStripSeparator3, Me.tsbReload, Me.ToolStripSeparator4, Me.tsbSearch, Me.ToolStripSeparator5, Me.tsbProfile, Me.tsbClose, Me.ToolStripSeparator8, Me.tsbHelp})
        Me.tsFormMenu.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.tsFormMenu.Location = New System.Drawing.Point(3, 3)
        Me.tsFormMenu.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.tsFormMenu.Name = "tsFormMenu"
        Me.tsFormMenu.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.tsFormMenu.Size = New System.Drawing.Size(92, 571)
        Me.tsFormMenu.TabIndex = 2
        Me.tsFormMenu.Text = "ToolStrip1"
        '
        'tsbAdd
        '
        Me.tsbAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbAdd.Image = CType(ComponentResourceManager2.GetObject("tsbAdd.Image"), System.Drawing.Image)
        Me.tsbAdd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAdd.Name = "tsbAdd"
        Me.tsbAdd.Size = New System.Drawing.Size(90, 52)
        Me.tsbAdd.Text = "ToolStripButton1"
        Me.tsbAdd.ToolTipText = "Add New Record"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(90, 6)
        '
        'tsbEdit
        '
        Me.tsbEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbEdit.Image = CType(ComponentResourceManager2.GetObject("tsbEdit.Image"), System.Drawing.Image)
        Me.tsbEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEdit.Name = "tsbEdit"
        Me.tsbEdit.Size = New System.Drawing.Size(90, 52)
        Me.tsbEdit.Text = "ToolStripButton2"
        Me.tsbEdit.ToolTipText = "Edit Record"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(90, 6)
        '
        'tsbDelete
        '
        Me.tsbDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbDelete.Image = CType(ComponentResourceManager2.GetObject("tsbDelete.Image"), System.Drawing.Image)
        Me.tsbDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDelete.Name = "tsbDelete"
        Me.tsbDelete.Size = New System.Drawing.Size(90, 52)
        Me.tsbDelete.Text = "ToolStripButton3"
        Me.tsbDelete.ToolTipText = "Delete Record"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(90, 6)
        '
        'tsbReload
        '
        Me.tsbReload.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbReload.Image = CType(ComponentResourceManager2.GetObject("tsbReload.Image"), System.Drawing.Image)
        Me.tsbReload.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbReload.Name = "tsbReload"
        Me.tsbReload.Size = New System.Drawing.Size(90, 52)
        Me.tsbReload.Text = "ToolStripButton4"
        Me.tsbReload.ToolTipText = "Reload Records"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(90, 6)
        '
        'tsbSearch
        '
        Me.tsbSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbSearch.Image = CType(ComponentResourceManager2.GetObject("tsbSearch.Image"), System.Drawing.Image)
        Me.tsbSearch.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSearch.Name = "tsbSearch"
        Me.tsbSearch.Size = New System.Drawing.Size(90, 52)
        Me.tsbSearch.Text = "ToolStripButton5"
        Me.tsbSearch.ToolTipText = "Search Records"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(90, 6)
        '
        'tsbProfile
        '
        Me.tsbProfile.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbProfile.Image = CType(ComponentResourceManager2.GetObject("tsbProfile.Image"), System.Drawing.Image)
        Me.tsbProfile.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbProfile.Name = "tsbProfile"
        Me.tsbProfile.Size = New System.Drawing.Size(90, 52)
        Me.tsbProfile.Text = "ToolStripButton6"
        Me.tsbProfile.ToolTipText = "View Profile"
        '
        'tsbClose
        '
        Me.tsbClose.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbClose.Image = My.Resources.Resources._exit
        Me.tsbClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Size = New System.Drawing.Size(90, 52)
        Me.tsbClose.Text = "ToolStripButton10"
        Me.tsbClose.ToolTipText = "Close Form"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(90, 6)
        '
        'tsbHelp
        '
        Me.tsbHelp.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbHelp.Image = My.Resources.Resources.info
        Me.tsbHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbHelp.Name = "tsbHelp"
        Me.tsbHelp.Size = New System.Drawing.Size(90, 52)
        Me.tsbHelp.Text = "ToolStripButton9"
        Me.tsbHelp.ToolTipText = "Help"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.utcCustomers)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 61)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel3.Size = New System.Drawing.Size(789, 579)
        Me.Panel3.TabIndex = 2
        '
        'utcCustomers
        '
        Me.utcCustomers.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utcCustomers.Controls.Add(Me.UltraTabPageControl1)
        Me.utcCustomers.Controls.Add(Me.UltraTabPageControl2)
        Me.utcCustomers.Controls.Add(Me.UltraTabPageControl4)
        Me.utcCustomers.Controls.Add(Me.UltraTabPageControl5)
        Me.utcCustomers.Controls.Add(Me.UltraTabPageControl6)
        Me.utcCustomers.Controls.Add(Me.UltraTabPageControl7)
        Me.utcCustomers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utcCustomers.ImageList = Me.ImageList1
        Me.utcCustomers.ImageSize = New System.Drawing.Size(32, 32)
        Me.utcCustomers.Location = New System.Drawing.Point(5, 5)
        Me.utcCustomers.Name = "utcCustomers"
        Me.utcCustomers.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utcCustomers.Size = New System.Drawing.Size(779, 569)
        Me.utcCustomers.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.Office2007Ribbon
        Me.utcCustomers.TabIndex = 0
        Me.utcCustomers.TabOrientation = Infragistics.Win.UltraWinTabs.TabOrientation.TopLeft
        Appearance57.Image = "binoculars.png"
        Appearance57.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        UltraTab1.Appearance = Appearance57
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Customer List"
        Appearance58.Image = "phone.png"
        UltraTab2.ActiveAppearance = Appearance58
        Appearance59.Image = "phone.png"
        UltraTab2.Appearance = Appearance59
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Customer Information"
        Appearance60.Image = "message.png"
        UltraTab3.Appearance = Appearance60
        UltraTab3.TabPage = Me.UltraTabPageControl4
        UltraTab3.Text = "Customer Notes"
        Appearance61.Image = "shopping_cart.png"
        UltraTab4.Appearance = Appearance61
        UltraTab4.TabPage = Me.UltraTabPageControl5
        UltraTab4.Text = "Customer Invoices"
        Appearance62.Image = "credit_card.png"
        UltraTab5.Appearance = Appearance62
        UltraTab5.TabPage = Me.UltraTabPageControl6
        UltraTab5.Text = "Customer Payments"
        Appearance63.Image = "fax.png"
        UltraTab6.Appearance = Appearance63
        UltraTab6.TabPage = Me.UltraTabPageControl7
        UltraTab6.Text = "Customer Quotes"
        UltraTab6.Visible = False
        Me.utcCustomers.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5, UltraTab6})
        Me.utcCustomers.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Standard
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(777, 530)
        '
        'pnMain
        '
        Me.pnMain.BackColor = System.Drawing.Color.Gray
        Me.pnMain.Controls.Add(Me.Panel3)
        Me.pnMain.Controls.Add(Me.pnMenu)
        Me.pnMain.Controls.Add(Me.Panel1)
        Me.pnMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnMain.Location = New System.Drawing.Point(0, 0)
        Me.pnMain.Name = "pnMain"
        Me.pnMain.Size = New System.Drawing.Size(889, 640)
        Me.pnMain.TabIndex = 1
        '
        'frmCustomers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(889, 640)
        Me.Controls.Add(Me.pnMain)
        Me.Name = "frmCustomers"
        Me.Text = "Customer list"
        CType(Me.labelBookValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labelCost2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labelRemainingLife, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labelDepreciationLife, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labelDateDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labelCheckInDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labelDaysUntilDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labelCheckOutDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labelLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labelAssignedTo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl1.ResumeLayout(False)
        CType(Me.ugCustomerSearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.UltraTabPageControl5.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.ugCustomerInvoices, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl6.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.ugCustomerPayments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl7.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.ugCustomerQuotes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        CType(Me.editBoxBookValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editBoxCost2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editBoxRemainingLife, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editBoxDepreciationLife, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editBoxDateDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datePickerCheckInDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editBoxDaysUntilDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datePickerCheckOutDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editBoxLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editBoxDepreciation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labelDepreciation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.pnMenu.ResumeLayout(False)
        Me.pnMenu.PerformLayout()
        Me.tsFormMenu.ResumeLayout(False)
        Me.tsFormMenu.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        CType(Me.utcCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcCustomers.ResumeLayout(False)
        Me.pnMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
