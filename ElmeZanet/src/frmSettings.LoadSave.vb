Imports Templates
Imports Settings

Partial Public Class frmSettings

#Region "Load"

    ''' <summary>
    ''' Every combo gets its DataSource before LoadSettings runs at the end, so each list is already
    ''' in place when LoadSettings sets the combo's Text from the stored value.
    ''' </summary>
    Private Sub frmSettings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' New helper objects are made on every load, so lists from an earlier opening of the form
        ' are never reused.
        cTemplate = New csTemplates
        cEmailHosts = New csEmailHosts
        cSearchField = New csSearchFields

        ' The category value carries its own single quotes, and the table names given to
        ' SearchTable below use the same quoted form; new values should follow it.
        cTemplate.Template_Category = "'Invoice'"
        cTemplate.SelectTemplatesAll()
        ' Each combo is bound right after the select for its own category and before the category
        ' changes for the next one; keep set, select and bind together in that order.
        cboDefaultInvoiceTemplate.DataSource = cTemplate.Templates
        cTemplate.Template_Category = "'Quote'"
        cTemplate.SelectTemplatesAll()
        cboDefaultQuoteTemplate.DataSource = cTemplate.Templates

        cboDefaultPaymentType.DataSource = PaymentTypes()
        cboDefaultPaymentTerms.DataSource = PaymentTerms()

        ' SystemPrinters is called once for each of the four printer combos rather than being
        ' shared through one result.
        cboDefaultInvoicePrinter.DataSource = SystemPrinters()
        cboDefaultStatementPrinter.DataSource = SystemPrinters()
        cboDefaultEnvelopePrinter.DataSource = SystemPrinters()
        cboDefaultQuotePrinter.DataSource = SystemPrinters()

        ' Email hosts are selected once with no filter, unlike the templates and search fields.
        cEmailHosts.SelectEmailHostsAll()
        cboEmailPresets.DataSource = cEmailHosts.EmailHosts

        ' The same helper is reused four times, with table name, select and bind repeated for each
        ' table.
        cSearchField.SearchTable = "'tblCustomers'"
        cSearchField.SelectSearchSettingsAll()
        cboCustomerSearchField.DataSource = cSearchField.SearchFields
        cSearchField.SearchTable = "'tblProducts'"
        cSearchField.SelectSearchSettingsAll()
        cboProductSearchField.DataSource = cSearchField.SearchFields
        cSearchField.SearchTable = "'tblInvoices'"
        cSearchField.SelectSearchSettingsAll()
        cboInvoiceSearchField.DataSource = cSearchField.SearchFields
        ' The designer gives the other three search field combos these members, but not this one.
        cboQuoteSearchField.DisplayMember = "DisplayAs"
        ' ValueMember is set before DataSource, matching the order of the line above, so both
        ' members are in place when the rows arrive. LoadSettings and the save both use Text, so
        ' Q_Search_Field holds whatever text this combo shows.
        cboQuoteSearchField.ValueMember = "SearchField"
        cSearchField.SearchTable = "'tblQuotes'"
        cSearchField.SelectSearchSettingsAll()
        cboQuoteSearchField.DataSource = cSearchField.SearchFields

        ' SearchTypes is called once per search type combo, like SystemPrinters above.
        cboCustomerSearchType.DataSource = SearchTypes()
        cboProductSearchType.DataSource = SearchTypes()
        cboInvoiceSearchType.DataSource = SearchTypes()
        cboQuoteSearchType.DataSource = SearchTypes()

        cboDefaultProductsSortOrder.DataSource = ProductSortOrder()

        ' Must stay last, after every DataSource above has been assigned.
        LoadSettings()
    End Sub

    ''' <summary>
    ''' Reads the settings row into a new csSettings and shows it. The e-mail preset is set before
    ''' the server and port, because choosing a preset fills those two boxes.
    ''' </summary>
    Private Sub LoadSettings()
        ' A fresh csSettings replaces any held by the form; tsbEdit_Click writes into this same
        ' instance and calls its UpdateSettings, so LoadSettings has to have run before a save.
        cSettings = New csSettings
        cSettings.SelectSettings()

        ' Company Information
        txtCompanyName.Text = cSettings.Company_Name
        chkIncludeOnInvoice.Checked = cSettings.Inc_Name
        txtBannerAddress.Text = cSettings.Invoice_Text_Banner
        txtBannerPhone.Text = cSettings.Invoice_Text_Banner2
        txtEnvelopeAddress.Text = cSettings.Envelope_Return_Address
        txtLogoLocation.Text = cSettings.Invoice_Banner
        ' The picture box gets the same path as the text box; saving reads only txtLogoLocation,
        ' so pbLogo just displays the logo.
        pbLogo.ImageLocation = cSettings.Invoice_Banner

        ' System Options
        chkConfirmExit.Checked = cSettings.Confirm_Exit
        ' The box is phrased the opposite way to the stored flag: Check_Updates True leaves the
        ' box unchecked, and the save inverts it back.
        chkDontNotifyUpdates.Checked = Not cSettings.Check_Updates
        ' Numbers are shown with ToString and read back with Val when saving, so the box holds
        ' plain digits.
        txtNextInvoiceNumber.Text = cSettings.Next_Invoice_Number.ToString
        txtNextQuoteNumber.Text = cSettings.Next_Quote_Number.ToString
        txtNextCustomerNumber.Text = cSettings.Next_Customer_Number.ToString
        txtInvoiceNumberPrefix.Text = cSettings.Invoice_Prefix
        txtQuoteNumberPrefix.Text = cSettings.Quote_Prefix
        txtCustomerNumberPrefix.Text = cSettings.Customer_Prefix
        chkRandomInvoiceNumbers.Checked = cSettings.Invoice_Random
        chkRandomQuoteNumbers.Checked = cSettings.Quote_Random
        chkRandomCustomerNumbers.Checked = cSettings.Customer_Random
        txtDateFormat.Text = cSettings.Date_Mask
        chkShowPaidInvOnStatements.Checked = cSettings.Paid_Statements
        chkShowUnpaidInvOnStatements.Checked = cSettings.Unpaid_Statements
        chkShowInvItemOnStatement.Checked = cSettings.Statement_detail
        txtDefaultCountryDefault.Text = cSettings.Default_Country
        chkCustomerPaperInvoice.Checked = cSettings.Cust_Default_Paper_Invoice
        chkCustomerEmailInvoice.Checked = cSettings.Cust_Default_Email_Invoice
        chkCustomerMailingList.Checked = cSettings.Cust_Default_mailing_List
        chkCustomerPenalizeBalanceForward.Checked = cSettings.Cust_Default_Always_Penalize
        chkCustomerAlwaysForwardBalances.Checked = cSettings.Cust_Default_Always_Forward
        chkCustomerTaxExempt.Checked = cSettings.Default_Tax_Exempt
        chkCustomerUpdateFromInvoiceAndQuotes.Checked = cSettings.Customer_Sync
        chkStateAutoSave.Checked = cSettings.Save_State_List
        chkDisableProductsInDropDowns.Checked = cSettings.Disable_Product_Combo
        cboDefaultProductsSortOrder.Text = cSettings.Product_Combo_Sort

        ' Email Settings
        cboEmailPresets.Text = cSettings.SMTP_Preset
        txtEmailSMTPServer.Text = cSettings.Invoice_Email_Server
        ' The port is shown as text and turned back into a number by Val when saving.
        txtEmailServerPort.Text = cSettings.Invoice_Email_Port.ToString
        txtEmailUserName.Text = cSettings.Email_Username
        txtEmailPassword.Text = cSettings.Email_Password
        chkEmailUseSSL.Checked = cSettings.SMTP_SSL
        chkEmailUseCRAM.Checked = cSettings.Use_CRAM
        chkEmailSendInvoiceAsEmail.Checked = cSettings.Email_Format_Embedded
        chkEmailAttachPDFInvoice.Checked = cSettings.Email_Format_PDF
        chkEmailAttachTextInvoice.Checked = cSettings.Email_Format_Text
        chkEmailAttachImageInvoice.Checked = cSettings.Email_Format_Image
        txtEmailInvoiceFrom.Text = cSettings.Invoice_Email_From
        txtEmailInvoiceSubject.Text = cSettings.Invoice_Email_Subject
        ' The email bodies go through HTMLText, not Text, both here and in the save, so their
        ' markup survives the round trip.
        txtEmailInvoiceBody.HTMLText = cSettings.Invoice_Email_Body
        txtEmailQuoteFrom.Text = cSettings.Quote_Email_From
        txtEmailQuoteSubject.Text = cSettings.Quote_Email_Subject
        txtEmailQuoteBody.HTMLText = cSettings.Quote_Email_Body
        txtEmailStatementFrom.Text = cSettings.Statement_Email_From
        txtEmailStatementSubject.Text = cSettings.Statement_Email_Subject
        txtEmailStatementBody.HTMLText = cSettings.Statement_Email_Body

        ' Search Settings
        cboCustomerSearchField.Text = cSettings.C_Search_Field
        cboCustomerSearchType.Text = cSettings.C_Search_Type
        cboProductSearchField.Text = cSettings.P_Search_Field
        cboProductSearchType.Text = cSettings.P_Search_Type
        cboInvoiceSearchField.Text = cSettings.I_Search_Field
        cboInvoiceSearchType.Text = cSettings.I_Search_Type
        cboQuoteSearchField.Text = cSettings.Q_Search_Field
        cboQuoteSearchType.Text = cSettings.Q_Search_Type

        ' Invoice Defaults
        cboDefaultInvoiceTemplate.Text = cSettings.Default_Invoice_Template
        cboDefaultPaymentType.Text = cSettings.Default_Payment_Type
        cboDefaultPaymentTerms.Text = cSettings.Default_Payment_terms
        cboDefaultInvoicePrinter.Text = cSettings.Invoice_Printer
        cboDefaultStatementPrinter.Text = cSettings.Statement_Printer
        cboDefaultEnvelopePrinter.Text = cSettings.Envelope_Printer
        cboDefaultEnvelopeAddress.Text = cSettings.Envelope_Address
        chkPrintAfterPayment.Checked = cSettings.Invoice_Payment_Print
        chkEmailAfterPayment.Checked = cSettings.Invoice_Payment_Email
        chkLinkAddresses.Checked = cSettings.Link_Addresses
        chkUpdateCustomerFromInvoice.Checked = cSettings.Invoice_Save_Customer
        chkPrintDueDates.Checked = cSettings.Print_Due_Dates
        chkDontCreditRecurringInvoice.Checked = cSettings.No_Credit_Use
        txtDefaultInvoiceNote.Text = cSettings.Invoice_Note
        txtInvoiceDisplaySKU.Text = cSettings.SKU_Header
        txtInvoiceDisplayDescription.Text = cSettings.Description_Header
        txtInvoiceDisplayQuantity.Text = cSettings.Quantity_Header
        txtInvoiceDisplayLinePrice.Text = cSettings.Price_Header
        txtInvoiceDisplayLineTotal.Text = cSettings.Total_Header
        txtInvoiceDisplayAccountNumbe.Text = cSettings.Account_Num_Header
        txtInvoiceDisplayDate.Text = cSettings.Date_Header
        txtInvoiceDisplayDueDate.Text = cSettings.Due_Date_Header
        txtInvoiceDisplayBillTo.Text = cSettings.BillTo_Header
        txtInvoiceDisplayShipTo.Text = cSettings.ShipTo_Header
        txtInvoiceDisplaySubTotal.Text = cSettings.Subtotal_Header
        txtInvoiceDisplayTotal.Text = cSettings.Invoice_Total_Header
        txtInvoiceDisplayPayment.Text = cSettings.Payments_Header
        txtInvoiceDisplayBalance.Text = cSettings.Balance_Header
        txtInvoiceDisplayPO.Text = cSettings.PO_Header
        txtInvoiceDisplaySalesRep.Text = cSettings.Sales_Rep_Header
        txtInvoiceDisplayInvoiceNumber.Text = cSettings.Invoice_Num_Header
        txtInvoiceDisplayTerms.Text = cSettings.Terms_Header
        txtInvoiceDisplayPastDue.Text = cSettings.Past_Due_Header
        txtInvoiceDisplayShipping.Text = cSettings.Shipping_Header
        txtInvoiceDisplayLocation.Text = cSettings.Bin_location_Header

        ' Tax Settings
        txtTaxRate1.Text = cSettings.Tax_Rate.ToString
        txtTax1Description.Text = cSettings.Tax_Text
        txtTaxRate2.Text = cSettings.Tax_Rate2.ToString
        txtTax2Description.Text = cSettings.Tax_Text2
        chkTaxShowTax2.Checked = cSettings.Always_Show_Tax2
        chkTaxApplyTax2IncTax1.Checked = cSettings.Apply_Tax2_Tax1
        chkTax1IncShipping.Checked = cSettings.Tax_shipping
        chkTax2IncShipping.Checked = cSettings.Tax_Shipping_Tax2
        chkTaxTotal.Checked = cSettings.Use_Taxable_Total
        chkTaxProductsTaxRate1.Checked = cSettings.Product_Tax_1_Default
        chkTaxProductsTaxRate2.Checked = cSettings.Product_Tax_2_Default
        ' 0 rounds to the nearest cent, 1 always down and 2 always up.
        Select Case cSettings.Round_Setting
            Case 1
                rbTaxRoundDown.Checked = True
            Case 2
                rbTaxRoundUp.Checked = True
            Case Else
                rbTaxNearest100.Checked = True
        End Select

        ' Quote Settings
        cboDefaultQuoteTemplate.Text = cSettings.Default_Quote_Template
        cboDefaultQuotePrinter.Text = cSettings.Quote_Printer
        txtDefaultQuoteNote.Text = cSettings.Default_Quote_Note
        txtQuoteDisplaySKU.Text = cSettings.Quote_SKU_Header
        txtQuoteDisplayDescription.Text = cSettings.Quote_Description_Header
        txtQuoteDisplayQuantity.Text = cSettings.Quote_Quantity_Header
        txtQuoteDisplayLinePrice.Text = cSettings.Quote_Price_Header
        txtQuoteDisplayLineTotal.Text = cSettings.Quote_Line_Total_Header
        txtQuoteDisplayAccountNumbe.Text = cSettings.Quote_Account_Num_Header
        txtQuoteDisplayDate.Text = cSettings.Quote_Date_Header
        txtQuoteDisplayDateValidUntil.Text = cSettings.Quote_Valid_Until_Header
        txtQuoteDisplayQuoteNumber.Text = cSettings.Quote_Num_Header
        txtQuoteDisplaySubTotal.Text = cSettings.Quote_Subtotal_Header
        txtQuoteDisplayTotal.Text = cSettings.Quote_Total_Header
    End Sub

#End Region

#Region "Save"

    ''' <summary>
    ''' Copies every control back into cSettings group by group, mirroring LoadSettings, then calls
    ''' UpdateSettings once; a new setting needs a line here and one in LoadSettings.
    ''' </summary>
    Private Sub tsbEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEdit.Click
        ' Company Information
        cSettings.Company_Name = txtCompanyName.Text
        cSettings.Inc_Name = chkIncludeOnInvoice.Checked
        cSettings.Invoice_Text_Banner = txtBannerAddress.Text
        cSettings.Invoice_Text_Banner2 = txtBannerPhone.Text
        cSettings.Envelope_Return_Address = txtEnvelopeAddress.Text
        cSettings.Invoice_Banner = txtLogoLocation.Text

        ' System Options
        cSettings.Confirm_Exit = chkConfirmExit.Checked
        ' Inverts the box back into the stored flag, so a checked box stores Check_Updates as
        ' False.
        cSettings.Check_Updates = Not chkDontNotifyUpdates.Checked
        ' Val reads only a leading number, so "12ab" saves 12 and an empty box saves 0, with no
        ' prompt to the user.
        cSettings.Next_Invoice_Number = Val(txtNextInvoiceNumber.Text)
        cSettings.Next_Quote_Number = Val(txtNextQuoteNumber.Text)
        cSettings.Next_Customer_Number = Val(txtNextCustomerNumber.Text)
        cSettings.Invoice_Prefix = txtInvoiceNumberPrefix.Text
        cSettings.Quote_Prefix = txtQuoteNumberPrefix.Text
        cSettings.Customer_Prefix = txtCustomerNumberPrefix.Text
        cSettings.Invoice_Random = chkRandomInvoiceNumbers.Checked
        cSettings.Quote_Random = chkRandomQuoteNumbers.Checked
        cSettings.Customer_Random = chkRandomCustomerNumbers.Checked
        cSettings.Date_Mask = txtDateFormat.Text
        cSettings.Paid_Statements = chkShowPaidInvOnStatements.Checked
        cSettings.Unpaid_Statements = chkShowUnpaidInvOnStatements.Checked
        cSettings.Statement_detail = chkShowInvItemOnStatement.Checked
        cSettings.Default_Country = txtDefaultCountryDefault.Text
        cSettings.Cust_Default_Paper_Invoice = chkCustomerPaperInvoice.Checked
        cSettings.Cust_Default_Email_Invoice = chkCustomerEmailInvoice.Checked
        cSettings.Cust_Default_mailing_List = chkCustomerMailingList.Checked
        cSettings.Cust_Default_Always_Penalize = chkCustomerPenalizeBalanceForward.Checked
        cSettings.Cust_Default_Always_Forward = chkCustomerAlwaysForwardBalances.Checked
        cSettings.Default_Tax_Exempt = chkCustomerTaxExempt.Checked
        cSettings.Customer_Sync = chkCustomerUpdateFromInvoiceAndQuotes.Checked
        cSettings.Save_State_List = chkStateAutoSave.Checked
        cSettings.Disable_Product_Combo = chkDisableProductsInDropDowns.Checked
        cSettings.Product_Combo_Sort = cboDefaultProductsSortOrder.Text

        ' Email Settings
        cSettings.SMTP_Preset = cboEmailPresets.Text
        cSettings.Invoice_Email_Server = txtEmailSMTPServer.Text
        ' Val turns the port text back into a number, so "587x" saves 587 and an empty box saves
        ' 0.
        cSettings.Invoice_Email_Port = Val(txtEmailServerPort.Text)
        cSettings.Email_Username = txtEmailUserName.Text
        cSettings.Email_Password = txtEmailPassword.Text
        cSettings.SMTP_SSL = chkEmailUseSSL.Checked
        cSettings.Use_CRAM = chkEmailUseCRAM.Checked
        cSettings.Email_Format_Embedded = chkEmailSendInvoiceAsEmail.Checked
        cSettings.Email_Format_PDF = chkEmailAttachPDFInvoice.Checked
        cSettings.Email_Format_Text = chkEmailAttachTextInvoice.Checked
        cSettings.Email_Format_Image = chkEmailAttachImageInvoice.Checked
        cSettings.Invoice_Email_From = txtEmailInvoiceFrom.Text
        cSettings.Invoice_Email_Subject = txtEmailInvoiceSubject.Text
        ' HTMLText is read so the saved body keeps the markup that LoadSettings put into the
        ' editor.
        cSettings.Invoice_Email_Body = txtEmailInvoiceBody.HTMLText
        cSettings.Quote_Email_From = txtEmailQuoteFrom.Text
        cSettings.Quote_Email_Subject = txtEmailQuoteSubject.Text
        cSettings.Quote_Email_Body = txtEmailQuoteBody.HTMLText
        cSettings.Statement_Email_From = txtEmailStatementFrom.Text
        cSettings.Statement_Email_Subject = txtEmailStatementSubject.Text
        cSettings.Statement_Email_Body = txtEmailStatementBody.HTMLText

        ' Search Settings
        cSettings.C_Search_Field = cboCustomerSearchField.Text
        cSettings.C_Search_Type = cboCustomerSearchType.Text
        cSettings.P_Search_Field = cboProductSearchField.Text
        cSettings.P_Search_Type = cboProductSearchType.Text
        cSettings.I_Search_Field = cboInvoiceSearchField.Text
        cSettings.I_Search_Type = cboInvoiceSearchType.Text
        ' Saves the displayed text of the quote search field combo, the same value LoadSettings
        ' sets through Text.
        cSettings.Q_Search_Field = cboQuoteSearchField.Text
        cSettings.Q_Search_Type = cboQuoteSearchType.Text

        ' Invoice Defaults
        cSettings.Default_Invoice_Template = cboDefaultInvoiceTemplate.Text
        cSettings.Default_Payment_Type = cboDefaultPaymentType.Text
        cSettings.Default_Payment_terms = cboDefaultPaymentTerms.Text
        cSettings.Invoice_Printer = cboDefaultInvoicePrinter.Text
        cSettings.Statement_Printer = cboDefaultStatementPrinter.Text
        cSettings.Envelope_Printer = cboDefaultEnvelopePrinter.Text
        cSettings.Envelope_Address = cboDefaultEnvelopeAddress.Text
        cSettings.Invoice_Payment_Print = chkPrintAfterPayment.Checked
        cSettings.Invoice_Payment_Email = chkEmailAfterPayment.Checked
        cSettings.Link_Addresses = chkLinkAddresses.Checked
        cSettings.Invoice_Save_Customer = chkUpdateCustomerFromInvoice.Checked
        cSettings.Print_Due_Dates = chkPrintDueDates.Checked
        cSettings.No_Credit_Use = chkDontCreditRecurringInvoice.Checked
        cSettings.Invoice_Note = txtDefaultInvoiceNote.Text
        cSettings.SKU_Header = txtInvoiceDisplaySKU.Text
        cSettings.Description_Header = txtInvoiceDisplayDescription.Text
        cSettings.Quantity_Header = txtInvoiceDisplayQuantity.Text
        cSettings.Price_Header = txtInvoiceDisplayLinePrice.Text
        cSettings.Total_Header = txtInvoiceDisplayLineTotal.Text
        cSettings.Account_Num_Header = txtInvoiceDisplayAccountNumbe.Text
        cSettings.Date_Header = txtInvoiceDisplayDate.Text
        cSettings.Due_Date_Header = txtInvoiceDisplayDueDate.Text
        cSettings.BillTo_Header = txtInvoiceDisplayBillTo.Text
        cSettings.ShipTo_Header = txtInvoiceDisplayShipTo.Text
        cSettings.Subtotal_Header = txtInvoiceDisplaySubTotal.Text
        cSettings.Invoice_Total_Header = txtInvoiceDisplayTotal.Text
        cSettings.Payments_Header = txtInvoiceDisplayPayment.Text
        cSettings.Balance_Header = txtInvoiceDisplayBalance.Text
        cSettings.PO_Header = txtInvoiceDisplayPO.Text
        cSettings.Sales_Rep_Header = txtInvoiceDisplaySalesRep.Text
        cSettings.Invoice_Num_Header = txtInvoiceDisplayInvoiceNumber.Text
        cSettings.Terms_Header = txtInvoiceDisplayTerms.Text
        cSettings.Past_Due_Header = txtInvoiceDisplayPastDue.Text
        cSettings.Shipping_Header = txtInvoiceDisplayShipping.Text
        cSettings.Bin_location_Header = txtInvoiceDisplayLocation.Text

        ' Tax Settings
        cSettings.Tax_Rate = Val(txtTaxRate1.Text)
        cSettings.Tax_Text = txtTax1Description.Text
        cSettings.Tax_Rate2 = Val(txtTaxRate2.Text)
        cSettings.Tax_Text2 = txtTax2Description.Text
        cSettings.Always_Show_Tax2 = chkTaxShowTax2.Checked
        cSettings.Apply_Tax2_Tax1 = chkTaxApplyTax2IncTax1.Checked
        cSettings.Tax_shipping = chkTax1IncShipping.Checked
        cSettings.Tax_Shipping_Tax2 = chkTax2IncShipping.Checked
        cSettings.Use_Taxable_Total = chkTaxTotal.Checked
        cSettings.Product_Tax_1_Default = chkTaxProductsTaxRate1.Checked
        cSettings.Product_Tax_2_Default = chkTaxProductsTaxRate2.Checked
        ' Writes back the same codes read at load: down gives 1, up gives 2, and anything else,
        ' including no button checked, gives 0.
        If rbTaxRoundDown.Checked Then
            cSettings.Round_Setting = 1
        ElseIf rbTaxRoundUp.Checked Then
            cSettings.Round_Setting = 2
        Else
            cSettings.Round_Setting = 0
        End If

        ' Quote Settings
        cSettings.Default_Quote_Template = cboDefaultQuoteTemplate.Text
        cSettings.Quote_Printer = cboDefaultQuotePrinter.Text
        cSettings.Default_Quote_Note = txtDefaultQuoteNote.Text
        cSettings.Quote_SKU_Header = txtQuoteDisplaySKU.Text
        cSettings.Quote_Description_Header = txtQuoteDisplayDescription.Text
        cSettings.Quote_Quantity_Header = txtQuoteDisplayQuantity.Text
        cSettings.Quote_Price_Header = txtQuoteDisplayLinePrice.Text
        cSettings.Quote_Line_Total_Header = txtQuoteDisplayLineTotal.Text
        cSettings.Quote_Account_Num_Header = txtQuoteDisplayAccountNumbe.Text
        cSettings.Quote_Date_Header = txtQuoteDisplayDate.Text
        cSettings.Quote_Valid_Until_Header = txtQuoteDisplayDateValidUntil.Text
        cSettings.Quote_Num_Header = txtQuoteDisplayQuoteNumber.Text
        cSettings.Quote_Subtotal_Header = txtQuoteDisplaySubTotal.Text
        cSettings.Quote_Total_Header = txtQuoteDisplayTotal.Text

        ' Every assignment above only changes the in-memory object; this is the single call that
        ' stores them, after all properties are set.
        cSettings.UpdateSettings()

        ' An empty ErrorReturn counts as success and shows nothing; on error the text is shown and
        ' the form stays open with the values still in the controls.
        If cSettings.ErrorReturn <> "" Then
            MessageBox.Show(cSettings.ErrorReturn)
        End If
    End Sub

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        ' Closes without saving; changes not saved through tsbEdit_Click are lost.
        Me.Close()
    End Sub

#End Region

End Class
