' Drives a customer editor window: on load it fills the drop-downs, then either applies defaults
' from the settings for a new customer (ID 0) or reads the customer and fills every field, the
' aged balances and the invoice, payment and quote grids. Saving copies the fields back into the
' same cCust object, inserts or updates it, and asks the opening dashboard to reload its list.
' Invoice and payment editors open as modal dialogs, and the grids are read again after they
' close; quotes, statements and e-mail open modeless windows. lCustomerID is the shared state: it
' chooses insert or update and keys the child queries.
Imports Customers
Imports TaltaTia
Imports Templates
Imports Settings
Imports Quotes
Imports Invoices
Imports InvoicePayments
Imports CustomerCategories
Imports InvoiceReports
Imports Email

Partial Public Class frmCustomerDetail
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the InitializeLayout handlers below can attach to these combos
    ''' through their Handles clauses.
    ''' </summary>
    Private WithEvents cboExempt As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cboPaymentType As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cboPaymentTerms As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cboInvoiceTemplate As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cboQuoteTemplate As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cboCustomerCategory As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cboCustomerStatus As Infragistics.Win.UltraWinGrid.UltraCombo

    ''' <summary>
    ''' The customer to show: 0 for a new one. Set it after Company and before Show.
    ''' </summary>
    Public WriteOnly Property CustomerID() As Long
        Set(ByVal value As Long)
            ' Setting the ID triggers nothing by itself; it is read only by Load, the loaders and
            ' SaveCustomer.
            lCustomerID = value
        End Set
    End Property

    ''' <summary>
    ''' The dashboard that opened this form; its customer list is searched again after a save.
    ''' </summary>
    Public WriteOnly Property Company() As frmCompany
        Set(ByVal value As frmCompany)
            ' May stay Nothing; SaveCustomer checks for that before asking the dashboard to
            ' reload.
            fComp = value
        End Set
    End Property

    Private Sub frmCustomerDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The helpers are created before anything uses them: LoadDropDowns needs cTemplate and
        ' cCustCats, SetDefaults needs cSettings, and LoadCustomerPayments reuses cCustPay.
        cCust = New csCustomers
        cTemplate = New csTemplates
        cSettings = New csSettings
        cCustPay = New csInvoicePayments
        cCustCats = New csCustomerCategories

        ' The drop-downs are bound first, so the Value assignments made by SetDefaults or
        ' LoadCustomer have rows to match.
        LoadDropDowns()

        ' A zero ID means a new customer. No record is read, and the invoice, payment and quote
        ' grids stay unbound until a later load.
        If lCustomerID = 0 Then
            SetDefaults()
        Else
            LoadCustomer()
        End If
    End Sub

    ''' <summary>
    ''' Shows customer lCustomerID with its aged balances, invoices, payments and quotes. A fresh
    ''' csCustomers is read each time, so nothing of an earlier read stays.
    ''' </summary>
    Private Sub LoadCustomer()
        cCust = New csCustomers
        cCust.Customer_ID = lCustomerID
        cCust.SelectCustomers()
        ' An error is shown, but the fields are still copied from whatever cCust holds after the
        ' failed select.
        If cCust.ErrorReturn <> "" Then MessageBox.Show(cCust.ErrorReturn)

        With cCust
            txtCustNumber.Text = .Customer_Number
            txtCustConName.Text = .Customer_Name
            ' Status and category are set by Value, so a row is selected only if the stored value
            ' matches a row in the bound list.
            cboCustomerStatus.Value = .Customer_Status
            cboCustomerCategory.Value = .Category_ID
            txtCustConPhone.Text = .Contact_Phone1
            txtCustConEmail.Text = .Contact_Email

            txtCustBillName.Text = .Bill_Name
            txtCustBillAddr1.Text = .Bill_Street1
            txtCustBillAddr2.Text = .Bill_Street2
            txtCustBillCity.Text = .Bill_City
            txtCustBillState.Text = .Bill_State
            txtCustBillPostal.Text = .Bill_Zip

            chkShipSameBill.Checked = .Ship_Same_Bill
            txtCustShipToName.Text = .Ship_Name
            txtCustShipToAddress1.Text = .Ship_Street1
            txtCustShipToAddress2.Text = .Ship_Street2
            txtCustShipToCity.Text = .Ship_City
            txtCustShipToState.Text = .Ship_State
            txtCustShipToPostal.Text = .Ship_Zip

            txtCustContactName.Text = .Contact_Name
            txtCustContactTitle.Text = .Contact_Title
            txtCustContactPhone2.Text = .Contact_Phone2
            txtCustContactFax.Text = .Contact_Fax

            ' Rates are shown with ToString and read back in SaveCustomer with Val.
            txtTax1.Text = .Tax_Rate.ToString
            txtTax2.Text = .Tax_Rate2.ToString
            ' The boolean is mapped onto the Yes/No list bound in LoadDropDowns. SaveCustomer maps
            ' it back by comparing the combo text with "Yes".
            If .Tax_Exempt Then
                cboExempt.Value = "Yes"
            Else
                cboExempt.Value = "No"
            End If
            cboPaymentType.Value = .Payment_Type
            cboPaymentTerms.Value = .Payment_Terms
            cboInvoiceTemplate.Value = .Invoice_Template
            cboQuoteTemplate.Value = .Quote_Template
            chkCustomerMailingList.Checked = .Mailing_List
            chkCustomerEmailInvoice.Checked = .Email_Invoice
            chkCustomerPaperInvoice.Checked = .Paper_Invoice
            chkCustomerAlwaysForwardBalances.Checked = .Always_Forward
            chkCustomerPenalizeBalanceForward.Checked = .Penalize_Forward

            txtCustCCNameOnCard.Text = .CC_Name
            txtCustCCCardNumber.Text = .CC_Number
            txtCustCCExpMonth.Text = .CC_Exp_Month
            txtCustCCExpYear.Text = .CC_Exp_Year
            txtCustCCCVV.Text = .CC_CVV
            txtCustCHKAccountNum.Text = .CHK_Account_Num
            txtCustCHKRouting.Text = .CHK_Routing

            txtNotes.Text = .Customer_Notes

            lbl30Days.Value = .Past_Due_30
            lbl60Days.Value = .Past_Due_60
            lbl90Days.Value = .Past_Due_90
            lbl120Days.Value = .Past_Due_120
            ' The total is the sum of the four aged buckets; for example, 100 + 50 + 0 + 25 gives
            ' 175. LoadPaymentAddForm passes this total as the amount due.
            lblBalance.Value = .Past_Due_30 + .Past_Due_60 + .Past_Due_90 + .Past_Due_120
        End With

        ' The child grids load after cCust has been refilled, because LoadCustomerPayments keys on
        ' cCust.Customer_ID rather than on lCustomerID.
        LoadCustomerInvoices() : LoadCustomerPayments() : LoadCustomerQuotes()
    End Sub

    ''' <summary>
    ''' Saves the fields into cCust, so values the form does not show (the countries) keep what was
    ''' read. A new customer is inserted and takes the next customer number unless one was typed.
    ''' </summary>
    Private Sub SaveCustomer()
        ' Only a new record with an empty number gets one from NewCustomerNumber. An existing
        ' customer keeps whatever is typed, even a blank.
        If lCustomerID = 0 AndAlso txtCustNumber.Text = "" Then txtCustNumber.Text = NewCustomerNumber()

        ' When ship-to equals bill-to, the bill fields are first copied into the disabled ship-to
        ' boxes, so the screen and the saved record both show the billing address.
        If chkShipSameBill.Checked Then
            txtCustShipToName.Text = txtCustBillName.Text
            txtCustShipToAddress1.Text = txtCustBillAddr1.Text
            txtCustShipToAddress2.Text = txtCustBillAddr2.Text
            txtCustShipToCity.Text = txtCustBillCity.Text
            txtCustShipToState.Text = txtCustBillState.Text
            txtCustShipToPostal.Text = txtCustBillPostal.Text
        End If

        With cCust
            ' The ID comes from lCustomerID on each save. After a first insert, lCustomerID holds
            ' the new key, so a second click updates instead of inserting again.
            .Customer_ID = lCustomerID
            .Customer_Number = txtCustNumber.Text
            .Customer_Name = txtCustConName.Text
            ' Status is saved from the combo Text, whereas LoadCustomer sets Value; the text shown
            ' is what gets stored.
            .Customer_Status = cboCustomerStatus.Text
            .Category_ID = CLng(cboCustomerCategory.Value)
            .Contact_Phone1 = txtCustConPhone.Text
            .Contact_Email = txtCustConEmail.Text

            .Bill_Name = txtCustBillName.Text
            .Bill_Street1 = txtCustBillAddr1.Text
            .Bill_Street2 = txtCustBillAddr2.Text
            .Bill_City = txtCustBillCity.Text
            .Bill_State = txtCustBillState.Text
            .Bill_Zip = txtCustBillPostal.Text

            .Ship_Same_Bill = chkShipSameBill.Checked
            .Ship_Name = txtCustShipToName.Text
            .Ship_Street1 = txtCustShipToAddress1.Text
            .Ship_Street2 = txtCustShipToAddress2.Text
            .Ship_City = txtCustShipToCity.Text
            .Ship_State = txtCustShipToState.Text
            .Ship_Zip = txtCustShipToPostal.Text

            .Contact_Name = txtCustContactName.Text
            .Contact_Title = txtCustContactTitle.Text
            .Contact_Phone2 = txtCustContactPhone2.Text
            .Contact_Fax = txtCustContactFax.Text

            ' The key filter lets only digits and the decimal point into the rates; Val reads an
            ' empty box as 0.
            .Tax_Rate = Val(txtTax1.Text)
            .Tax_Rate2 = Val(txtTax2.Text)
            ' Any combo text other than "Yes", including an empty one, saves as not exempt.
            .Tax_Exempt = (cboExempt.Text = "Yes")
            .Payment_Type = cboPaymentType.Text
            .Payment_Terms = cboPaymentTerms.Text
            .Invoice_Template = cboInvoiceTemplate.Text
            .Quote_Template = cboQuoteTemplate.Text
            .Mailing_List = chkCustomerMailingList.Checked
            .Email_Invoice = chkCustomerEmailInvoice.Checked
            .Paper_Invoice = chkCustomerPaperInvoice.Checked
            .Always_Forward = chkCustomerAlwaysForwardBalances.Checked
            .Penalize_Forward = chkCustomerPenalizeBalanceForward.Checked

            .CC_Name = txtCustCCNameOnCard.Text
            .CC_Number = txtCustCCCardNumber.Text
            .CC_Exp_Month = txtCustCCExpMonth.Text
            .CC_Exp_Year = txtCustCCExpYear.Text
            .CC_CVV = txtCustCCCVV.Text
            .CHK_Account_Num = txtCustCHKAccountNum.Text
            .CHK_Routing = txtCustCHKRouting.Text

            .Customer_Notes = txtNotes.Text

            ' lCustomerID chooses insert or update. After an insert, cCust.Customer_ID is copied
            ' back so that later saves, reloads and child grids use the new key.
            If lCustomerID = 0 Then
                .InsertCustomers()
                lCustomerID = .Customer_ID
            Else
                .UpdateCustomers()
            End If

            ' On an error the method returns before the title changes and before the dashboard
            ' reloads. By then lCustomerID has already taken whatever Customer_ID held after the
            ' insert call.
            If .ErrorReturn <> "" Then
                MessageBox.Show(.ErrorReturn)
                Exit Sub
            End If
        End With

        ' The same title the dashboard gives an opened customer, so it finds this window.
        Me.Text = txtCustConName.Text & " - Customer Details"
        ' The in-form header gets the same text as the window title.
        hdrCustomer.Text = txtCustConName.Text & " - Customer Details"

        ' Skipped when the form was opened without a dashboard.
        If fComp IsNot Nothing Then fComp.LoadAllCustomers()
    End Sub

    Private Sub tsbEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEdit.Click
        SaveCustomer()
    End Sub

    Private Sub tsbReload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbReload.Click
        ' A new, unsaved customer has nothing to read, so reload does nothing until the first save
        ' sets lCustomerID.
        If lCustomerID <> 0 Then LoadCustomer()
    End Sub

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub

    Private Sub txtTax1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTax1.KeyPress
        ' Digits, control keys such as Backspace, and "." pass; any other key is marked handled
        ' and dropped. Each key is checked on its own, so a second point can be typed, and Val
        ' then stops at it: "1.2.3" is read as 1.2.
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) And Not e.KeyChar = "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtTax2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTax2.KeyPress
        ' Uses the same filter as the first rate box.
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) And Not e.KeyChar = "." Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Fills the form for a new customer from the stored settings. It is called from Load after
    ''' LoadDropDowns, so the combos already have rows to match.
    ''' </summary>
    Private Sub SetDefaults()

        ' Settings are read fresh here; every default below comes from this one call apart from
        ' the fixed status and template names.
        cSettings.SelectSettings()

        'set combos
        cboCustomerStatus.Value = "Active"

        If cSettings.Default_Tax_Exempt Then
            cboExempt.Value = "Yes"
        Else
            cboExempt.Value = "No"
        End If

        ' Both template combos start at the fixed value "Professional 1", which is selected only
        ' if a bound template row carries that value.
        cboInvoiceTemplate.Value = "Professional 1"
        cboQuoteTemplate.Value = "Professional 1"
        chkCustomerEmailInvoice.Checked = cSettings.Cust_Default_Email_Invoice
        chkCustomerPaperInvoice.Checked = cSettings.Cust_Default_Paper_Invoice
        chkCustomerAlwaysForwardBalances.Checked = cSettings.Cust_Default_Always_Forward
        chkCustomerPenalizeBalanceForward.Checked = cSettings.Cust_Default_Always_Penalize
        chkCustomerMailingList.Checked = cSettings.Cust_Default_mailing_List
        cboPaymentTerms.Value = cSettings.Default_Payment_terms
        cboPaymentType.Value = cSettings.Default_Payment_Type
        txtTax1.Text = cSettings.Tax_Rate.ToString
        txtTax2.Text = cSettings.Tax_Rate2.ToString
        'select the first customer category
        If cboCustomerCategory.Rows.Count > 0 Then cboCustomerCategory.Rows(0).Selected = True
        ' Checking the box, if it was unchecked, fires chkShipSameBill_CheckedChanged, which
        ' disables the ship-to group.
        chkShipSameBill.Checked = True
    End Sub

    ''' <summary>
    ''' The Yes/No, status, payment type and terms lists come from helper functions; templates and
    ''' categories are queried.
    ''' </summary>
    Private Sub LoadDropDowns()
        'Exempt
        cboExempt.DataSource = YesNo()
        'Status
        cboCustomerStatus.DataSource = IsActive()
        'Payment Type
        cboPaymentType.DataSource = PaymentTypes()
        'Payment Terms
        cboPaymentTerms.DataSource = PaymentTerms()

        'Templates
        cTemplate.Template_Category = "'Invoice'"
        ' The category value carries its own single quotes. Each template combo is bound straight
        ' after its own select, before the next select on the same cTemplate changes Templates.
        cTemplate.SelectTemplatesAll()
        cboInvoiceTemplate.DataSource = cTemplate.Templates

        cTemplate.Template_Category = "'Quote'"
        cTemplate.SelectTemplatesAll()
        cboQuoteTemplate.DataSource = cTemplate.Templates

        'Customer category
        cCustCats.SelectCustomerCategoriesAll()
        ' Categories are bound once here. Column 0 is hidden in
        ' cboCustomerCategory_InitializeLayout, and Category_ID goes through the combo's Value.
        cboCustomerCategory.DataSource = cCustCats.CustomerCategories
    End Sub

    ''' <summary>
    ''' Leaves only column 1 of a template row visible, because columns 0 and 2 to 5 are hidden by
    ''' index. The template data must keep that column order.
    ''' </summary>
    Private Sub cboInvoiceTemplate_InitializeLayout_1(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboInvoiceTemplate.InitializeLayout
        'hide the column headers
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        e.Layout.Bands(0).ColHeadersVisible = False
        e.Layout.Bands(0).Columns(0).Hidden = True
        e.Layout.Bands(0).Columns(2).Hidden = True
        e.Layout.Bands(0).Columns(3).Hidden = True
        e.Layout.Bands(0).Columns(4).Hidden = True
        e.Layout.Bands(0).Columns(5).Hidden = True
    End Sub

    ''' <summary>
    ''' Uses the same layout as the invoice template list.
    ''' </summary>
    Private Sub cboQuoteTemplate_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboQuoteTemplate.InitializeLayout
        'hide the column headers
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        e.Layout.Bands(0).ColHeadersVisible = False
        e.Layout.Bands(0).Columns(0).Hidden = True
        e.Layout.Bands(0).Columns(2).Hidden = True
        e.Layout.Bands(0).Columns(3).Hidden = True
        e.Layout.Bands(0).Columns(4).Hidden = True
        e.Layout.Bands(0).Columns(5).Hidden = True
    End Sub

    ''' <summary>
    ''' Hides the headers and makes a click select a single whole row; every column of the terms
    ''' list stays visible.
    ''' </summary>
    Private Sub cboPaymentTerms_InitializeLayout_1(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboPaymentTerms.InitializeLayout
        'hide the column headers
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub

    Private Sub cboPaymentType_InitializeLayout_1(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboPaymentType.InitializeLayout
        'hide the column headers
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub

    Private Sub cboExempt_InitializeLayout_1(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboExempt.InitializeLayout
        'hide the column headers
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub

    Private Sub cboCustomerStatus_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboCustomerStatus.InitializeLayout
        'hide the column headers
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub

    Private Sub cboCustomerCategory_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboCustomerCategory.InitializeLayout
        'hide the column headers
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        e.Layout.Bands(0).ColHeadersVisible = False
        ' Hides column 0 and leaves the remaining category columns shown.
        e.Layout.Bands(0).Columns(0).Hidden = True
    End Sub

    Private Sub chkShipSameBill_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShipSameBill.CheckedChanged
        ' Disables the whole ship-to group while it mirrors billing; SaveCustomer does the actual
        ' copying at save time.
        If chkShipSameBill.Checked Then
            ugbShipToInformation.Enabled = False
        Else
            ugbShipToInformation.Enabled = True
        End If
    End Sub

    Private Sub LoadCustomerInvoices()
        ' A new csInvCustomers replaces the previous one on each call. The grid is bound before
        ' the error check, so it shows whatever CustInvOut holds even when an error is reported.
        cCustInv = New csInvCustomers
        cCustInv.CustomerID = lCustomerID
        cCustInv.SelectAllCustomerInvoices()
        ugInvoices.DataSource = cCustInv.CustInvOut

        If cCustInv.ErrorReturn <> "" Then MessageBox.Show(cCustInv.ErrorReturn)
    End Sub

    Private Sub ugInvoices_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ugInvoices.DoubleClick
        EditInvoice()
    End Sub

    Private Sub ugInvoices_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ugInvoices.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns

        e.Layout.Bands(0).ColHeadersVisible = True

        ' Hidden column 0 holds the invoice ID that EditInvoice converts with CInt, and cell 2
        ' gives the number used in the title. Columns 5 and 6 are shown as dates.
        e.Layout.Bands(0).Columns(0).Hidden = True
        e.Layout.Bands(0).Columns(1).Hidden = True
        e.Layout.Bands(0).Columns(5).Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Date
        e.Layout.Bands(0).Columns(6).Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Date

    End Sub

    Private Sub EditInvoice()
        If ugInvoices.Selected.Rows.Count = 0 Then Exit Sub
        ' If SelectForms returns True for the title built from cell 2, the method stops without
        ' opening another copy. The same title is given to the new form below; for example, a cell
        ' 2 of 1042 gives "1042 - Invoice Details".
        If SelectForms(ugInvoices.Selected.Rows(0).Cells(2).Text.ToString & " - Invoice Details") = True Then Exit Sub

        Dim frmInvoice As New frmInvoice
        frmInvoice.SetDefaults()
        'get customer
        frmInvoice.Customer = Me
        frmInvoice.Text = ugInvoices.Selected.Rows(0).Cells(2).Text.ToString & " - Invoice Details"
        frmInvoice.hdrInvoice.Text = ugInvoices.Selected.Rows(0).Cells(2).Text.ToString & " - Invoice Details"
        frmInvoice.InvoiceID = CInt(ugInvoices.Selected.Rows(0).Cells(0).Text.ToString)
        ' ShowDialog blocks until the invoice form closes, so the Dispose and the grid reload run
        ' only after the user finishes.
        frmInvoice.ShowDialog()
        frmInvoice.Dispose()

        frmInvoice = Nothing

        LoadCustomerInvoices()
    End Sub

    Public Sub AddNewInvoice()
        Dim frmInvoice As New frmInvoice
        ' ID 0 and the "Pending" status are set before SetDefaults runs on the invoice form.
        frmInvoice.InvoiceID = 0
        frmInvoice.lblStatus.Text = "Pending"
        frmInvoice.SetDefaults()
        'get customer ID
        frmInvoice.CustomerID = lCustomerID

        frmInvoice.ShowDialog()
        frmInvoice.Dispose()
        frmInvoice = Nothing
        ' After the modal dialog closes, only the invoice grid is read again.
        LoadCustomerInvoices()
    End Sub

    Private Sub tsbEditInvoiceTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEditInvoiceTab.Click
        EditInvoice()
    End Sub

    Private Sub tsbAddInvoiceTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAddInvoiceTab.Click
        AddNewInvoice()
    End Sub

    Private Sub tsbAddInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAddInvoice.Click
        AddNewInvoice()
    End Sub

    Private Sub LoadCustomerPayments()
        ' Keys on cCust.Customer_ID rather than lCustomerID, so cCust must already hold this
        ' customer's ID. This loader reuses the cCustPay created on load and reports no errors.
        cCustPay.Customer_ID = cCust.Customer_ID
        cCustPay.SelectAllPaymentsListCustomer()
        ugPayments.DataSource = cCustPay.Payments
    End Sub

    Private Sub LoadPaymentEditForm()
        'get full selected payment information, if something is selected
        If ugPayments.Selected.Rows.Count <> 0 Then
            'load form
            Dim frmPayment As New frmInvoicePayment
            cInvoice = New csInvoice
            cInvCalc = New csCalcInvoice
            ' Hidden column 1 of the payments grid holds the invoice ID. The invoice is read first
            ' so the payment form starts from its current balance.
            cInvoice.Invoice_ID = CInt(ugPayments.Selected.Rows(0).Cells(1).Text.ToString)
            cInvoice.SelectInvoices()

            frmPayment.PaymentTypes = PaymentTypes()

            'adjust balance due by payment selected
            frmPayment.AmountDue = cInvoice.BalanceDue
            ' Hidden column 0 holds the payment ID, which tells the payment form which payment to
            ' edit.
            frmPayment.Payment_ID = CInt(ugPayments.Selected.Rows(0).Cells(0).Text.ToString)
            frmPayment.ShowDialog()
            ' The payment form has saved the invoice's payments, balance and status; read them
            ' again so the update below does not put back the ones read before it opened.
            cInvoice.SelectInvoices()
            'put invoice information in invoice calc form
            cInvCalc.Tax_Rate = cInvoice.Tax_Rate
            cInvCalc.Tax_Rate2 = cInvoice.Tax_Rate2
            cInvCalc.Shipping = cInvoice.Shipping
            ' The invoice ID, rates and shipping set here are what cInvCalc works from when its
            ' BalanceDue is read. That result overwrites the invoice's stored balance before the
            ' update.
            cInvCalc.Invoice_ID = cInvoice.Invoice_ID

            'store balance due in invoices
            cInvoice.BalanceDue = cInvCalc.BalanceDue

            'update invoice
            cInvoice.UpdateInvoices()
            'update list
            LoadCustomerInvoices() : LoadCustomerPayments() : LoadCustomerQuotes()
            'destroy all objects
            frmPayment.Dispose()
            ' All three grids have been reloaded before the form and the invoice object are
            ' released.
            frmPayment = Nothing
            cInvoice = Nothing
        Else
            ' Editing needs a selected row; without one, only this message appears.
            MessageBox.Show("Please select the payment you would like to edit from the list.", "Select Payment", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub LoadPaymentAddForm()
        Dim frmPayment As New frmInvoicePayment
        frmPayment.Customer_ID = lCustomerID
        'set combo
        frmPayment.PaymentTypes = PaymentTypes()
        ' A new payment starts from the customer's whole aged balance in lblBalance, not from one
        ' invoice's balance. Only the payments grid reloads afterwards.
        frmPayment.AmountDue = lblBalance.Value

        frmPayment.ShowDialog()
        LoadCustomerPayments()
        frmPayment.Dispose()
        frmPayment = Nothing
    End Sub

    Private Sub ugPayments_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ugPayments.DoubleClick
        LoadPaymentEditForm()
    End Sub

    Private Sub ugPayments_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ugPayments.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns

        e.Layout.Bands(0).ColHeadersVisible = True

        ' Hides columns 0 to 2; columns 0 and 1 are the payment and invoice IDs read by the edit
        ' and delete code. Column 7 is shown as a date.
        e.Layout.Bands(0).Columns(0).Hidden = True
        e.Layout.Bands(0).Columns(1).Hidden = True
        e.Layout.Bands(0).Columns(2).Hidden = True
        e.Layout.Bands(0).Columns(7).Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Date
    End Sub

    Private Sub tsbEditPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEditPayment.Click
        LoadPaymentEditForm()
    End Sub

    Private Sub tsbAddPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAddPayment.Click
        LoadPaymentAddForm()
    End Sub

    ''' <summary>
    ''' Deletes the selected payment; its invoice's payments, balance and status are worked out
    ''' again without it.
    ''' </summary>
    Private Sub tsbDeletePayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDeletePayment.Click
        If ugPayments.Selected.Rows.Count = 0 Then Exit Sub

        Dim cPayment As New csInvoicePayments
        ' Hidden column 0 holds the payment ID and column 1 its invoice ID.
        cPayment.Payment_ID = CInt(ugPayments.Selected.Rows(0).Cells(0).Text.ToString)
        cPayment.Invoice_ID = CInt(ugPayments.Selected.Rows(0).Cells(1).Text.ToString)
        ' Any error is shown, but the invoice balance is still recalculated and the grids reloaded
        ' afterwards.
        cPayment.DeletePayments()
        If cPayment.ErrorReturn <> "" Then MessageBox.Show(cPayment.ErrorReturn)

        ' The recalculation uses the invoice ID taken from the row, so the balance reflects the
        ' payment's removal. Invoices reload too, because their balances can change.
        frmInvoicePayment.UpdateInvoiceBalance(cPayment.Invoice_ID)
        LoadCustomerInvoices() : LoadCustomerPayments()
    End Sub

    Private Sub LoadCustomerQuotes()
        ' Like the invoice loader, a new object is created on each call and the grid is bound
        ' before the error check.
        cCustQuotes = New csQuoteCustomer
        cCustQuotes.CustomerID = lCustomerID
        cCustQuotes.SelectAllCustomerQuotes()
        ugQuoteResults.DataSource = cCustQuotes.CustQuoteOut

        If cCustQuotes.ErrorReturn <> "" Then MessageBox.Show(cCustQuotes.ErrorReturn)
    End Sub

    Private Sub tsbAddQuote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAddQuote.Click
        AddNewQuote()
    End Sub

    Private Sub tsbEditQuote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEditQuote.Click
        EditQuote()
    End Sub

    Public Sub EditQuote()
        If ugQuoteResults.Selected.Rows.Count = 0 Then Exit Sub
        ' The quote number comes from cell 4 and the ID from cell 0. The window check works the
        ' same way as in EditInvoice.
        If SelectForms(ugQuoteResults.Selected.Rows(0).Cells(4).Text.ToString & " - Quote Details") = True Then Exit Sub

        Dim frmQuote As New frmQuote
        frmQuote.Customer = Me
        frmQuote.SetDefaults()
        frmQuote.Text = ugQuoteResults.Selected.Rows(0).Cells(4).Text.ToString & " - Quote Details"
        frmQuote.hdrQuote.Text = ugQuoteResults.Selected.Rows(0).Cells(4).Text.ToString & " - Quote Details"
        frmQuote.QuoteID = CInt(ugQuoteResults.Selected.Rows(0).Cells(0).Text.ToString)
        ' Show is modeless, so this method returns at once and the quote grid is not reloaded
        ' here. The quote form holds this window as Customer.
        frmQuote.Show()
        frmQuote = Nothing
    End Sub

    Public Sub AddNewQuote()
        Dim frmQuote As New frmQuote
        frmQuote.Customer = Me
        ' ID 0 and the "Pending" status mark a new quote. The form gets this window as Customer
        ' before SetDefaults.
        frmQuote.QuoteID = 0
        frmQuote.lblStatus.Text = "Pending"
        frmQuote.SetDefaults()
        frmQuote.Show()
        frmQuote = Nothing
    End Sub

    Private Sub ugQuoteResults_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ugQuoteResults.DoubleClick
        EditQuote()
    End Sub

    Private Sub ugQuoteResults_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ugQuoteResults.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns

        e.Layout.Bands(0).ColHeadersVisible = True

        e.Layout.Bands(0).Columns(0).Hidden = True
        e.Layout.Bands(0).Columns(1).Hidden = True
        e.Layout.Bands(0).Columns(5).Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Date
    End Sub

    Private Sub tsmiPrintCustomerDetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub tssbCustomerPrint_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tssbCustomerPrint.ButtonClick
        ' Clicking the main part of the split button opens its menu, so both parts lead to the
        ' same print choices.
        tssbCustomerPrint.ShowDropDown()
    End Sub

    Private Sub tsmiPrintCustomerStatement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiPrintCustomerStatement.Click
        Dim lcCustomer As New csCustomerStatement
        Dim lfrmPrintPreview As New frmPrintPreview

        lcCustomer.Customer_ID = lCustomerID
        lcCustomer.SelectCustomerStatement()
        ' Previews this customer's statement on screen, with "report.pdf" as the last LoadReport
        ' argument.
        lfrmPrintPreview.LoadReport("Customer Statement.xml", "Customer Statement", lcCustomer.ReportOut, "", "report.pdf")
        lfrmPrintPreview.Show()
        lfrmPrintPreview = Nothing
        lcCustomer = Nothing
    End Sub
    Private Sub tsmiPrintCustomerInvoiceHistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiPrintCustomerInvoiceHistory.Click
        Dim lcCustomer As New csCustomerStatement
        Dim lfrmPrintPreview As New frmPrintPreview

        lcCustomer.Customer_ID = lCustomerID
        ' SelectCustomerStatementAll feeds the history report rather than the single statement.
        lcCustomer.SelectCustomerStatementAll()
        lfrmPrintPreview.LoadReport("Customer Statement All.xml", "Customer Statement All", lcCustomer.ReportOut, "", "report.pdf")
        lfrmPrintPreview.Show()
        lfrmPrintPreview = Nothing
        lcCustomer = Nothing
    End Sub

    Private Sub tsbEmailCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEmailCustomer.Click, cmdEmailCustomer.Click
        Dim lfrmEmail As New frmEmailStatement
        Dim lstr As String
        Dim l As Integer

        ' The base path is the common application data folder plus a fixed subfolder. If it
        ' contains "\bin", it is cut there; for example, "C:\A\bin\X\" becomes "C:\A". A backslash
        ' is then appended.
        lstr = System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\EvraTix\"
        l = lstr.IndexOf("\bin")
        If l > -1 Then lstr = lstr.Substring(0, l)
        lstr = lstr & "\"

        ' Builds the statement report first. The attachment below expects the file name that
        ' CreatePaperStatement passes to LoadReport: customer number C100 gives "C100.pdf" under
        ' "Invoice Reports".
        CreatePaperStatement()

        lfrmEmail.Attachment = lstr & "Invoice Reports\" & txtCustNumber.Text & ".pdf"
        lfrmEmail.EMailTo = txtCustConEmail.Text

        ' Bill name, the displayed balance text and the customer number go to the e-mail form.
        lfrmEmail.SetProperties(txtCustBillName.Text, lblBalance.Text, txtCustNumber.Text)

        lfrmEmail.Show()
        lfrmEmail = Nothing
    End Sub 'tsbEmailCustomer_Click

    Private Sub CreatePaperStatement()
        ' Loads the same statement report as the print command but never shows the preview. Its
        ' last LoadReport argument is the customer number plus ".pdf", the name the e-mail
        ' attachment uses.
        Dim lCustomer As New csCustomerStatement
        Dim lfrmPrintPreview As New frmPrintPreview

        lCustomer.Customer_ID = lCustomerID
        lCustomer.SelectCustomerStatement()
        lfrmPrintPreview.LoadReport("Customer Statement.xml", "Customer Statement", lCustomer.ReportOut, "", txtCustNumber.Text & ".pdf")
        lfrmPrintPreview = Nothing
        lCustomer = Nothing
    End Sub

    Private Sub tsbAddQuote1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAddQuote1.Click
        AddNewQuote()
    End Sub
End Class
