/*
 * Keeps one settings record in memory, as a private field for each tblSettings column behind a
 * plain get/set property, and moves it to and from the database through csData. SelectSettings
 * copies the first row from sp_Settings_Select_All into the fields and skips empty columns.
 * UpdateSettings sends every field as a typed parameter to sp_Settings_Update. InsertSettings and
 * DeleteSettings run raw SQL text built by ReturnInsertSettingsSQL and ReturnDeleteSettingsSQL.
 * All methods share the fields, DataOut and ErrorReturn, and copy data-layer failures into
 * ErrorReturn. Because UpdateSettings sends every field, the usual order is to load, change
 * properties, then update.
 */
using System;
using System.Text;
using System.Data;
using System.Globalization;

namespace Settings
{
//************************
    /// <summary>
    /// Settings
    /// </summary>
    public class csSettings
    {

        /// <summary>
        /// This holds the table returned by the last select or insert. It stays null until one of
        /// those calls succeeds.
        /// </summary>
        DataTable dtDataOut = null;

        /// <summary>
        /// This is empty while no error has occurred. Callers check it after each database call,
        /// because the methods report failure through it rather than by throwing.
        /// </summary>
        string sErrorReturn = "";

        /// <summary>
        /// Every string setting starts as an empty string, not null. SelectSettings skips empty
        /// columns, so on a fresh instance a column that is null or empty in the database leaves
        /// its field at "". The insert text then writes that field as a pair of quotes with nothing
        /// between them, '' in the SQL, rather than as NULL.
        /// </summary>
        string sCompany_Name = "";
        string sCompany_Address1 = "";
        string sCompany_Address2 = "";
        string sCompany_City = "";
        string sCompany_State = "";
        /// <summary>
        /// Company_State_Other is a separate text column from Company_State. Each is read, inserted
        /// and updated on its own, and nothing in this class derives one from the other or clears
        /// one when the other is set.
        /// </summary>
        string sCompany_State_Other = "";
        string sCompany_Zip = "";
        string sCompany_Country = "";
        /// <summary>
        /// The phone, fax, e-mail and website values are stored as plain text with no format check,
        /// so any string is kept and saved exactly as given, including an empty one.
        /// </summary>
        string sCompany_Phone = "";
        string sCompany_Fax = "";
        string sCompany_Email = "";
        string sCompany_Website = "";
        /// <summary>
        /// Contact_Name and Invoice_Banner are ordinary text settings. They pass unchanged through
        /// SelectSettings, the insert text and the update parameters, and only a non-empty column
        /// overwrites them on load.
        /// </summary>
        string sContact_Name = "";
        string sInvoice_Banner = "";
        /// <summary>
        /// The search settings come in four Field and Type pairs, held as plain text. None of the
        /// pairs is validated or looked up here. Each value travels as given through the row read,
        /// the quoted insert value and its VarChar update parameter, and the four pairs never
        /// affect one another.
        /// </summary>
        string sC_Search_Field = "";
        string sC_Search_Type = "";
        string sI_Search_Field = "";
        string sI_Search_Type = "";
        string sP_Search_Field = "";
        string sP_Search_Type = "";
        string sQ_Search_Field = "";
        string sQ_Search_Type = "";
        /// <summary>
        /// The invoice e-mail subject, sender and server strings, and the port below, are read,
        /// inserted and updated like any other setting. No code in this class opens a mail
        /// connection with them or checks that they are valid.
        /// </summary>
        string sInvoice_Email_Subject = "";
        string sInvoice_Email_From = "";
        string sInvoice_Email_Server = "";
        /// <summary>
        /// The integer settings are held as Int64 but sent to the update procedure as Int32.
        /// </summary>
        Int64 lInvoice_Email_Port = 0;
        /// <summary>
        /// Max_Customer_Number and Max_Invoice_Number are loaded with Convert.ToInt64. A stored
        /// value such as 5000000000 therefore loads into these fields, but the same value later
        /// stops UpdateSettings at its Convert.ToInt32 call, before any parameter reaches the
        /// database.
        /// </summary>
        Int64 lMax_Customer_Number = 0;
        Int64 lMax_Invoice_Number = 0;
        /// <summary>
        /// Payment_Processor and the CC_ strings that follow are free text. The class neither
        /// checks them against a list nor treats any particular value specially; each is copied
        /// through load, insert and update.
        /// </summary>
        string sPayment_Processor = "";
        string sCC_Username = "";
        /// <summary>
        /// CC_Password is kept as an ordinary string field. It is written into the insert text with
        /// only its single quotes doubled and passed to the update procedure as a VarChar
        /// parameter. The class applies no other change to it on the way in or out.
        /// </summary>
        string sCC_Password = "";
        string sCC_Email = "";
        /// <summary>
        /// CC_AVS_Match, CC_CVV2_Match and CC_Auto_Void_Mismatch are strings, not booleans.
        /// SelectSettings copies their column text as it is instead of parsing it with
        /// Convert.ToBoolean, and the insert quotes them as text.
        /// </summary>
        string sCC_AVS_Match = "";
        string sCC_CVV2_Match = "";
        string sCC_Auto_Void_Mismatch = "";
        /// <summary>
        /// Tax_Rate is a double with no range check. The insert text formats it with the invariant
        /// culture, so 8.25 is written as 8.25 even where the machine culture writes 8,25.
        /// SelectSettings reads it back through the current culture, and UpdateSettings passes the
        /// double itself as a parameter.
        /// </summary>
        double dTax_Rate = 0;
        string sInvoice_Email_Body = "";
        /// <summary>
        /// The bool and Boolean spellings used from here on name the same System.Boolean type, so
        /// mixing them changes neither storage nor conversion. Every flag starts false and stays
        /// false on a fresh instance when its column is null or empty.
        /// </summary>
        bool bText_Invoice = false;
        string sInvoice_Footer = "";
        /// <summary>
        /// The e-mail login pair, Email_Username and Email_Password, is separate from the CC_ login
        /// pair. Each pair has its own columns and parameters, and setting one leaves the other
        /// untouched.
        /// </summary>
        string sEmail_Username = "";
        string sEmail_Password = "";
        bool bCheck_Updates = false;
        /// <summary>
        /// Invoice_Random, Customer_Random and the later Quote_Random are stored flags only. This
        /// class generates no numbers from them and does not look at them when it builds the insert
        /// text or the update parameters.
        /// </summary>
        Boolean bInvoice_Random = false;
        Boolean bCustomer_Random = false;
        Boolean bEmail_Paid_Invoices = false;
        Boolean bEmail_Unpaid_Invoices = false;
        Boolean bAuto_Charge_Cards = false;
        /// <summary>
        /// Invoice_Note, Tax_Text and the two prefixes are stored and returned as given. No prefix
        /// is joined to any number inside this class, so the counters and prefixes are saved as
        /// independent columns.
        /// </summary>
        string sInvoice_Note = "";
        string sTax_Text = "";
        string sInvoice_Prefix = "";
        string sCustomer_Prefix = "";
        /// <summary>
        /// Invoice_Font is plain text. It is not checked against any installed font here, and an
        /// empty value stays empty through a load.
        /// </summary>
        string sInvoice_Font = "";
        bool bInvoice_CC_Email = false;
        bool bInvoice_Payment_Print = false;
        /// <summary>
        /// Date_Mask is kept as raw text. It is not applied to any date in this class, and
        /// SelectSettings does not check that it is a usable format string; whatever the column
        /// holds is copied in.
        /// </summary>
        string sDate_Mask = "";
        string sCC_Partner = "";
        /// <summary>
        /// Invoice_Mode, Email_Type and Email_Type_No_Prompt are free text. No value of them
        /// changes how this class loads or saves the other settings.
        /// </summary>
        string sInvoice_Mode = "";
        string sEmail_Type = "";
        string sEmail_Type_No_Prompt = "";
        string sInvoice_Text_Banner = "";
        /// <summary>
        /// The seven Inc_ flags are independent booleans. Each is inserted, loaded and sent to the
        /// update procedure on its own, and no rule here ties one to another or requires any of
        /// them to be set.
        /// </summary>
        Boolean bInc_Name = false;
        Boolean bInc_Address = false;
        Boolean bInc_Contact = false;
        Boolean bInc_Webpage = false;
        Boolean bInc_Email = false;
        Boolean bInc_Phone = false;
        Boolean bInc_Fax = false;
        Boolean bInvoice_Save_Customer = false;
        /// <summary>
        /// Tax_Rate2 and Tax_Text2 mirror Tax_Rate and Tax_Text and take the same conversions:
        /// invariant-culture text in the insert, current-culture parsing on load, and an unchanged
        /// double parameter on update.
        /// </summary>
        double dTax_Rate2 = 0;
        string sTax_Text2 = "";
        Boolean bAlways_Show_Tax2 =false;
        Boolean bApply_Tax2_Tax1 = false;
        Boolean bTax_shipping = false;
        string sDefault_Invoice_Template = "";
        string sDefault_Payment_Type = "";
        string sEncoding = "";
        string sDefault_Payment_terms = "";
        /// <summary>
        /// The four Email_Format flags are separate booleans. Nothing here stops several of them
        /// from being true at once, or requires one of them to be true.
        /// </summary>
        Boolean bEmail_Format_Text = false;
        Boolean bEmail_Format_Embedded = false;
        Boolean bEmail_Format_PDF = false;
        Boolean bEmail_Format_Image = false;
        /// <summary>
        /// SMTP_Auth_Type is text. It is stored independently of SMTP_SSL and SMTP_Preset, and
        /// setting any one of the three leaves the other two as they were.
        /// </summary>
        string sSMTP_Auth_Type = "";
        string sInvoice_Title = "";
        string sBillTo_Format = "";
        string sShipTo_Format = "";
        /// <summary>
        /// Currency_Symbol is stored text only. No number in this class is formatted with it; the
        /// tax and ship rates are written with the invariant culture whatever this value holds.
        /// </summary>
        string sCurrency_Symbol = "";
        /// <summary>
        /// Default_Ship_Rate is stored as a double, but UpdateSettings converts it to decimal.
        /// Convert.ToDecimal rounds a double to 15 significant digits, so a value of 4.95 reaches
        /// the procedure as exactly 4.95.
        /// </summary>
        double dDefault_Ship_Rate = 0;
        string sDefault_Ship_Option = "";
        string sSKU_Header = "";
        string sDescription_Header = "";
        string sQuantity_Header = "";
        string sPrice_Header = "";
        string sTotal_Header = "";
        string sInvoice_Text_Banner2 = "";
        string sReturn_Receipt = "";
        /// <summary>
        /// The Cust_Default_ flags, like every other boolean here, start false. A null or empty
        /// column leaves them false on a fresh instance, and a loaded instance keeps its previous
        /// value.
        /// </summary>
        Boolean bLink_Addresses = false;
        Boolean bCust_Default_Paper_Invoice = false;
        Boolean bCust_Default_Email_Invoice = false;
        Boolean bCust_Default_mailing_List = false;
        Boolean bCust_Default_Always_Penalize = false;
        Boolean bCust_Default_Always_Forward = false;
        /// <summary>
        /// The field, the property, the insert column, the row read and the update parameter all
        /// use the spelling Ttitle2. Renaming any one of them without the others breaks the
        /// matching column or parameter name.
        /// </summary>
        string sTtitle2 = "";
        Boolean bSave_State_List = false;
        Boolean bAlways_Display_ShipTo = false;
        Boolean bDisable_Product_Combo = false;
        string sDefault_Country = "";
        /// <summary>
        /// Product_Combo_Sort is plain text. It is not parsed or checked here, and it is saved as a
        /// quoted string in the insert.
        /// </summary>
        string sProduct_Combo_Sort = "";
        /// <summary>
        /// SMTP_SSL is an ordinary flag. SMTP_Preset beside it holds text only; this class does not
        /// read tblEmailHosts and does not check the preset against any list.
        /// </summary>
        Boolean bSMTP_SSL = false;
        string sSMTP_Preset = "";
        /// <summary>
        /// The header strings from here to Shipping_Header are plain text. Each travels unchanged
        /// through load, insert and update, and an empty header stays empty unless a caller sets
        /// it.
        /// </summary>
        string sAccount_Num_Header = "";
        string sDate_Header = "";
        string sDue_Date_Header = "";
        string sBillTo_Header = "";
        string sShipTo_Header = "";
        string sSubtotal_Header = "";
        string sInvoice_Total_Header = "";
        string sPayments_Header = "";
        string sBalance_Header = "";
        string sPO_Header = "";
        string sSales_Rep_Header = "";
        string sInvoice_Num_Header = "";
        string sTerms_Header = "";
        string sPast_Due_Header = "";
        string sShipping_Header = "";
        /// <summary>
        /// bStatement_Detail has a capital D, while its property and the column are spelled
        /// Statement_detail. The SQL text and the row read both use the property spelling, so only
        /// this field name differs.
        /// </summary>
        Boolean bDefault_Tax_Exempt = false;
        Boolean bUse_CRAM = false;
        Boolean bStatement_Detail = false;
        /// <summary>
        /// The printer names are stored as text. No printer is looked up or checked in this class.
        /// </summary>
        string sInvoice_Printer = "";
        string sStatement_Printer = "";
        string sStatement_Email_From = "";
        string sStatement_Email_Subject = "";
        string sStatement_Email_Body = "";
        /// <summary>
        /// Past_Due_Grace follows the same pattern as the other integer settings: an Int64 load and
        /// an Int32 update. A value above 2147483647 loads here but cannot be saved through
        /// UpdateSettings.
        /// </summary>
        Int64 lPast_Due_Grace = 0;
        Boolean bTax_Shipping_Tax2 = false;
        Boolean bUse_Taxable_Total = false;
        Boolean bProduct_Tax_1_Default = false;
        Boolean bProduct_Tax_2_Default = false;
        Boolean bUnpaid_Statements = false;
        Boolean bPrint_Due_Dates = false;
        Boolean bNo_Credit_Use = false;
        string sDefault_Quote_Note = "";
        string sDefault_Quote_Template = "";
        /// <summary>
        /// Next_Quote_Number, unlike the other two counters, appears in the insert text as well as
        /// in the load and the update. Nothing in this class increments any of the three; they
        /// change only through their setters or through SelectSettings.
        /// </summary>
        Int64 lNext_Quote_Number = 0;
        Int64 lNext_Invoice_Number = 0;
        Int64 lNext_Customer_Number = 0;
        /// <summary>
        /// Quote_Prefix is text and, like the invoice and customer prefixes, is never joined to a
        /// number here.
        /// </summary>
        string sQuote_Prefix = "";
        Boolean bQuote_Random = false;
        Boolean bCustomer_Sync = false;
        string sQuote_Printer = "";
        string sQuote_Email_From = "";
        string sQuote_Email_Subject = "";
        string sQuote_Email_Body = "";
        /// <summary>
        /// The Quote_ header strings are independent of the invoice headers of the same kind. Each
        /// has its own column and parameter, so changing an invoice header leaves the matching
        /// quote header as it was.
        /// </summary>
        string sQuote_Account_Num_Header = "";
        string sQuote_Date_Header = "";
        string sQuote_Subtotal_Header = "";
        string sQuote_Total_Header = "";
        string sQuote_Num_Header = "";
        string sQuote_Quantity_Header = "";
        string sQuote_SKU_Header = "";
        string sQuote_Description_Header = "";
        string sQuote_Price_Header = "";
        string sQuote_Line_Total_Header = "";
        string sQuote_Title = "";
        string sQuote_Footer = "";
        string sQuote_Valid_Until_Header = "";
        /// <summary>
        /// Quote_Show_Valid_Date and Print_Valid_Until are separate flags. Neither depends on the
        /// other, and each is parsed from True or False text on load.
        /// </summary>
        Boolean bQuote_Show_Valid_Date = false;
        Boolean bPrint_Valid_Until = false;
        /// <summary>
        /// The Late_Fee_ settings mix types. Type, SKU, Name, Desc, Value, From, To and Memo_Item
        /// are strings, and Taxable1, Taxable2 and Apply_Multiple are booleans. Late_Fee_Value is
        /// text, so it is quoted in the insert and never parsed as a number here.
        /// </summary>
        string sLate_Fee_Type = "";
        string sLate_Fee_SKU = "";
        string sLate_Fee_Name = "";
        string sLate_Fee_Desc = "";
        string sLate_Fee_Value = "";
        Boolean bLate_Fee_Taxable1 = false;
        Boolean bLate_Fee_Taxable2 = false;
        string sLate_Fee_From = "";
        string sLate_Fee_To = "";
        Boolean bLate_Fee_Apply_Multiple = false;
        string sLate_Fee_Memo_Item = "";
        string sEnvelope_Printer = "";
        /// <summary>
        /// The envelope address and return address are single text values. Any line breaks in them
        /// are kept as they are, since the only change on the way to the insert text is the
        /// doubling of single quotes.
        /// </summary>
        string sEnvelope_Address = "";
        Boolean bInvoice_Payment_Email = false;
        string sEnvelope_Return_Address = "";
        string sBin_location_Header = "";
        Boolean bPaid_Statements = false;
        /// <summary>
        /// Round_Setting is an Int64 with no range or meaning enforced here. Like the other
        /// integers, it must fit in Int32 to be saved through UpdateSettings.
        /// </summary>
        Int64 lRound_Setting = 0;

        /// <summary>
        /// Confirm_Exit is the last column of the insert and the last flag read before the two
        /// counters in SelectSettings.
        /// </summary>
        Boolean bConfirm_Exit = false;

        //****************************
        public DataTable DataOut
        {
            // DataOut can also be set from outside, but SelectSettings and InsertSettings
            // overwrite it whenever the data layer reports no error. A table assigned here
            // therefore lasts only until the next successful select or insert.
            set { dtDataOut = value; }
            get { return dtDataOut; }
        }
        public String ErrorReturn
        {
            // Assigning an empty string here is the only way the error is cleared. A caller that
            // sets ErrorReturn to "" before a call can then treat any message afterwards as
            // belonging to that call, because the methods copy errors in but never reset them.
            set { sErrorReturn = value; }
            get { return sErrorReturn; }
        }
        //****************************
        public String Company_Name
        {
            // Company_Name also keys DeleteSettings. The delete text reads this field when it is
            // built, so setting the property just before DeleteSettings decides which rows are
            // removed. None of the setters in this class trims or checks its value.
            set { sCompany_Name = value; }
            get { return sCompany_Name; }
        }
        //****************************
        public String Company_Address1
        {
            set { sCompany_Address1 = value; }
            get { return sCompany_Address1; }
        }
        //****************************
        public String Company_Address2
        {
            set { sCompany_Address2 = value; }
            get { return sCompany_Address2; }
        }
        //****************************
        public String Company_City
        {
            set { sCompany_City = value; }
            get { return sCompany_City; }
        }
        //****************************
        public String Company_State
        {
            set { sCompany_State = value; }
            get { return sCompany_State; }
        }
        //****************************
        public String Company_State_Other
        {
            set { sCompany_State_Other = value; }
            get { return sCompany_State_Other; }
        }
        //****************************
        public String Company_Zip
        {
            set { sCompany_Zip = value; }
            get { return sCompany_Zip; }
        }
        //****************************
        public String Company_Country
        {
            set { sCompany_Country = value; }
            get { return sCompany_Country; }
        }
        //****************************
        public String Company_Phone
        {
            set { sCompany_Phone = value; }
            get { return sCompany_Phone; }
        }
        //****************************
        public String Company_Fax
        {
            set { sCompany_Fax = value; }
            get { return sCompany_Fax; }
        }
        //****************************
        public String Company_Email
        {
            set { sCompany_Email = value; }
            get { return sCompany_Email; }
        }
        //****************************
        public String Company_Website
        {
            set { sCompany_Website = value; }
            get { return sCompany_Website; }
        }
        //****************************
        public String Contact_Name
        {
            set { sContact_Name = value; }
            get { return sContact_Name; }
        }
        //****************************
        public String Invoice_Banner
        {
            set { sInvoice_Banner = value; }
            get { return sInvoice_Banner; }
        }
        //****************************
        public String C_Search_Field
        {
            set { sC_Search_Field = value; }
            get { return sC_Search_Field; }
        }
        //****************************
        public String C_Search_Type
        {
            set { sC_Search_Type = value; }
            get { return sC_Search_Type; }
        }
        //****************************
        public String I_Search_Field
        {
            set { sI_Search_Field = value; }
            get { return sI_Search_Field; }
        }
        //****************************
        public String I_Search_Type
        {
            set { sI_Search_Type = value; }
            get { return sI_Search_Type; }
        }
        //****************************
        public String P_Search_Field
        {
            set { sP_Search_Field = value; }
            get { return sP_Search_Field; }
        }
        //****************************
        public String P_Search_Type
        {
            set { sP_Search_Type = value; }
            get { return sP_Search_Type; }
        }
        //****************************
        public String Q_Search_Field
        {
            set { sQ_Search_Field = value; }
            get { return sQ_Search_Field; }
        }
        //****************************
        public String Q_Search_Type
        {
            set { sQ_Search_Type = value; }
            get { return sQ_Search_Type; }
        }
        //****************************
        public String Invoice_Email_Subject
        {
            set { sInvoice_Email_Subject = value; }
            get { return sInvoice_Email_Subject; }
        }
        //****************************
        public String Invoice_Email_From
        {
            set { sInvoice_Email_From = value; }
            get { return sInvoice_Email_From; }
        }
        //****************************
        public String Invoice_Email_Server
        {
            // Invoice_Email_Server and Invoice_Email_Port are independent. Setting the server does
            // not change the port, and neither setter looks at the other.
            set { sInvoice_Email_Server = value; }
            get { return sInvoice_Email_Server; }
        }
        //****************************
        public Int64 Invoice_Email_Port
        {
            // The setter accepts any Int64, for example 0, a negative number or 70000. The value
            // is written to the insert text unchecked, and only the Int32 conversion in
            // UpdateSettings limits its range.
            set { lInvoice_Email_Port = value; }
            get { return lInvoice_Email_Port; }
        }
        //****************************
        public Int64 Max_Customer_Number
        {
            // Max_Customer_Number has no link to Next_Customer_Number in this class. Setting one
            // never adjusts or checks the other.
            set { lMax_Customer_Number = value; }
            get { return lMax_Customer_Number; }
        }
        //****************************
        public Int64 Max_Invoice_Number
        {
            set { lMax_Invoice_Number = value; }
            get { return lMax_Invoice_Number; }
        }
        //****************************
        public String Payment_Processor
        {
            set { sPayment_Processor = value; }
            get { return sPayment_Processor; }
        }
        //****************************
        public String CC_Username
        {
            set { sCC_Username = value; }
            get { return sCC_Username; }
        }
        //****************************
        public String CC_Password
        {
            // The getter returns the stored text unchanged. That is either what SelectSettings
            // loaded from a non-empty column or what a caller set last.
            set { sCC_Password = value; }
            get { return sCC_Password; }
        }
        //****************************
        public String CC_Email
        {
            set { sCC_Email = value; }
            get { return sCC_Email; }
        }
        //****************************
        public String CC_AVS_Match
        {
            set { sCC_AVS_Match = value; }
            get { return sCC_AVS_Match; }
        }
        //****************************
        public String CC_CVV2_Match
        {
            set { sCC_CVV2_Match = value; }
            get { return sCC_CVV2_Match; }
        }
        //****************************
        public String CC_Auto_Void_Mismatch
        {
            set { sCC_Auto_Void_Mismatch = value; }
            get { return sCC_Auto_Void_Mismatch; }
        }
        //****************************
        public double Tax_Rate
        {
            set { dTax_Rate = value; }
            get { return dTax_Rate; }
        }
        //****************************
        public String Invoice_Email_Body
        {
            set { sInvoice_Email_Body = value; }
            get { return sInvoice_Email_Body; }
        }
        //****************************
        public Boolean Text_Invoice
        {
            // Text_Invoice has no link to Email_Format_Text in this class. The two are kept in
            // separate columns, and setting one leaves the other alone.
            set { bText_Invoice = value; }
            get { return bText_Invoice; }
        }
        //****************************
        public String Invoice_Footer
        {
            set { sInvoice_Footer = value; }
            get { return sInvoice_Footer; }
        }
        //****************************
        public String Email_Username
        {
            set { sEmail_Username = value; }
            get { return sEmail_Username; }
        }
        //****************************
        public String Email_Password
        {
            set { sEmail_Password = value; }
            get { return sEmail_Password; }
        }
        //****************************
        public Boolean Check_Updates
        {
            set { bCheck_Updates = value; }
            get { return bCheck_Updates; }
        }
        //****************************
        public Boolean Invoice_Random
        {
            // Setting Invoice_Random changes nothing but this flag; no number or prefix is
            // recomputed here when it changes.
            set { bInvoice_Random = value; }
            get { return bInvoice_Random; }
        }
        //****************************
        public Boolean Customer_Random
        {
            set { bCustomer_Random = value; }
            get { return bCustomer_Random; }
        }
        //****************************
        public Boolean Email_Paid_Invoices
        {
            set { bEmail_Paid_Invoices = value; }
            get { return bEmail_Paid_Invoices; }
        }
        //****************************
        public Boolean Email_Unpaid_Invoices
        {
            set { bEmail_Unpaid_Invoices = value; }
            get { return bEmail_Unpaid_Invoices; }
        }
        //****************************
        public Boolean Auto_Charge_Cards
        {
            set { bAuto_Charge_Cards = value; }
            get { return bAuto_Charge_Cards; }
        }
        //****************************
        public String Invoice_Note
        {
            set { sInvoice_Note = value; }
            get { return sInvoice_Note; }
        }
        //****************************
        public String Tax_Text
        {
            set { sTax_Text = value; }
            get { return sTax_Text; }
        }
        //****************************
        public String Invoice_Prefix
        {
            // Invoice_Prefix is returned exactly as set. No separator is added and no check
            // against Customer_Prefix or Quote_Prefix is made.
            set { sInvoice_Prefix = value; }
            get { return sInvoice_Prefix; }
        }
        //****************************
        public String Customer_Prefix
        {
            set { sCustomer_Prefix = value; }
            get { return sCustomer_Prefix; }
        }
        //****************************
        public String Invoice_Font
        {
            set { sInvoice_Font = value; }
            get { return sInvoice_Font; }
        }
        //****************************
        public Boolean Invoice_CC_Email
        {
            set { bInvoice_CC_Email = value; }
            get { return bInvoice_CC_Email; }
        }
        //****************************
        public Boolean Invoice_Payment_Print
        {
            set { bInvoice_Payment_Print = value; }
            get { return bInvoice_Payment_Print; }
        }
        //****************************
        public String Date_Mask
        {
            // The mask is stored as given. An invalid or empty mask is accepted here without
            // complaint.
            set { sDate_Mask = value; }
            get { return sDate_Mask; }
        }
        //****************************
        public String CC_Partner
        {
            set { sCC_Partner = value; }
            get { return sCC_Partner; }
        }
        //****************************
        public String Invoice_Mode
        {
            set { sInvoice_Mode = value; }
            get { return sInvoice_Mode; }
        }
        //****************************
        public String Email_Type
        {
            set { sEmail_Type = value; }
            get { return sEmail_Type; }
        }
        //****************************
        public String Email_Type_No_Prompt
        {
            set { sEmail_Type_No_Prompt = value; }
            get { return sEmail_Type_No_Prompt; }
        }
        //****************************
        public String Invoice_Text_Banner
        {
            set { sInvoice_Text_Banner = value; }
            get { return sInvoice_Text_Banner; }
        }
        //****************************
        public Boolean Inc_Name
        {
            set { bInc_Name = value; }
            get { return bInc_Name; }
        }
        //****************************
        public Boolean Inc_Address
        {
            set { bInc_Address = value; }
            get { return bInc_Address; }
        }
        //****************************
        public Boolean Inc_Contact
        {
            set { bInc_Contact = value; }
            get { return bInc_Contact; }
        }
        //****************************
        public Boolean Inc_Webpage
        {
            set { bInc_Webpage = value; }
            get { return bInc_Webpage; }
        }
        //****************************
        public Boolean Inc_Email
        {
            set { bInc_Email = value; }
            get { return bInc_Email; }
        }
        //****************************
        public Boolean Inc_Phone
        {
            set { bInc_Phone = value; }
            get { return bInc_Phone; }
        }
        //****************************
        public Boolean Inc_Fax
        {
            set { bInc_Fax = value; }
            get { return bInc_Fax; }
        }
        //****************************
        public Boolean Invoice_Save_Customer
        {
            set { bInvoice_Save_Customer = value; }
            get { return bInvoice_Save_Customer; }
        }
        //****************************
        public double Tax_Rate2
        {
            set { dTax_Rate2 = value; }
            get { return dTax_Rate2; }
        }
        //****************************
        public String Tax_Text2
        {
            set { sTax_Text2 = value; }
            get { return sTax_Text2; }
        }
        //****************************
        public Boolean Always_Show_Tax2
        {
            set { bAlways_Show_Tax2 = value; }
            get { return bAlways_Show_Tax2; }
        }
        //****************************
        public Boolean Apply_Tax2_Tax1
        {
            set { bApply_Tax2_Tax1 = value; }
            get { return bApply_Tax2_Tax1; }
        }
        //****************************
        public Boolean Tax_shipping
        {
            set { bTax_shipping = value; }
            get { return bTax_shipping; }
        }
        //****************************
        public String Default_Invoice_Template
        {
            set { sDefault_Invoice_Template = value; }
            get { return sDefault_Invoice_Template; }
        }
        //****************************
        public String Default_Payment_Type
        {
            set { sDefault_Payment_Type = value; }
            get { return sDefault_Payment_Type; }
        }
        //****************************
        public String Encoding
        {
            // Inside this class the name Encoding refers to this property, which hides
            // System.Text.Encoding from the using directive. Code in this class that needs the
            // framework type has to write System.Text.Encoding in full.
            set { sEncoding = value; }
            get { return sEncoding; }
        }
        //****************************
        public String Default_Payment_terms
        {
            set { sDefault_Payment_terms = value; }
            get { return sDefault_Payment_terms; }
        }
        //****************************
        public String SMTP_Auth_Type
        {
            set { sSMTP_Auth_Type = value; }
            get { return sSMTP_Auth_Type; }
        }
        //****************************
        public String Invoice_Title
        {
            set { sInvoice_Title = value; }
            get { return sInvoice_Title; }
        }
        //****************************
        public String BillTo_Format
        {
            set { sBillTo_Format = value; }
            get { return sBillTo_Format; }
        }
        //****************************
        public String ShipTo_Format
        {
            set { sShipTo_Format = value; }
            get { return sShipTo_Format; }
        }
        //****************************
        public String Currency_Symbol
        {
            // The symbol is stored text and is not used when numbers are written into the insert,
            // which always use the invariant culture.
            set { sCurrency_Symbol = value; }
            get { return sCurrency_Symbol; }
        }
        //****************************
        public double Default_Ship_Rate
        {
            set { dDefault_Ship_Rate = value; }
            get { return dDefault_Ship_Rate; }
        }
        //****************************
        public String Default_Ship_Option
        {
            set { sDefault_Ship_Option = value; }
            get { return sDefault_Ship_Option; }
        }
        //****************************
        public String SKU_Header
        {
            set { sSKU_Header = value; }
            get { return sSKU_Header; }
        }
        //****************************
        public String Description_Header
        {
            set { sDescription_Header = value; }
            get { return sDescription_Header; }
        }
        //****************************
        public String Quantity_Header
        {
            set { sQuantity_Header = value; }
            get { return sQuantity_Header; }
        }
        //****************************
        public String Price_Header
        {
            set { sPrice_Header = value; }
            get { return sPrice_Header; }
        }
        //****************************
        public String Total_Header
        {
            set { sTotal_Header = value; }
            get { return sTotal_Header; }
        }
        //****************************
        public String Invoice_Text_Banner2
        {
            set { sInvoice_Text_Banner2 = value; }
            get { return sInvoice_Text_Banner2; }
        }
        //****************************
        public String Return_Receipt
        {
            set { sReturn_Receipt = value; }
            get { return sReturn_Receipt; }
        }


        //****************************
        public Boolean Email_Format_Text
        {
            set { bEmail_Format_Text = value; }
            get { return bEmail_Format_Text; }
        }
        //****************************
        public Boolean Email_Format_Embedded
        {
            set { bEmail_Format_Embedded = value; }
            get { return bEmail_Format_Embedded; }
        }
        //****************************
        public Boolean Email_Format_PDF
        {
            set { bEmail_Format_PDF = value; }
            get { return bEmail_Format_PDF; }
        }
        //****************************
        public Boolean Email_Format_Image
        {
            set { bEmail_Format_Image = value; }
            get { return bEmail_Format_Image; }
        }
        //****************************
        public String Ttitle2
        {
            set { sTtitle2 = value; }
            get { return sTtitle2; }
        }
        //****************************
        public Boolean Link_Addresses
        {
            set { bLink_Addresses = value; }
            get { return bLink_Addresses; }
        }
        //****************************
        public Boolean Cust_Default_Paper_Invoice
        {
            set { bCust_Default_Paper_Invoice = value; }
            get { return bCust_Default_Paper_Invoice; }
        }
        //****************************
        public Boolean Cust_Default_Email_Invoice
        {
            set { bCust_Default_Email_Invoice = value; }
            get { return bCust_Default_Email_Invoice; }
        }
        //****************************
        public Boolean Cust_Default_mailing_List
        {
            set { bCust_Default_mailing_List = value; }
            get { return bCust_Default_mailing_List; }
        }
        //****************************
        public Boolean Cust_Default_Always_Penalize
        {
            set { bCust_Default_Always_Penalize = value; }
            get { return bCust_Default_Always_Penalize; }
        }
        //****************************
        public Boolean Cust_Default_Always_Forward
        {
            set { bCust_Default_Always_Forward = value; }
            get { return bCust_Default_Always_Forward; }
        }
        //****************************
        public String Default_Country
        {
            set { sDefault_Country = value; }
            get { return sDefault_Country; }
        }
        //****************************
        public Boolean Save_State_List
        {
            set { bSave_State_List = value; }
            get { return bSave_State_List; }
        }
        //****************************
        public Boolean Always_Display_ShipTo
        {
            set { bAlways_Display_ShipTo = value; }
            get { return bAlways_Display_ShipTo; }
        }
        //****************************
        public Boolean Disable_Product_Combo
        {
            set { bDisable_Product_Combo = value; }
            get { return bDisable_Product_Combo; }
        }
        //****************************
        public String Product_Combo_Sort
        {
            set { sProduct_Combo_Sort = value; }
            get { return sProduct_Combo_Sort; }
        }
        //****************************
        public Boolean SMTP_SSL
        {
            // SMTP_SSL is stored on its own. Setting it changes neither SMTP_Auth_Type nor the
            // port.
            set { bSMTP_SSL = value; }
            get { return bSMTP_SSL; }
        }
        //****************************
        public String SMTP_Preset
        {
            // SMTP_Preset is free text. It is not validated against tblEmailHosts or any other
            // source in this class.
            set { sSMTP_Preset = value; }
            get { return sSMTP_Preset; }
        }
        //****************************
        public String Account_Num_Header
        {
            set { sAccount_Num_Header = value; }
            get { return sAccount_Num_Header; }
        }
        //****************************
        public String Date_Header
        {
            set { sDate_Header = value; }
            get { return sDate_Header; }
        }
        //****************************
        public String Due_Date_Header
        {
            set { sDue_Date_Header = value; }
            get { return sDue_Date_Header; }
        }

        //****************************
        public String BillTo_Header
        {
            set { sBillTo_Header = value; }
            get { return sBillTo_Header; }
        }
        //****************************
        public String ShipTo_Header
        {
            set { sShipTo_Header = value; }
            get { return sShipTo_Header; }
        }
        //****************************
        public String Subtotal_Header
        {
            set { sSubtotal_Header = value; }
            get { return sSubtotal_Header; }
        }
        //****************************
        public String Invoice_Total_Header
        {
            set { sInvoice_Total_Header = value; }
            get { return sInvoice_Total_Header; }
        }
        //****************************
        public String Payments_Header
        {
            set { sPayments_Header = value; }
            get { return sPayments_Header; }
        }
        //****************************
        public String Balance_Header
        {
            set { sBalance_Header = value; }
            get { return sBalance_Header; }
        }
        //****************************
        public String PO_Header
        {
            set { sPO_Header = value; }
            get { return sPO_Header; }
        }
        //****************************
        public String Sales_Rep_Header
        {
            set { sSales_Rep_Header = value; }
            get { return sSales_Rep_Header; }
        }
        //****************************
        public String Invoice_Num_Header
        {
            set { sInvoice_Num_Header = value; }
            get { return sInvoice_Num_Header; }
        }
        //****************************
        public String Terms_Header
        {
            set { sTerms_Header = value; }
            get { return sTerms_Header; }
        }
        //****************************
        public String Past_Due_Header
        {
            set { sPast_Due_Header = value; }
            get { return sPast_Due_Header; }
        }
        //****************************
        public String Shipping_Header
        {
            set { sShipping_Header = value; }
            get { return sShipping_Header; }
        }

        //****************************
        public Boolean Default_Tax_Exempt
        {
            set { bDefault_Tax_Exempt = value; }
            get { return bDefault_Tax_Exempt; }
        }
        //****************************
        public Boolean Use_CRAM
        {
            set { bUse_CRAM = value; }
            get { return bUse_CRAM; }
        }
        //****************************
        public Boolean Statement_detail
        {
            // The property name ends in a lowercase d to match the column name used in the insert
            // list and in SelectSettings, while the backing field keeps the capital D.
            set { bStatement_Detail = value; }
            get { return bStatement_Detail; }
        }
        //****************************
        public String Invoice_Printer
        {
            set { sInvoice_Printer = value; }
            get { return sInvoice_Printer; }
        }
        //****************************
        public String Statement_Printer
        {
            set { sStatement_Printer = value; }
            get { return sStatement_Printer; }
        }
        //****************************
        public String Statement_Email_From
        {
            set { sStatement_Email_From = value; }
            get { return sStatement_Email_From; }
        }
        //****************************
        public String Statement_Email_Subject
        {
            set { sStatement_Email_Subject = value; }
            get { return sStatement_Email_Subject; }
        }
        //****************************
        public String Statement_Email_Body
        {
            set { sStatement_Email_Body = value; }
            get { return sStatement_Email_Body; }
        }
        //****************************
        public Int64 Past_Due_Grace
        {
            // Any Int64 is accepted here, but the update later narrows it to Int32.
            set { lPast_Due_Grace = value; }
            get { return lPast_Due_Grace; }
        }
        //****************************
        public Boolean Tax_Shipping_Tax2
        {
            set { bTax_Shipping_Tax2 = value; }
            get { return bTax_Shipping_Tax2; }
        }
        //****************************
        public Boolean Use_Taxable_Total
        {
            set { bUse_Taxable_Total = value; }
            get { return bUse_Taxable_Total; }
        }
        //****************************
        public Boolean Product_Tax_1_Default
        {
            set { bProduct_Tax_1_Default = value; }
            get { return bProduct_Tax_1_Default; }
        }
        //****************************
        public Boolean Product_Tax_2_Default
        {
            set { bProduct_Tax_2_Default = value; }
            get { return bProduct_Tax_2_Default; }
        }
        //****************************
        public Boolean Unpaid_Statements
        {
            set { bUnpaid_Statements = value; }
            get { return bUnpaid_Statements; }
        }
        //****************************
        public Boolean Print_Due_Dates
        {
            set { bPrint_Due_Dates = value; }
            get { return bPrint_Due_Dates; }
        }
        //****************************
        public Boolean No_Credit_Use
        {
            set { bNo_Credit_Use = value; }
            get { return bNo_Credit_Use; }
        }
        //****************************
        public String Default_Quote_Note
        {
            set { sDefault_Quote_Note = value; }
            get { return sDefault_Quote_Note; }
        }
        //****************************
        public String Default_Quote_Template
        {
            set { sDefault_Quote_Template = value; }
            get { return sDefault_Quote_Template; }
        }
        //****************************
        public Int64 Next_Quote_Number
        {
            // The three Next_ counter setters do no arithmetic and no uniqueness check. A counter
            // advances only when a caller sets a new value and then calls UpdateSettings to store
            // it.
            set { lNext_Quote_Number = value; }
            get { return lNext_Quote_Number; }
        }
        //****************************
        public Int64 Next_Invoice_Number
        {
            set { lNext_Invoice_Number = value; }
            get { return lNext_Invoice_Number; }
        }
        //****************************
        public Int64 Next_Customer_Number
        {
            set { lNext_Customer_Number = value; }
            get { return lNext_Customer_Number; }
        }
        //****************************
        public String Quote_Prefix
        {
            set { sQuote_Prefix = value; }
            get { return sQuote_Prefix; }
        }
        //****************************
        public Boolean Quote_Random
        {
            set { bQuote_Random = value; }
            get { return bQuote_Random; }
        }
        //****************************
        public Boolean Customer_Sync
        {
            set { bCustomer_Sync = value; }
            get { return bCustomer_Sync; }
        }
        //****************************
        public String Quote_Printer
        {
            set { sQuote_Printer = value; }
            get { return sQuote_Printer; }
        }
        //****************************
        public String Quote_Email_From
        {
            set { sQuote_Email_From = value; }
            get { return sQuote_Email_From; }
        }
        //****************************
        public String Quote_Email_Subject
        {
            set { sQuote_Email_Subject = value; }
            get { return sQuote_Email_Subject; }
        }
        //****************************
        public String Quote_Email_Body
        {
            set { sQuote_Email_Body = value; }
            get { return sQuote_Email_Body; }
        }
        //****************************
        public String Quote_Account_Num_Header
        {
            set { sQuote_Account_Num_Header = value; }
            get { return sQuote_Account_Num_Header; }
        }
        //****************************
        public String Quote_Date_Header
        {
            set { sQuote_Date_Header = value; }
            get { return sQuote_Date_Header; }
        }
        //****************************
        public String Quote_Subtotal_Header
        {
            set { sQuote_Subtotal_Header = value; }
            get { return sQuote_Subtotal_Header; }
        }
        //****************************
        public String Quote_Total_Header
        {
            set { sQuote_Total_Header = value; }
            get { return sQuote_Total_Header; }
        }
        //****************************
        public String Quote_Num_Header
        {
            set { sQuote_Num_Header = value; }
            get { return sQuote_Num_Header; }
        }
        //****************************
        public String Quote_Quantity_Header
        {
            set { sQuote_Quantity_Header = value; }
            get { return sQuote_Quantity_Header; }
        }
        //****************************
        public String Quote_SKU_Header
        {
            set { sQuote_SKU_Header = value; }
            get { return sQuote_SKU_Header; }
        }
        //****************************
        public String Quote_Description_Header
        {
            set { sQuote_Description_Header = value; }
            get { return sQuote_Description_Header; }
        }
        //****************************
        public String Quote_Price_Header
        {
            set { sQuote_Price_Header = value; }
            get { return sQuote_Price_Header; }
        }
        //****************************
        public String Quote_Line_Total_Header
        {
            set { sQuote_Line_Total_Header = value; }
            get { return sQuote_Line_Total_Header; }
        }
        //****************************
        public String Quote_Title
        {
            set { sQuote_Title = value; }
            get { return sQuote_Title; }
        }
        //****************************
        public String Quote_Footer
        {
            set { sQuote_Footer = value; }
            get { return sQuote_Footer; }
        }
        //****************************
        public String Quote_Valid_Until_Header
        {
            set { sQuote_Valid_Until_Header = value; }
            get { return sQuote_Valid_Until_Header; }
        }
        //****************************
        public Boolean Quote_Show_Valid_Date
        {
            set { bQuote_Show_Valid_Date = value; }
            get { return bQuote_Show_Valid_Date; }
        }
        //****************************
        public Boolean Print_Valid_Until
        {
            set { bPrint_Valid_Until = value; }
            get { return bPrint_Valid_Until; }
        }

        //****************************
        public String Late_Fee_Type
        {
            set { sLate_Fee_Type = value; }
            get { return sLate_Fee_Type; }
        }
        //****************************
        public String Late_Fee_SKU
        {
            set { sLate_Fee_SKU = value; }
            get { return sLate_Fee_SKU; }
        }
        //****************************
        public String Late_Fee_Name
        {
            set { sLate_Fee_Name = value; }
            get { return sLate_Fee_Name; }
        }
        //****************************
        public String Late_Fee_Desc
        {
            set { sLate_Fee_Desc = value; }
            get { return sLate_Fee_Desc; }
        }
        //****************************
        public String Late_Fee_Value
        {
            // Late_Fee_Value is a string, so a value such as 5.00 and a value such as 5% are both
            // stored as given, with no numeric check.
            set { sLate_Fee_Value = value; }
            get { return sLate_Fee_Value; }
        }
        //****************************
        public Boolean Late_Fee_Taxable1
        {
            set { bLate_Fee_Taxable1 = value; }
            get { return bLate_Fee_Taxable1; }
        }
        //****************************
        public Boolean Late_Fee_Taxable2
        {
            set { bLate_Fee_Taxable2 = value; }
            get { return bLate_Fee_Taxable2; }
        }
        //****************************
        public String Late_Fee_From
        {
            // Late_Fee_From and Late_Fee_To are text. They are not parsed as dates or numbers
            // here, and neither is compared with the other.
            set { sLate_Fee_From = value; }
            get { return sLate_Fee_From; }
        }
        //****************************
        public String Late_Fee_To
        {
            set { sLate_Fee_To = value; }
            get { return sLate_Fee_To; }
        }
        //****************************
        public Boolean Late_Fee_Apply_Multiple
        {
            set { bLate_Fee_Apply_Multiple = value; }
            get { return bLate_Fee_Apply_Multiple; }
        }
        //****************************
        public String Late_Fee_Memo_Item
        {
            set { sLate_Fee_Memo_Item = value; }
            get { return sLate_Fee_Memo_Item; }
        }
        //****************************
        public String Envelope_Printer
        {
            set { sEnvelope_Printer = value; }
            get { return sEnvelope_Printer; }
        }
        //****************************
        public String Envelope_Address
        {
            set { sEnvelope_Address = value; }
            get { return sEnvelope_Address; }
        }
        //****************************
        public Boolean Invoice_Payment_Email
        {
            set { bInvoice_Payment_Email = value; }
            get { return bInvoice_Payment_Email; }
        }
        //****************************
        public String Envelope_Return_Address
        {
            set { sEnvelope_Return_Address = value; }
            get { return sEnvelope_Return_Address; }
        }
        //****************************
        public String Bin_location_Header
        {
            set { sBin_location_Header = value; }
            get { return sBin_location_Header; }
        }
        //****************************
        public Boolean Paid_Statements
        {
            set { bPaid_Statements = value; }
            get { return bPaid_Statements; }
        }
        //****************************
        public Int64 Round_Setting
        {
            // Round_Setting accepts any Int64. Its meaning is not interpreted anywhere in this
            // class.
            set { lRound_Setting = value; }
            get { return lRound_Setting; }
        }
        //****************************
        public Boolean Confirm_Exit
        {
            // Confirm_Exit is an ordinary flag. It takes the same True or False round trip as the
            // others.
            set { bConfirm_Exit = value; }
            get { return bConfirm_Exit; }
        }



        //****************************
        private static String EscapeSql(String sValue)
        {
            // A null value becomes an empty string, so the quoted SQL literal is always well
            // formed.
            if (sValue == null) { return ""; }
            // Each single quote is doubled so it stays inside the SQL string literal. For example,
            // Joe's becomes Joe''s, which reads back as Joe's.
            return sValue.Replace("'", "''");
        }

        //****************************
        public String ReturnInsertSettingsSQL
        {
            // This builds a single INSERT statement as text, with every string value passed
            // through EscapeSql. It has no side effects, so reading it twice gives the same text
            // as long as the fields have not changed.
            get
            {
                // The text is built by appending to sSQL, one column or value per statement. The
                // spacing and comma of each fragment are fixed by the literal on its own line.
                String sSQL = "";

                // Each keyword fragment ends in a space so that the next one does not run into it.
                // The first three appends together give "Insert Into tblSettings ( ".
                sSQL = sSQL + "Insert Into ";
                sSQL = sSQL + "tblSettings ";
                sSQL = sSQL + "( ";
                // The first column has no leading comma, and every later entry starts with one. If
                // columns are reordered, whichever entry ends up first must drop its comma, or the
                // list opens with a stray comma.
                sSQL = sSQL + "Company_Name ";
                sSQL = sSQL + ",Company_Address1 ";
                sSQL = sSQL + ",Company_Address2 ";
                sSQL = sSQL + ",Company_City ";
                sSQL = sSQL + ",Company_State ";
                sSQL = sSQL + ",Company_State_Other ";
                sSQL = sSQL + ",Company_Zip ";
                sSQL = sSQL + ",Company_Country ";
                sSQL = sSQL + ",Company_Phone ";
                sSQL = sSQL + ",Company_Fax ";
                sSQL = sSQL + ",Company_Email ";
                sSQL = sSQL + ",Company_Website ";
                sSQL = sSQL + ",Contact_Name ";
                sSQL = sSQL + ",Invoice_Banner ";
                sSQL = sSQL + ",C_Search_Field ";
                sSQL = sSQL + ",C_Search_Type ";
                sSQL = sSQL + ",I_Search_Field ";
                sSQL = sSQL + ",I_Search_Type ";
                sSQL = sSQL + ",P_Search_Field ";
                sSQL = sSQL + ",P_Search_Type ";
                sSQL = sSQL + ",Q_Search_Field ";
                sSQL = sSQL + ",Q_Search_Type ";
                sSQL = sSQL + ",Invoice_Email_Subject ";
                sSQL = sSQL + ",Invoice_Email_From ";
                sSQL = sSQL + ",Invoice_Email_Server ";
                // Invoice_Email_Port is the 26th column. Its value, appended bare just after the
                // server string, is also the 26th entry of the value list; that count is what
                // keeps the two lists aligned.
                sSQL = sSQL + ",Invoice_Email_Port ";
                sSQL = sSQL + ",Max_Customer_Number ";
                sSQL = sSQL + ",Max_Invoice_Number ";
                sSQL = sSQL + ",Payment_Processor ";
                sSQL = sSQL + ",CC_Username ";
                sSQL = sSQL + ",CC_Password ";
                sSQL = sSQL + ",CC_Email ";
                sSQL = sSQL + ",CC_AVS_Match ";
                sSQL = sSQL + ",CC_CVV2_Match ";
                sSQL = sSQL + ",CC_Auto_Void_Mismatch ";
                // Tax_Rate is column 36. It is matched by the invariant-culture double that forms
                // the 36th value.
                sSQL = sSQL + ",Tax_Rate ";
                sSQL = sSQL + ",Invoice_Email_Body ";
                sSQL = sSQL + ",Text_Invoice ";
                sSQL = sSQL + ",Invoice_Footer ";
                sSQL = sSQL + ",Email_Username ";
                sSQL = sSQL + ",Email_Password ";
                sSQL = sSQL + ",Check_Updates ";
                sSQL = sSQL + ",Invoice_Random ";
                sSQL = sSQL + ",Customer_Random ";
                sSQL = sSQL + ",Email_Paid_Invoices ";
                sSQL = sSQL + ",Email_Unpaid_Invoices ";
                sSQL = sSQL + ",Auto_Charge_Cards ";
                sSQL = sSQL + ",Invoice_Note ";
                sSQL = sSQL + ",Tax_Text ";
                sSQL = sSQL + ",Invoice_Prefix ";
                sSQL = sSQL + ",Customer_Prefix ";
                sSQL = sSQL + ",Invoice_Font ";
                sSQL = sSQL + ",Invoice_CC_Email ";
                sSQL = sSQL + ",Invoice_Payment_Print ";
                sSQL = sSQL + ",Date_Mask ";
                sSQL = sSQL + ",CC_Partner ";
                sSQL = sSQL + ",Invoice_Mode ";
                sSQL = sSQL + ",Email_Type ";
                sSQL = sSQL + ",Email_Type_No_Prompt ";
                sSQL = sSQL + ",Invoice_Text_Banner ";
                sSQL = sSQL + ",Inc_Name ";
                sSQL = sSQL + ",Inc_Address ";
                sSQL = sSQL + ",Inc_Contact ";
                sSQL = sSQL + ",Inc_Webpage ";
                sSQL = sSQL + ",Inc_Email ";
                sSQL = sSQL + ",Inc_Phone ";
                sSQL = sSQL + ",Inc_Fax ";
                sSQL = sSQL + ",Invoice_Save_Customer ";
                sSQL = sSQL + ",Tax_Rate2 ";
                sSQL = sSQL + ",Tax_Text2 ";
                sSQL = sSQL + ",Always_Show_Tax2 ";
                sSQL = sSQL + ",Apply_Tax2_Tax1 ";
                sSQL = sSQL + ",Tax_shipping ";
                sSQL = sSQL + ",Default_Invoice_Template ";
                sSQL = sSQL + ",Default_Payment_Type ";
                sSQL = sSQL + ",Encoding ";
                sSQL = sSQL + ",Default_Payment_terms ";
                sSQL = sSQL + ",SMTP_Auth_Type ";
                sSQL = sSQL + ",Invoice_Title ";
                sSQL = sSQL + ",BillTo_Format ";
                sSQL = sSQL + ",ShipTo_Format ";
                sSQL = sSQL + ",Currency_Symbol ";
                sSQL = sSQL + ",Default_Ship_Rate ";
                sSQL = sSQL + ",Default_Ship_Option ";
                sSQL = sSQL + ",SKU_Header ";
                sSQL = sSQL + ",Description_Header ";
                sSQL = sSQL + ",Quantity_Header ";
                sSQL = sSQL + ",Price_Header ";
                sSQL = sSQL + ",Total_Header ";
                sSQL = sSQL + ",Invoice_Text_Banner2 ";
                sSQL = sSQL + ",Return_Receipt ";
                sSQL = sSQL + ",Email_Format_Text ";
                sSQL = sSQL + ",Email_Format_Embedded ";
                sSQL = sSQL + ",Email_Format_PDF ";
                sSQL = sSQL + ",Email_Format_Image ";
                // Ttitle2 is column 96. Its value is the 96th entry, read straight from sTtitle2.
                sSQL = sSQL + ",Ttitle2 ";
                sSQL = sSQL + ",Link_Addresses ";
                sSQL = sSQL + ",Cust_Default_Paper_Invoice ";
                sSQL = sSQL + ",Cust_Default_Email_Invoice ";
                sSQL = sSQL + ",Cust_Default_mailing_List ";
                sSQL = sSQL + ",Cust_Default_Always_Penalize ";
                sSQL = sSQL + ",Cust_Default_Always_Forward ";
                sSQL = sSQL + ",Default_Country ";
                sSQL = sSQL + ",Save_State_List ";
                sSQL = sSQL + ",Always_Display_ShipTo ";
                sSQL = sSQL + ",Disable_Product_Combo ";
                sSQL = sSQL + ",Product_Combo_Sort ";
                sSQL = sSQL + ",SMTP_SSL ";
                sSQL = sSQL + ",SMTP_Preset ";
                sSQL = sSQL + ",Account_Num_Header ";
                sSQL = sSQL + ",Date_Header ";
                sSQL = sSQL + ",Due_Date_Header ";
                sSQL = sSQL + ",BillTo_Header ";
                sSQL = sSQL + ",ShipTo_Header ";
                sSQL = sSQL + ",Subtotal_Header ";
                sSQL = sSQL + ",Invoice_Total_Header ";
                sSQL = sSQL + ",Payments_Header ";
                sSQL = sSQL + ",Balance_Header ";
                sSQL = sSQL + ",PO_Header ";
                sSQL = sSQL + ",Sales_Rep_Header ";
                sSQL = sSQL + ",Invoice_Num_Header ";
                sSQL = sSQL + ",Terms_Header ";
                sSQL = sSQL + ",Past_Due_Header ";
                sSQL = sSQL + ",Shipping_Header ";
                sSQL = sSQL + ",Default_Tax_Exempt ";
                sSQL = sSQL + ",Use_CRAM ";
                // Statement_detail is column 127. Its value is the bare boolean bStatement_Detail,
                // the 127th entry, so the insert writes it as True or False without quotes, while
                // the update sends it as quoted text through a VarChar parameter.
                sSQL = sSQL + ",Statement_detail ";
                sSQL = sSQL + ",Invoice_Printer ";
                sSQL = sSQL + ",Statement_Printer ";
                sSQL = sSQL + ",Statement_Email_From ";
                sSQL = sSQL + ",Statement_Email_Subject ";
                sSQL = sSQL + ",Statement_Email_Body ";
                sSQL = sSQL + ",Past_Due_Grace ";
                sSQL = sSQL + ",Tax_Shipping_Tax2 ";
                sSQL = sSQL + ",Use_Taxable_Total ";
                sSQL = sSQL + ",Product_Tax_1_Default ";
                sSQL = sSQL + ",Product_Tax_2_Default ";
                sSQL = sSQL + ",Unpaid_Statements ";
                sSQL = sSQL + ",Print_Due_Dates ";
                sSQL = sSQL + ",No_Credit_Use ";
                sSQL = sSQL + ",Default_Quote_Note ";
                sSQL = sSQL + ",Default_Quote_Template ";
                // Next_Quote_Number is the only counter column in this list. The new row takes
                // lNext_Quote_Number as it stands when the property is read.
                sSQL = sSQL + ",Next_Quote_Number ";
                sSQL = sSQL + ",Quote_Prefix ";
                sSQL = sSQL + ",Quote_Random ";
                sSQL = sSQL + ",Customer_Sync ";
                sSQL = sSQL + ",Quote_Printer ";
                sSQL = sSQL + ",Quote_Email_From ";
                sSQL = sSQL + ",Quote_Email_Subject ";
                sSQL = sSQL + ",Quote_Email_Body ";
                sSQL = sSQL + ",Quote_Account_Num_Header ";
                sSQL = sSQL + ",Quote_Date_Header ";
                sSQL = sSQL + ",Quote_Subtotal_Header ";
                sSQL = sSQL + ",Quote_Total_Header ";
                sSQL = sSQL + ",Quote_Num_Header ";
                sSQL = sSQL + ",Quote_Quantity_Header ";
                sSQL = sSQL + ",Quote_SKU_Header ";
                sSQL = sSQL + ",Quote_Description_Header ";
                sSQL = sSQL + ",Quote_Price_Header ";
                sSQL = sSQL + ",Quote_Line_Total_Header ";
                sSQL = sSQL + ",Quote_Title ";
                sSQL = sSQL + ",Quote_Footer ";
                sSQL = sSQL + ",Quote_Valid_Until_Header ";
                sSQL = sSQL + ",Quote_Show_Valid_Date ";
                sSQL = sSQL + ",Print_Valid_Until ";
                sSQL = sSQL + ",Late_Fee_Type ";
                sSQL = sSQL + ",Late_Fee_SKU ";
                sSQL = sSQL + ",Late_Fee_Name ";
                sSQL = sSQL + ",Late_Fee_Desc ";
                sSQL = sSQL + ",Late_Fee_Value ";
                sSQL = sSQL + ",Late_Fee_Taxable1 ";
                sSQL = sSQL + ",Late_Fee_Taxable2 ";
                sSQL = sSQL + ",Late_Fee_From ";
                sSQL = sSQL + ",Late_Fee_To ";
                sSQL = sSQL + ",Late_Fee_Apply_Multiple ";
                sSQL = sSQL + ",Late_Fee_Memo_Item ";
                sSQL = sSQL + ",Envelope_Printer ";
                sSQL = sSQL + ",Envelope_Address ";
                sSQL = sSQL + ",Invoice_Payment_Email ";
                sSQL = sSQL + ",Envelope_Return_Address ";
                sSQL = sSQL + ",Bin_location_Header ";
                sSQL = sSQL + ",Paid_Statements ";
                sSQL = sSQL + ",Round_Setting ";
                // Confirm_Exit is the 184th and last column. Its fragment has a space after the
                // comma, which SQL treats the same as the other entries.
                sSQL = sSQL + ", Confirm_Exit ";
                // This closes the column list. Next_Invoice_Number and Next_Customer_Number are
                // not part of this insert; only UpdateSettings and SelectSettings carry them.
                sSQL = sSQL + ")  ";
                // Together with the closing fragment above, this gives ")  Values ( ", so the two
                // keywords stay separated.
                sSQL = sSQL + "Values ";
                sSQL = sSQL + "( ";
                // The column list above and this value list are matched by position only. Any
                // column added, removed or moved in one list must be changed at the same place in
                // the other. If it is not, values land in the wrong columns, or the counts differ
                // and the database rejects the statement.
                sSQL = sSQL + "'" + EscapeSql(Company_Name) + "' ";
                // Each string value is written as a comma, a space, the quoted escaped text and a
                // trailing space. An Address1 of 12 Main St, for example, becomes ", '12 Main St'
                // ".
                sSQL = sSQL + ", '" + EscapeSql(Company_Address1) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Company_Address2) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Company_City) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Company_State) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Company_State_Other) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Company_Zip) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Company_Country) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Company_Phone) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Company_Fax) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Company_Email) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Company_Website) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Contact_Name) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Invoice_Banner) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(C_Search_Field) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(C_Search_Type) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(I_Search_Field) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(I_Search_Type) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(P_Search_Field) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(P_Search_Type) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Q_Search_Field) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Q_Search_Type) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Invoice_Email_Subject) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Invoice_Email_From) + "' ";
                // Invoice_Email_Server is the 25th value, so the port that follows is the 26th,
                // matching the column order.
                sSQL = sSQL + ", '" + EscapeSql(Invoice_Email_Server) + "' ";
                // Numbers are appended bare, with no quotes around them. For example, a port of 25
                // becomes ", 25".
                sSQL = sSQL + ", " + lInvoice_Email_Port;
                // Int64 values become text through string concatenation, which uses the default
                // format with no thousands separators. A value of 100000 is therefore written as
                // 100000.
                sSQL = sSQL + ", " + lMax_Customer_Number;
                sSQL = sSQL + ", " + lMax_Invoice_Number;
                sSQL = sSQL + ", '" + EscapeSql(Payment_Processor) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(CC_Username) + "' ";
                // CC_Password goes through the same quote doubling as every other string. A
                // password such as ab'c is written as 'ab''c', which reads back as ab'c.
                sSQL = sSQL + ", '" + EscapeSql(CC_Password) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(CC_Email) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(CC_AVS_Match) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(CC_CVV2_Match) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(CC_Auto_Void_Mismatch) + "' ";
                // A double is appended through ToString with the invariant culture, so the
                // decimal separator is always a point.
                sSQL = sSQL + ", " + dTax_Rate.ToString(CultureInfo.InvariantCulture);
                // The e-mail body becomes one quoted literal. Line breaks inside it are copied
                // into the SQL text as they are, because EscapeSql changes nothing but single
                // quotes.
                sSQL = sSQL + ", '" + EscapeSql(Invoice_Email_Body) + "' ";
                // A bool is appended as its .NET text, "True" or "False", with no quotes around
                // it. The table's column type has to accept that literal for the insert to run.
                sSQL = sSQL + ", " + bText_Invoice;
                sSQL = sSQL + ", '" + EscapeSql(Invoice_Footer) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Email_Username) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Email_Password) + "' ";
                // Each of these six flags becomes True or False in the text. For example,
                // Check_Updates set to false appends ", False".
                sSQL = sSQL + ", " + bCheck_Updates;
                sSQL = sSQL + ", " + bInvoice_Random;
                sSQL = sSQL + ", " + bCustomer_Random;
                sSQL = sSQL + ", " + bEmail_Paid_Invoices;
                sSQL = sSQL + ", " + bEmail_Unpaid_Invoices;
                sSQL = sSQL + ", " + bAuto_Charge_Cards;
                sSQL = sSQL + ", '" + EscapeSql(Invoice_Note) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Tax_Text) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Invoice_Prefix) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Customer_Prefix) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Invoice_Font) + "' ";
                sSQL = sSQL + ", " + bInvoice_CC_Email;
                sSQL = sSQL + ", " + bInvoice_Payment_Print;
                sSQL = sSQL + ", '" + EscapeSql(Date_Mask) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(CC_Partner) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Invoice_Mode) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Email_Type) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Email_Type_No_Prompt) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Invoice_Text_Banner) + "' ";
                // The seven Inc_ values use the same bare True or False form, in the same order as
                // their columns Inc_Name through Inc_Fax.
                sSQL = sSQL + ", " + bInc_Name;
                sSQL = sSQL + ", " + bInc_Address;
                sSQL = sSQL + ", " + bInc_Contact;
                sSQL = sSQL + ", " + bInc_Webpage;
                sSQL = sSQL + ", " + bInc_Email;
                sSQL = sSQL + ", " + bInc_Phone;
                sSQL = sSQL + ", " + bInc_Fax;
                sSQL = sSQL + ", " + bInvoice_Save_Customer;
                // Tax_Rate2 uses the invariant culture like Tax_Rate. Very small rates are written
                // in exponent form, for example 0.00001 becomes 1E-05, and the statement passes
                // that text to the database as it is.
                sSQL = sSQL + ", " + dTax_Rate2.ToString(CultureInfo.InvariantCulture);
                sSQL = sSQL + ", '" + EscapeSql(Tax_Text2) + "' ";
                sSQL = sSQL + ", " + bAlways_Show_Tax2;
                sSQL = sSQL + ", " + bApply_Tax2_Tax1;
                sSQL = sSQL + ", " + bTax_shipping;
                sSQL = sSQL + ", '" + EscapeSql(Default_Invoice_Template) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Default_Payment_Type) + "' ";
                // Encoding here is the property, not System.Text.Encoding, so EscapeSql receives
                // the text stored in sEncoding.
                sSQL = sSQL + ", '" + EscapeSql(Encoding) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Default_Payment_terms) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(SMTP_Auth_Type) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Invoice_Title) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(BillTo_Format) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(ShipTo_Format) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Currency_Symbol) + "' ";
                // Default_Ship_Rate is written with the invariant culture, so 4.95 becomes 4.95
                // and infinity becomes the word Infinity. Here it is a bare number, while
                // UpdateSettings sends the same value as a decimal parameter.
                sSQL = sSQL + ", " + dDefault_Ship_Rate.ToString(CultureInfo.InvariantCulture);
                sSQL = sSQL + ", '" + EscapeSql(Default_Ship_Option) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(SKU_Header) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Description_Header) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Quantity_Header) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Price_Header) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Total_Header) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Invoice_Text_Banner2) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Return_Receipt) + "' ";
                sSQL = sSQL + ", " + bEmail_Format_Text;
                sSQL = sSQL + ", " + bEmail_Format_Embedded;
                sSQL = sSQL + ", " + bEmail_Format_PDF;
                sSQL = sSQL + ", " + bEmail_Format_Image;
                // From here on, several values are read from the backing fields rather than the
                // properties. Both hold the same value, because every property is a plain get/set
                // over its field.
                sSQL = sSQL + ", '" + EscapeSql(sTtitle2) + "' ";
                sSQL = sSQL + ", " + bLink_Addresses;
                sSQL = sSQL + ", " + bCust_Default_Paper_Invoice;
                sSQL = sSQL + ", " + bCust_Default_Email_Invoice;
                sSQL = sSQL + ", " + bCust_Default_mailing_List;
                sSQL = sSQL + ", " + bCust_Default_Always_Penalize;
                sSQL = sSQL + ", " + bCust_Default_Always_Forward;
                sSQL = sSQL + ", '" + EscapeSql(sDefault_Country) + "' ";
                sSQL = sSQL + ", " + bSave_State_List;
                sSQL = sSQL + ", " + bAlways_Display_ShipTo;
                sSQL = sSQL + ", " + bDisable_Product_Combo;
                sSQL = sSQL + ", '" + EscapeSql(sProduct_Combo_Sort) + "' ";
                sSQL = sSQL + ", " + bSMTP_SSL;
                sSQL = sSQL + ", '" + EscapeSql(sSMTP_Preset) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Account_Num_Header) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Date_Header) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Due_Date_Header) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(BillTo_Header) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(ShipTo_Header) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Subtotal_Header) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Invoice_Total_Header) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Payments_Header) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Balance_Header) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(PO_Header) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Sales_Rep_Header) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Invoice_Num_Header) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Terms_Header) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Past_Due_Header) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(Shipping_Header) + "' ";
                sSQL = sSQL + ", " + bDefault_Tax_Exempt;
                sSQL = sSQL + ", " + bUse_CRAM;
                // bStatement_Detail is the 127th value and matches the Statement_detail column.
                sSQL = sSQL + ", " + bStatement_Detail;
                sSQL = sSQL + ", '" + EscapeSql(sInvoice_Printer) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(sStatement_Printer) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(sStatement_Email_From) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(sStatement_Email_Subject) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(sStatement_Email_Body) + "' ";
                // Past_Due_Grace is appended as a bare Int64. In this text it is not limited to
                // the Int32 range that the update enforces.
                sSQL = sSQL + ", " + lPast_Due_Grace;
                sSQL = sSQL + ", " + bTax_Shipping_Tax2;
                sSQL = sSQL + ", " + bUse_Taxable_Total;
                sSQL = sSQL + ", " + bProduct_Tax_1_Default;
                sSQL = sSQL + ", " + bProduct_Tax_2_Default;
                sSQL = sSQL + ", " + bUnpaid_Statements;
                sSQL = sSQL + ", " + bPrint_Due_Dates;
                sSQL = sSQL + ", " + bNo_Credit_Use;
                sSQL = sSQL + ", '" + EscapeSql(sDefault_Quote_Note) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(sDefault_Quote_Template) + "' ";
                // lNext_Quote_Number is appended bare. The new row gets whatever counter value
                // this object holds at the moment the property is read.
                sSQL = sSQL + ", " + lNext_Quote_Number;
                sSQL = sSQL + ", '" + EscapeSql(sQuote_Prefix) + "' ";
                sSQL = sSQL + ", " + bQuote_Random;
                sSQL = sSQL + ", " + bCustomer_Sync;
                sSQL = sSQL + ", '" + EscapeSql(sQuote_Printer) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(sQuote_Email_From) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(sQuote_Email_Subject) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(sQuote_Email_Body) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(sQuote_Account_Num_Header) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(sQuote_Date_Header) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(sQuote_Subtotal_Header) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(sQuote_Total_Header) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(sQuote_Num_Header) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(sQuote_Quantity_Header) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(sQuote_SKU_Header) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(sQuote_Description_Header) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(sQuote_Price_Header) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(sQuote_Line_Total_Header) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(sQuote_Title) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(sQuote_Footer) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(sQuote_Valid_Until_Header) + "' ";
                sSQL = sSQL + ", " + bQuote_Show_Valid_Date;
                sSQL = sSQL + ", " + bPrint_Valid_Until;
                sSQL = sSQL + ", '" + EscapeSql(sLate_Fee_Type) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(sLate_Fee_SKU) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(sLate_Fee_Name) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(sLate_Fee_Desc) + "' ";
                // Late_Fee_Value is quoted as text, so a value of 5.00 reaches the database as the
                // string '5.00' and not as a number.
                sSQL = sSQL + ", '" + EscapeSql(sLate_Fee_Value) + "' ";
                sSQL = sSQL + ", " + bLate_Fee_Taxable1;
                sSQL = sSQL + ", " + bLate_Fee_Taxable2;
                sSQL = sSQL + ", '" + EscapeSql(sLate_Fee_From) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(sLate_Fee_To) + "' ";
                sSQL = sSQL + ", " + bLate_Fee_Apply_Multiple;
                sSQL = sSQL + ", '" + EscapeSql(sLate_Fee_Memo_Item) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(sEnvelope_Printer) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(sEnvelope_Address) + "' ";
                sSQL = sSQL + ", " + bInvoice_Payment_Email;
                sSQL = sSQL + ", '" + EscapeSql(sEnvelope_Return_Address) + "' ";
                sSQL = sSQL + ", '" + EscapeSql(sBin_location_Header) + "' ";
                sSQL = sSQL + ", " + bPaid_Statements;
                // lRound_Setting is the 183rd value, just before Confirm_Exit.
                sSQL = sSQL + ", " + lRound_Setting;
                // Confirm_Exit is the last column in the list above, so its value must stay last
                // here too. The closing parenthesis follows it.
                sSQL = sSQL + ", " + bConfirm_Exit;
                // The statement ends with the closing parenthesis and a trailing space. No
                // semicolon is added, so the text is a single statement when it is handed to
                // InsertDataVistaDB.
                sSQL = sSQL + ") ";

                // Reading the property returns the full text without running it. InsertSettings is
                // the only method here that executes it.
                return sSQL;
            }
        }
        //****************************
        public String ReturnDeleteSettingsSQL
        {
            // This builds the DELETE text only; DeleteSettings runs it.
            get
            {
                String sSQL = "";


                // The text is built from the field sCompany_Name, so it reflects whatever
                // Company_Name holds when the property is read, not the value it had when the
                // object was loaded.
                sSQL = sSQL + "Delete ";
                // For a Company_Name of Baker's Shop, the finished text reads Delete FROM
                // tblSettings WHERE Company_Name = 'Baker''s Shop'.
                sSQL = sSQL + "FROM tblSettings ";
                // The row to delete is chosen by Company_Name alone. Every row whose name matches
                // this value is removed, and no row is removed if none matches.
                sSQL = sSQL + "WHERE Company_Name = '" + EscapeSql(sCompany_Name) + "'";

                // An empty Company_Name still gives a complete statement, WHERE Company_Name = '',
                // which matches only rows whose name is the empty string.
                return sSQL;
            }
        }
        //****************************
        public void SelectSettings()
        {
            // sSQL only carries the procedure name. FillDataTableVistaDB receives
            // sp_Settings_Select_All through oData.SQL with no parameters, so every call runs the
            // same command.
            string sSQL = "";
            // A new global object is created just to read the connection string for this call.
            GarnoNex.csGlobal oGlobal = new GarnoNex.csGlobal();
            // A new csData for each call means that the command text and result of another method
            // never carry over into this one.
            TaltaTia.csData oData = new TaltaTia.csData();

            // The stored procedure is used in place of inline SQL. The loader below expects every
            // column it names to be present in the result; a missing column makes the row indexer
            // throw an ArgumentException.
            sSQL = "sp_Settings_Select_All";

            // dtRow starts as null and is assigned only when at least one row comes back. It is
            // read only inside that branch, so the null value is never used.
            DataRow dtRow = default(DataRow);
            // oGlobal.Conn is turned into text and handed to the data object before any command is
            // set. The select, insert, delete and update methods all set the connection first in
            // the same way.
            oData.ConnVistaDB = oGlobal.Conn.ToString();
            oData.SQL = sSQL;
            // The outcome of this call is judged only by oData.ErrorReturn being empty. The number
            // of rows returned plays no part in that test.
            oData.FillDataTableVistaDB();

            // An empty ErrorReturn from the data layer is treated as success. Only then is the
            // returned table read.
            if (oData.ErrorReturn == "")
            {
                // DataOut is replaced even when the result has no rows. In that case no field
                // changes and ErrorReturn keeps its value, so a caller can tell that the settings
                // table is empty only through DataOut.Rows.Count.
                dtDataOut = oData.DataOut;
                //Check for data returned
                if (dtDataOut.Rows.Count > 0)
                {

                    // Only the first row is read. Any further rows in the result are ignored,
                    // which fits a table that holds a single settings row.
                    dtRow = dtDataOut.Rows[0];
                    // Set Column Variables from Data Table
                    if ((dtRow["Company_Name"].ToString() != "")) { Company_Name = dtRow["Company_Name"].ToString(); }
                    // A database null turns into "" through ToString(), so null and empty columns
                    // both leave the field at its current value instead of overwriting it. For a
                    // new instance that value is the default: "", 0 or false.
                    if ((dtRow["Company_Address1"].ToString() != "")) { Company_Address1 = dtRow["Company_Address1"].ToString(); }
                    // If any conversion in this block throws, the exception leaves SelectSettings
                    // at once. Fields assigned before the failing column already hold their new
                    // values, later ones keep their old values, and ErrorReturn is not set.
                    if ((dtRow["Company_Address2"].ToString() != "")) { Company_Address2 = dtRow["Company_Address2"].ToString(); }
                    if ((dtRow["Company_City"].ToString() != "")) { Company_City = dtRow["Company_City"].ToString(); }
                    if ((dtRow["Company_State"].ToString() != "")) { Company_State = dtRow["Company_State"].ToString(); }
                    if ((dtRow["Company_State_Other"].ToString() != "")) { Company_State_Other = dtRow["Company_State_Other"].ToString(); }
                    if ((dtRow["Company_Zip"].ToString() != "")) { Company_Zip = dtRow["Company_Zip"].ToString(); }
                    if ((dtRow["Company_Country"].ToString() != "")) { Company_Country = dtRow["Company_Country"].ToString(); }
                    if ((dtRow["Company_Phone"].ToString() != "")) { Company_Phone = dtRow["Company_Phone"].ToString(); }
                    if ((dtRow["Company_Fax"].ToString() != "")) { Company_Fax = dtRow["Company_Fax"].ToString(); }
                    if ((dtRow["Company_Email"].ToString() != "")) { Company_Email = dtRow["Company_Email"].ToString(); }
                    if ((dtRow["Company_Website"].ToString() != "")) { Company_Website = dtRow["Company_Website"].ToString(); }
                    if ((dtRow["Contact_Name"].ToString() != "")) { Contact_Name = dtRow["Contact_Name"].ToString(); }
                    if ((dtRow["Invoice_Banner"].ToString() != "")) { Invoice_Banner = dtRow["Invoice_Banner"].ToString(); }
                    if ((dtRow["C_Search_Field"].ToString() != "")) { C_Search_Field = dtRow["C_Search_Field"].ToString(); }
                    if ((dtRow["C_Search_Type"].ToString() != "")) { C_Search_Type = dtRow["C_Search_Type"].ToString(); }
                    if ((dtRow["I_Search_Field"].ToString() != "")) { I_Search_Field = dtRow["I_Search_Field"].ToString(); }
                    if ((dtRow["I_Search_Type"].ToString() != "")) { I_Search_Type = dtRow["I_Search_Type"].ToString(); }
                    if ((dtRow["P_Search_Field"].ToString() != "")) { P_Search_Field = dtRow["P_Search_Field"].ToString(); }
                    if ((dtRow["P_Search_Type"].ToString() != "")) { P_Search_Type = dtRow["P_Search_Type"].ToString(); }

                    if ((dtRow["Q_Search_Field"].ToString() != "")) { Q_Search_Field = dtRow["Q_Search_Field"].ToString(); }
                    if ((dtRow["Q_Search_Type"].ToString() != "")) { Q_Search_Type = dtRow["Q_Search_Type"].ToString(); }

                    if ((dtRow["Invoice_Email_Subject"].ToString() != "")) { Invoice_Email_Subject = dtRow["Invoice_Email_Subject"].ToString(); }
                    if ((dtRow["Invoice_Email_From"].ToString() != "")) { Invoice_Email_From = dtRow["Invoice_Email_From"].ToString(); }
                    if ((dtRow["Invoice_Email_Server"].ToString() != "")) { Invoice_Email_Server = dtRow["Invoice_Email_Server"].ToString(); }
                    // Convert.ToInt64 parses the column's text form. Text that is not an integer
                    // throws a FormatException, and that exception is not caught here.
                    if ((dtRow["Invoice_Email_Port"].ToString() != "")) { Invoice_Email_Port = Convert.ToInt64(dtRow["Invoice_Email_Port"].ToString()); }
                    if ((dtRow["Max_Customer_Number"].ToString() != "")) { Max_Customer_Number = Convert.ToInt64(dtRow["Max_Customer_Number"].ToString()); }
                    if ((dtRow["Max_Invoice_Number"].ToString() != "")) { Max_Invoice_Number = Convert.ToInt64(dtRow["Max_Invoice_Number"].ToString()); }
                    if ((dtRow["Payment_Processor"].ToString() != "")) { Payment_Processor = dtRow["Payment_Processor"].ToString(); }
                    if ((dtRow["CC_Username"].ToString() != "")) { CC_Username = dtRow["CC_Username"].ToString(); }
                    if ((dtRow["CC_Password"].ToString() != "")) { CC_Password = dtRow["CC_Password"].ToString(); }
                    if ((dtRow["CC_Email"].ToString() != "")) { CC_Email = dtRow["CC_Email"].ToString(); }
                    if ((dtRow["CC_AVS_Match"].ToString() != "")) { CC_AVS_Match = dtRow["CC_AVS_Match"].ToString(); }
                    if ((dtRow["CC_CVV2_Match"].ToString() != "")) { CC_CVV2_Match = dtRow["CC_CVV2_Match"].ToString(); }
                    if ((dtRow["CC_Auto_Void_Mismatch"].ToString() != "")) { CC_Auto_Void_Mismatch = dtRow["CC_Auto_Void_Mismatch"].ToString(); }
                    // When the column comes back as a number, it is turned into text with the
                    // current culture and parsed with the same culture, so a stored 8.25 returns
                    // as 8.25 whether that culture writes a point or a comma.
                    if ((dtRow["Tax_Rate"].ToString() != "")) { Tax_Rate = Convert.ToDouble(dtRow["Tax_Rate"].ToString()); }
                    if ((dtRow["Invoice_Email_Body"].ToString() != "")) { Invoice_Email_Body = dtRow["Invoice_Email_Body"].ToString(); }
                    // Convert.ToBoolean on a string accepts only "True" or "False", ignoring case
                    // and surrounding white space. A stored "1" or "0" throws a FormatException.
                    if ((dtRow["Text_Invoice"].ToString() != "")) { Text_Invoice = Convert.ToBoolean(dtRow["Text_Invoice"].ToString()); }
                    if ((dtRow["Invoice_Footer"].ToString() != "")) { Invoice_Footer = dtRow["Invoice_Footer"].ToString(); }
                    if ((dtRow["Email_Username"].ToString() != "")) { Email_Username = dtRow["Email_Username"].ToString(); }
                    if ((dtRow["Email_Password"].ToString() != "")) { Email_Password = dtRow["Email_Password"].ToString(); }
                    // Each flag from here on is parsed from text in the same way as Text_Invoice.
                    // A null column leaves the flag unchanged instead of resetting it to false.
                    if ((dtRow["Check_Updates"].ToString() != "")) { Check_Updates = Convert.ToBoolean(dtRow["Check_Updates"].ToString()); }
                    if ((dtRow["Invoice_Random"].ToString() != "")) { Invoice_Random = Convert.ToBoolean(dtRow["Invoice_Random"].ToString()); }
                    if ((dtRow["Customer_Random"].ToString() != "")) { Customer_Random = Convert.ToBoolean(dtRow["Customer_Random"].ToString()); }
                    if ((dtRow["Email_Paid_Invoices"].ToString() != "")) { Email_Paid_Invoices = Convert.ToBoolean(dtRow["Email_Paid_Invoices"].ToString()); }
                    if ((dtRow["Email_Unpaid_Invoices"].ToString() != "")) { Email_Unpaid_Invoices = Convert.ToBoolean(dtRow["Email_Unpaid_Invoices"].ToString()); }
                    if ((dtRow["Auto_Charge_Cards"].ToString() != "")) { Auto_Charge_Cards = Convert.ToBoolean(dtRow["Auto_Charge_Cards"].ToString()); }
                    if ((dtRow["Invoice_Note"].ToString() != "")) { Invoice_Note = dtRow["Invoice_Note"].ToString(); }
                    if ((dtRow["Tax_Text"].ToString() != "")) { Tax_Text = dtRow["Tax_Text"].ToString(); }
                    if ((dtRow["Invoice_Prefix"].ToString() != "")) { Invoice_Prefix = dtRow["Invoice_Prefix"].ToString(); }
                    if ((dtRow["Customer_Prefix"].ToString() != "")) { Customer_Prefix = dtRow["Customer_Prefix"].ToString(); }
                    if ((dtRow["Invoice_Font"].ToString() != "")) { Invoice_Font = dtRow["Invoice_Font"].ToString(); }
                    if ((dtRow["Invoice_CC_Email"].ToString() != "")) { Invoice_CC_Email = Convert.ToBoolean(dtRow["Invoice_CC_Email"].ToString()); }
                    if ((dtRow["Invoice_Payment_Print"].ToString() != "")) { Invoice_Payment_Print = Convert.ToBoolean(dtRow["Invoice_Payment_Print"].ToString()); }
                    if ((dtRow["Date_Mask"].ToString() != "")) { Date_Mask = dtRow["Date_Mask"].ToString(); }
                    if ((dtRow["CC_Partner"].ToString() != "")) { CC_Partner = dtRow["CC_Partner"].ToString(); }
                    if ((dtRow["Invoice_Mode"].ToString() != "")) { Invoice_Mode = dtRow["Invoice_Mode"].ToString(); }
                    if ((dtRow["Email_Type"].ToString() != "")) { Email_Type = dtRow["Email_Type"].ToString(); }
                    if ((dtRow["Email_Type_No_Prompt"].ToString() != "")) { Email_Type_No_Prompt = dtRow["Email_Type_No_Prompt"].ToString(); }
                    if ((dtRow["Invoice_Text_Banner"].ToString() != "")) { Invoice_Text_Banner = dtRow["Invoice_Text_Banner"].ToString(); }
                    if ((dtRow["Inc_Name"].ToString() != "")) { Inc_Name = Convert.ToBoolean(dtRow["Inc_Name"].ToString()); }
                    if ((dtRow["Inc_Address"].ToString() != "")) { Inc_Address = Convert.ToBoolean(dtRow["Inc_Address"].ToString()); }
                    if ((dtRow["Inc_Contact"].ToString() != "")) { Inc_Contact = Convert.ToBoolean(dtRow["Inc_Contact"].ToString()); }
                    if ((dtRow["Inc_Webpage"].ToString() != "")) { Inc_Webpage = Convert.ToBoolean(dtRow["Inc_Webpage"].ToString()); }
                    if ((dtRow["Inc_Email"].ToString() != "")) { Inc_Email = Convert.ToBoolean(dtRow["Inc_Email"].ToString()); }
                    if ((dtRow["Inc_Phone"].ToString() != "")) { Inc_Phone = Convert.ToBoolean(dtRow["Inc_Phone"].ToString()); }
                    if ((dtRow["Inc_Fax"].ToString() != "")) { Inc_Fax = Convert.ToBoolean(dtRow["Inc_Fax"].ToString()); }
                    if ((dtRow["Invoice_Save_Customer"].ToString() != "")) { Invoice_Save_Customer = Convert.ToBoolean(dtRow["Invoice_Save_Customer"].ToString()); }
                    // Tax_Rate2 takes the same current-culture round trip as Tax_Rate.
                    if ((dtRow["Tax_Rate2"].ToString() != "")) { Tax_Rate2 = Convert.ToDouble(dtRow["Tax_Rate2"].ToString()); }
                    if ((dtRow["Tax_Text2"].ToString() != "")) { Tax_Text2 = dtRow["Tax_Text2"].ToString(); }
                    if ((dtRow["Always_Show_Tax2"].ToString() != "")) { Always_Show_Tax2 = Convert.ToBoolean(dtRow["Always_Show_Tax2"].ToString()); }
                    if ((dtRow["Apply_Tax2_Tax1"].ToString() != "")) { Apply_Tax2_Tax1 = Convert.ToBoolean(dtRow["Apply_Tax2_Tax1"].ToString()); }
                    if ((dtRow["Tax_shipping"].ToString() != "")) { Tax_shipping = Convert.ToBoolean(dtRow["Tax_shipping"].ToString()); }
                    if ((dtRow["Default_Invoice_Template"].ToString() != "")) { Default_Invoice_Template = dtRow["Default_Invoice_Template"].ToString(); }
                    if ((dtRow["Default_Payment_Type"].ToString() != "")) { Default_Payment_Type = dtRow["Default_Payment_Type"].ToString(); }
                    // On the left side, Encoding resolves to this class's property, so the column
                    // text is stored in sEncoding and System.Text.Encoding is not touched.
                    if ((dtRow["Encoding"].ToString() != "")) { Encoding = dtRow["Encoding"].ToString(); }
                    if ((dtRow["Default_Payment_terms"].ToString() != "")) { Default_Payment_terms = dtRow["Default_Payment_terms"].ToString(); }

                    if ((dtRow["SMTP_Auth_Type"].ToString() != "")) { SMTP_Auth_Type = dtRow["SMTP_Auth_Type"].ToString(); }
                    if ((dtRow["Invoice_Title"].ToString() != "")) { Invoice_Title = dtRow["Invoice_Title"].ToString(); }
                    if ((dtRow["BillTo_Format"].ToString() != "")) { BillTo_Format = dtRow["BillTo_Format"].ToString(); }
                    if ((dtRow["ShipTo_Format"].ToString() != "")) { ShipTo_Format = dtRow["ShipTo_Format"].ToString(); }
                    if ((dtRow["Currency_Symbol"].ToString() != "")) { Currency_Symbol = dtRow["Currency_Symbol"].ToString(); }
                    // Default_Ship_Rate goes from the column value to text and then to a double. A
                    // decimal column holding 4.95 comes back as the double nearest to 4.95.
                    if ((dtRow["Default_Ship_Rate"].ToString() != "")) { Default_Ship_Rate = Convert.ToDouble(dtRow["Default_Ship_Rate"].ToString()); }
                    if ((dtRow["Default_Ship_Option"].ToString() != "")) { Default_Ship_Option = dtRow["Default_Ship_Option"].ToString(); }
                    if ((dtRow["SKU_Header"].ToString() != "")) { SKU_Header = dtRow["SKU_Header"].ToString(); }
                    if ((dtRow["Description_Header"].ToString() != "")) { Description_Header = dtRow["Description_Header"].ToString(); }
                    if ((dtRow["Quantity_Header"].ToString() != "")) { Quantity_Header = dtRow["Quantity_Header"].ToString(); }
                    if ((dtRow["Price_Header"].ToString() != "")) { Price_Header = dtRow["Price_Header"].ToString(); }
                    if ((dtRow["Total_Header"].ToString() != "")) { Total_Header = dtRow["Total_Header"].ToString(); }
                    if ((dtRow["Invoice_Text_Banner2"].ToString() != "")) { Invoice_Text_Banner2 = dtRow["Invoice_Text_Banner2"].ToString(); }
                    if ((dtRow["Return_Receipt"].ToString() != "")) { Return_Receipt = dtRow["Return_Receipt"].ToString(); }
                    if ((dtRow["Email_Format_Text"].ToString() != "")) { Email_Format_Text = Convert.ToBoolean(dtRow["Email_Format_Text"].ToString()); }
                    if ((dtRow["Email_Format_Embedded"].ToString() != "")) { Email_Format_Embedded = Convert.ToBoolean(dtRow["Email_Format_Embedded"].ToString()); }
                    if ((dtRow["Email_Format_PDF"].ToString() != "")) { Email_Format_PDF = Convert.ToBoolean(dtRow["Email_Format_PDF"].ToString()); }
                    if ((dtRow["Email_Format_Image"].ToString() != "")) { Email_Format_Image = Convert.ToBoolean(dtRow["Email_Format_Image"].ToString()); }
                    // The column name Ttitle2 here must match the spelling in the insert list and
                    // in the update parameter.
                    if ((dtRow["Ttitle2"].ToString() != "")) { Ttitle2 = dtRow["Ttitle2"].ToString(); }
                    if ((dtRow["Link_Addresses"].ToString() != "")) { Link_Addresses = Convert.ToBoolean(dtRow["Link_Addresses"].ToString()); }
                    if ((dtRow["Cust_Default_Paper_Invoice"].ToString() != "")) { Cust_Default_Paper_Invoice = Convert.ToBoolean(dtRow["Cust_Default_Paper_Invoice"].ToString()); }
                    if ((dtRow["Cust_Default_Email_Invoice"].ToString() != "")) { Cust_Default_Email_Invoice = Convert.ToBoolean(dtRow["Cust_Default_Email_Invoice"].ToString()); }
                    if ((dtRow["Cust_Default_mailing_List"].ToString() != "")) { Cust_Default_mailing_List = Convert.ToBoolean(dtRow["Cust_Default_mailing_List"].ToString()); }
                    if ((dtRow["Cust_Default_Always_Penalize"].ToString() != "")) { Cust_Default_Always_Penalize = Convert.ToBoolean(dtRow["Cust_Default_Always_Penalize"].ToString()); }
                    if ((dtRow["Cust_Default_Always_Forward"].ToString() != "")) { Cust_Default_Always_Forward = Convert.ToBoolean(dtRow["Cust_Default_Always_Forward"].ToString()); }
                    if ((dtRow["Default_Country"].ToString() != "")) { Default_Country = dtRow["Default_Country"].ToString(); }
                    if ((dtRow["Save_State_List"].ToString() != "")) { Save_State_List = Convert.ToBoolean(dtRow["Save_State_List"].ToString()); }
                    if ((dtRow["Always_Display_ShipTo"].ToString() != "")) { Always_Display_ShipTo = Convert.ToBoolean(dtRow["Always_Display_ShipTo"].ToString()); }
                    if ((dtRow["Disable_Product_Combo"].ToString() != "")) { Disable_Product_Combo = Convert.ToBoolean(dtRow["Disable_Product_Combo"].ToString()); }
                    if ((dtRow["Product_Combo_Sort"].ToString() != "")) { Product_Combo_Sort = dtRow["Product_Combo_Sort"].ToString(); }
                    if ((dtRow["SMTP_SSL"].ToString() != "")) { SMTP_SSL = Convert.ToBoolean(dtRow["SMTP_SSL"].ToString()); }
                    if ((dtRow["SMTP_Preset"].ToString() != "")) { SMTP_Preset = dtRow["SMTP_Preset"].ToString(); }
                    if ((dtRow["Account_Num_Header"].ToString() != "")) { Account_Num_Header = dtRow["Account_Num_Header"].ToString(); }
                    if ((dtRow["Date_Header"].ToString() != "")) { Date_Header = dtRow["Date_Header"].ToString(); }
                    if ((dtRow["Due_Date_Header"].ToString() != "")) { Due_Date_Header = dtRow["Due_Date_Header"].ToString(); }
                    if ((dtRow["BillTo_Header"].ToString() != "")) { BillTo_Header = dtRow["BillTo_Header"].ToString(); }
                    if ((dtRow["ShipTo_Header"].ToString() != "")) { ShipTo_Header = dtRow["ShipTo_Header"].ToString(); }
                    if ((dtRow["Subtotal_Header"].ToString() != "")) { Subtotal_Header = dtRow["Subtotal_Header"].ToString(); }
                    if ((dtRow["Invoice_Total_Header"].ToString() != "")) { Invoice_Total_Header = dtRow["Invoice_Total_Header"].ToString(); }
                    if ((dtRow["Payments_Header"].ToString() != "")) { Payments_Header = dtRow["Payments_Header"].ToString(); }
                    if ((dtRow["Balance_Header"].ToString() != "")) { Balance_Header = dtRow["Balance_Header"].ToString(); }
                    if ((dtRow["PO_Header"].ToString() != "")) { PO_Header = dtRow["PO_Header"].ToString(); }
                    if ((dtRow["Sales_Rep_Header"].ToString() != "")) { Sales_Rep_Header = dtRow["Sales_Rep_Header"].ToString(); }
                    if ((dtRow["Invoice_Num_Header"].ToString() != "")) { Invoice_Num_Header = dtRow["Invoice_Num_Header"].ToString(); }
                    if ((dtRow["Terms_Header"].ToString() != "")) { Terms_Header = dtRow["Terms_Header"].ToString(); }
                    if ((dtRow["Past_Due_Header"].ToString() != "")) { Past_Due_Header = dtRow["Past_Due_Header"].ToString(); }
                    if ((dtRow["Shipping_Header"].ToString() != "")) { Shipping_Header = dtRow["Shipping_Header"].ToString(); }
                    if ((dtRow["Default_Tax_Exempt"].ToString() != "")) { Default_Tax_Exempt = Convert.ToBoolean(dtRow["Default_Tax_Exempt"].ToString()); }
                    if ((dtRow["Use_CRAM"].ToString() != "")) { Use_CRAM = Convert.ToBoolean(dtRow["Use_CRAM"].ToString()); }
                    // Statement_detail is read back as a bool, although UpdateSettings sends it as
                    // the text "True" or "False". Convert.ToBoolean parses either form.
                    if ((dtRow["Statement_detail"].ToString() != "")) { Statement_detail = Convert.ToBoolean(dtRow["Statement_detail"].ToString()); }
                    if ((dtRow["Invoice_Printer"].ToString() != "")) { Invoice_Printer = dtRow["Invoice_Printer"].ToString(); }
                    if ((dtRow["Statement_Printer"].ToString() != "")) { Statement_Printer = dtRow["Statement_Printer"].ToString(); }
                    if ((dtRow["Statement_Email_From"].ToString() != "")) { Statement_Email_From = dtRow["Statement_Email_From"].ToString(); }
                    if ((dtRow["Statement_Email_Subject"].ToString() != "")) { Statement_Email_Subject = dtRow["Statement_Email_Subject"].ToString(); }
                    if ((dtRow["Statement_Email_Body"].ToString() != "")) { Statement_Email_Body = dtRow["Statement_Email_Body"].ToString(); }
                    // Past_Due_Grace is loaded as Int64, so it can hold a value that the update's
                    // Int32 conversion would reject.
                    if ((dtRow["Past_Due_Grace"].ToString() != "")) { Past_Due_Grace = Convert.ToInt64(dtRow["Past_Due_Grace"].ToString()); }
                    if ((dtRow["Tax_Shipping_Tax2"].ToString() != "")) { Tax_Shipping_Tax2 = Convert.ToBoolean(dtRow["Tax_Shipping_Tax2"].ToString()); }
                    if ((dtRow["Use_Taxable_Total"].ToString() != "")) { Use_Taxable_Total = Convert.ToBoolean(dtRow["Use_Taxable_Total"].ToString()); }
                    if ((dtRow["Product_Tax_1_Default"].ToString() != "")) { Product_Tax_1_Default = Convert.ToBoolean(dtRow["Product_Tax_1_Default"].ToString()); }
                    if ((dtRow["Product_Tax_2_Default"].ToString() != "")) { Product_Tax_2_Default = Convert.ToBoolean(dtRow["Product_Tax_2_Default"].ToString()); }
                    if ((dtRow["Unpaid_Statements"].ToString() != "")) { Unpaid_Statements = Convert.ToBoolean(dtRow["Unpaid_Statements"].ToString()); }
                    if ((dtRow["Print_Due_Dates"].ToString() != "")) { Print_Due_Dates = Convert.ToBoolean(dtRow["Print_Due_Dates"].ToString()); }
                    if ((dtRow["No_Credit_Use"].ToString() != "")) { No_Credit_Use = Convert.ToBoolean(dtRow["No_Credit_Use"].ToString()); }
                    if ((dtRow["Default_Quote_Note"].ToString() != "")) { Default_Quote_Note = dtRow["Default_Quote_Note"].ToString(); }
                    if ((dtRow["Default_Quote_Template"].ToString() != "")) { Default_Quote_Template = dtRow["Default_Quote_Template"].ToString(); }
                    // Next_Quote_Number follows the same empty-column rule, so a null counter
                    // leaves the current value in place rather than setting it to zero.
                    if ((dtRow["Next_Quote_Number"].ToString() != "")) { Next_Quote_Number = Convert.ToInt64(dtRow["Next_Quote_Number"].ToString()); }
                    if ((dtRow["Quote_Prefix"].ToString() != "")) { Quote_Prefix = dtRow["Quote_Prefix"].ToString(); }
                    if ((dtRow["Quote_Random"].ToString() != "")) { Quote_Random = Convert.ToBoolean(dtRow["Quote_Random"].ToString()); }
                    if ((dtRow["Customer_Sync"].ToString() != "")) { Customer_Sync = Convert.ToBoolean(dtRow["Customer_Sync"].ToString()); }

                    if ((dtRow["Quote_Printer"].ToString() != "")) { Quote_Printer = dtRow["Quote_Printer"].ToString(); }
                    if ((dtRow["Quote_Email_From"].ToString() != "")) { Quote_Email_From = dtRow["Quote_Email_From"].ToString(); }
                    if ((dtRow["Quote_Email_Subject"].ToString() != "")) { Quote_Email_Subject = dtRow["Quote_Email_Subject"].ToString(); }
                    if ((dtRow["Quote_Email_Body"].ToString() != "")) { Quote_Email_Body = dtRow["Quote_Email_Body"].ToString(); }

                    if ((dtRow["Quote_Account_Num_Header"].ToString() != "")) { Quote_Account_Num_Header = dtRow["Quote_Account_Num_Header"].ToString(); }
                    if ((dtRow["Quote_Date_Header"].ToString() != "")) { Quote_Date_Header = dtRow["Quote_Date_Header"].ToString(); }
                    if ((dtRow["Quote_Subtotal_Header"].ToString() != "")) { Quote_Subtotal_Header = dtRow["Quote_Subtotal_Header"].ToString(); }
                    if ((dtRow["Quote_Total_Header"].ToString() != "")) { Quote_Total_Header = dtRow["Quote_Total_Header"].ToString(); }
                    if ((dtRow["Quote_Num_Header"].ToString() != "")) { Quote_Num_Header = dtRow["Quote_Num_Header"].ToString(); }
                    if ((dtRow["Quote_Quantity_Header"].ToString() != "")) { Quote_Quantity_Header = dtRow["Quote_Quantity_Header"].ToString(); }
                    if ((dtRow["Quote_SKU_Header"].ToString() != "")) { Quote_SKU_Header = dtRow["Quote_SKU_Header"].ToString(); }
                    if ((dtRow["Quote_Description_Header"].ToString() != "")) { Quote_Description_Header = dtRow["Quote_Description_Header"].ToString(); }
                    if ((dtRow["Quote_Price_Header"].ToString() != "")) { Quote_Price_Header = dtRow["Quote_Price_Header"].ToString(); }
                    if ((dtRow["Quote_Line_Total_Header"].ToString() != "")) { Quote_Line_Total_Header = dtRow["Quote_Line_Total_Header"].ToString(); }
                    if ((dtRow["Quote_Title"].ToString() != "")) { Quote_Title = dtRow["Quote_Title"].ToString(); }
                    if ((dtRow["Quote_Footer"].ToString() != "")) { Quote_Footer = dtRow["Quote_Footer"].ToString(); }
                    if ((dtRow["Quote_Valid_Until_Header"].ToString() != "")) { Quote_Valid_Until_Header = dtRow["Quote_Valid_Until_Header"].ToString(); }
                    if ((dtRow["Quote_Show_Valid_Date"].ToString() != "")) { Quote_Show_Valid_Date = Convert.ToBoolean(dtRow["Quote_Show_Valid_Date"].ToString()); }
                    if ((dtRow["Print_Valid_Until"].ToString() != "")) { Print_Valid_Until = Convert.ToBoolean(dtRow["Print_Valid_Until"].ToString()); }

                    if ((dtRow["Late_Fee_Type"].ToString() != "")) { Late_Fee_Type = dtRow["Late_Fee_Type"].ToString(); }
                    if ((dtRow["Late_Fee_SKU"].ToString() != "")) { Late_Fee_SKU = dtRow["Late_Fee_SKU"].ToString(); }
                    if ((dtRow["Late_Fee_Name"].ToString() != "")) { Late_Fee_Name = dtRow["Late_Fee_Name"].ToString(); }
                    if ((dtRow["Late_Fee_Desc"].ToString() != "")) { Late_Fee_Desc = dtRow["Late_Fee_Desc"].ToString(); }
                    // Late_Fee_Value is copied as text, so a stored 5.00 stays the string 5.00.
                    if ((dtRow["Late_Fee_Value"].ToString() != "")) { Late_Fee_Value = dtRow["Late_Fee_Value"].ToString(); }
                    if ((dtRow["Late_Fee_Taxable1"].ToString() != "")) { Late_Fee_Taxable1 = Convert.ToBoolean(dtRow["Late_Fee_Taxable1"].ToString()); }
                    if ((dtRow["Late_Fee_Taxable2"].ToString() != "")) { Late_Fee_Taxable2 = Convert.ToBoolean(dtRow["Late_Fee_Taxable2"].ToString()); }
                    if ((dtRow["Late_Fee_From"].ToString() != "")) { Late_Fee_From = dtRow["Late_Fee_From"].ToString(); }
                    if ((dtRow["Late_Fee_To"].ToString() != "")) { Late_Fee_To = dtRow["Late_Fee_To"].ToString(); }
                    if ((dtRow["Late_Fee_Apply_Multiple"].ToString() != "")) { Late_Fee_Apply_Multiple = Convert.ToBoolean(dtRow["Late_Fee_Apply_Multiple"].ToString()); }
                    if ((dtRow["Late_Fee_Memo_Item"].ToString() != "")) { Late_Fee_Memo_Item = dtRow["Late_Fee_Memo_Item"].ToString(); }
                    if ((dtRow["Envelope_Printer"].ToString() != "")) { Envelope_Printer = dtRow["Envelope_Printer"].ToString(); }
                    if ((dtRow["Envelope_Address"].ToString() != "")) { Envelope_Address = dtRow["Envelope_Address"].ToString(); }
                    if ((dtRow["Invoice_Payment_Email"].ToString() != "")) { Invoice_Payment_Email = Convert.ToBoolean(dtRow["Invoice_Payment_Email"].ToString()); }
                    if ((dtRow["Envelope_Return_Address"].ToString() != "")) { Envelope_Return_Address = dtRow["Envelope_Return_Address"].ToString(); }
                    if ((dtRow["Bin_location_Header"].ToString() != "")) { Bin_location_Header = dtRow["Bin_location_Header"].ToString(); }
                    if ((dtRow["Paid_Statements"].ToString() != "")) { Paid_Statements = Convert.ToBoolean(dtRow["Paid_Statements"].ToString()); }
                    if ((dtRow["Round_Setting"].ToString() != "")) { Round_Setting = Convert.ToInt64(dtRow["Round_Setting"].ToString()); }
                    // Confirm_Exit is parsed like the other flags, so the stored value must read
                    // as True or False.
                    if ((dtRow["Confirm_Exit"].ToString() != "")) { Confirm_Exit = Convert.ToBoolean(dtRow["Confirm_Exit"].ToString()); }
                    // The two counters are read last, but the order does not matter because each
                    // assignment is independent of the others.
                    if ((dtRow["Next_Invoice_Number"].ToString() != "")) { Next_Invoice_Number = Convert.ToInt64(dtRow["Next_Invoice_Number"].ToString()); }
                    // This column is read even though ReturnInsertSettingsSQL never writes it. A
                    // row created by InsertSettings therefore comes back with whatever the table
                    // supplies for it, and a null there leaves the field unchanged.
                    if ((dtRow["Next_Customer_Number"].ToString() != "")) { Next_Customer_Number = Convert.ToInt64(dtRow["Next_Customer_Number"].ToString()); }
                }
            }
            // ErrorReturn is only ever set here, never cleared. After one failure, a later
            // successful call still leaves the old message in place unless the caller resets it.
            if (oData.ErrorReturn != "")
            {

                // The message is overwritten, not appended, so only the text of the latest failure
                // remains.
                ErrorReturn = oData.ErrorReturn;

            }
            // Setting the reference to null releases nothing beyond the local reference. The data
            // object's own lifetime is handled inside csData.
            oData = null;
        }
        //****************************
        public void InsertSettings()
        {
            string sSQL = "";
            GarnoNex.csGlobal oGlobal = new GarnoNex.csGlobal();
            TaltaTia.csData oData = new TaltaTia.csData();

            // The SQL text is taken from the property at call time, so it reflects the current
            // field values.
            sSQL = ReturnInsertSettingsSQL;

            // The connection is set before the SQL text is assigned and before InsertDataVistaDB
            // runs.
            oData.ConnVistaDB = oGlobal.Conn.ToString();
            // The whole statement is passed as text with no parameters. All quoting of values has
            // already happened in ReturnInsertSettingsSQL.
            oData.SQL = sSQL;
            // InsertSettings does not look for an existing row first, so each successful call runs
            // one more INSERT. SelectSettings later reads only the first row of whatever its
            // procedure returns.
            oData.InsertDataVistaDB();

            // Only one branch runs. On failure, ErrorReturn is copied and DataOut keeps its
            // previous table; on success, DataOut is replaced and ErrorReturn is left as it was.
            if (oData.ErrorReturn != "")
            {

                ErrorReturn = oData.ErrorReturn;
            }
            else
            {
                // The table is taken from the data layer only when no error was reported.
                dtDataOut = oData.DataOut;
                //Check for data returned
                if (dtDataOut.Rows.Count > 0)
                {
                }

            }
            oData = null;
        }
        //****************************
        public void DeleteSettings()
        {
            // Deletion goes through UpdateDataVistaDB, the same non-query path used for update
            // statements.
            string sSQL = ReturnDeleteSettingsSQL;
            // The delete text has already been fixed from Company_Name by the line above, before
            // the data objects are created.
            GarnoNex.csGlobal oGlobal = new GarnoNex.csGlobal();
            TaltaTia.csData oData = new TaltaTia.csData();

            oData.ConnVistaDB = oGlobal.Conn.ToString();
            // The delete runs as raw text, so the WHERE value relies on EscapeSql having doubled
            // any quote in Company_Name.
            oData.SQL = sSQL;
            // DeleteSettings leaves every field of this object as it was. After a delete the
            // object still holds the old settings, so a later InsertSettings or UpdateSettings
            // sends them again.
            oData.UpdateDataVistaDB();

            if (oData.ErrorReturn != "")
            {

                // As in SelectSettings, the error is copied but an earlier error is never cleared.
                ErrorReturn = oData.ErrorReturn;
            }
            oData = null;
        }
        //****************************
        public void UpdateSettings()
        {

            // The connection string comes from csGlobal.Conn, the same source used by select,
            // insert and delete.
            GarnoNex.csGlobal oGlobal = new GarnoNex.csGlobal();
            // Each call creates its own csGlobal and csData, so no connection or command state is
            // shared between calls on this object.
            TaltaTia.csData oData = new TaltaTia.csData();

            // The connection string is set before SetCommandUpdate and before any parameter is
            // added.
            oData.ConnVistaDB = oGlobal.Conn.ToString();
            // The update runs through a stored procedure with typed parameters. Because of this,
            // string values here need no quote escaping, unlike the insert text.
            oData.SetCommandUpdate("sp_Settings_Update");
            // Create Parameters
            oData.SetParameterVarChar("@Company_Name", Company_Name);
            // The string parameters take the property values as they stand. A property set to null
            // is handed to SetParameterVarChar unchanged, unlike the insert, where EscapeSql turns
            // null into an empty string.
            oData.SetParameterVarChar("@Company_Address1", Company_Address1);
            oData.SetParameterVarChar("@Company_Address2", Company_Address2);
            oData.SetParameterVarChar("@Company_City", Company_City);
            oData.SetParameterVarChar("@Company_State", Company_State);
            oData.SetParameterVarChar("@Company_State_Other", Company_State_Other);
            oData.SetParameterVarChar("@Company_Zip", Company_Zip);
            oData.SetParameterVarChar("@Company_Country", Company_Country);
            oData.SetParameterVarChar("@Company_Phone", Company_Phone);
            oData.SetParameterVarChar("@Company_Fax", Company_Fax);
            oData.SetParameterVarChar("@Company_Email", Company_Email);
            oData.SetParameterVarChar("@Company_Website", Company_Website);
            oData.SetParameterVarChar("@Contact_Name", Contact_Name);
            oData.SetParameterVarChar("@Invoice_Banner", Invoice_Banner);
            oData.SetParameterVarChar("@C_Search_Field", C_Search_Field);
            oData.SetParameterVarChar("@C_Search_Type", C_Search_Type);
            oData.SetParameterVarChar("@I_Search_Field", I_Search_Field);
            oData.SetParameterVarChar("@I_Search_Type", I_Search_Type);
            oData.SetParameterVarChar("@P_Search_Field", P_Search_Field);
            oData.SetParameterVarChar("@P_Search_Type", P_Search_Type);
            oData.SetParameterVarChar("@Q_Search_Field", Q_Search_Field);
            oData.SetParameterVarChar("@Q_Search_Type", Q_Search_Type);
            oData.SetParameterVarChar("@Invoice_Email_Subject", Invoice_Email_Subject);
            oData.SetParameterVarChar("@Invoice_Email_From", Invoice_Email_From);
            oData.SetParameterVarChar("@Invoice_Email_Server", Invoice_Email_Server);
            // Convert.ToInt32 throws an OverflowException when the Int64 value is outside the
            // Int32 range. For example, 3000000000 fails, while 2147483647 passes. The same
            // applies to every SetParameterInt call below.
            oData.SetParameterInt("@Invoice_Email_Port", Convert.ToInt32(lInvoice_Email_Port));
            // Max_Customer_Number, like Invoice_Email_Port, is narrowed to Int32 here. A value
            // loaded as 2147483648 stops the method at this line before anything reaches the
            // database.
            oData.SetParameterInt("@Max_Customer_Number", Convert.ToInt32(lMax_Customer_Number));
            oData.SetParameterInt("@Max_Invoice_Number", Convert.ToInt32(lMax_Invoice_Number));
            oData.SetParameterVarChar("@Payment_Processor", Payment_Processor);
            oData.SetParameterVarChar("@CC_Username", CC_Username);
            oData.SetParameterVarChar("@CC_Password", CC_Password);
            oData.SetParameterVarChar("@CC_Email", CC_Email);
            oData.SetParameterVarChar("@CC_AVS_Match", CC_AVS_Match);
            oData.SetParameterVarChar("@CC_CVV2_Match", CC_CVV2_Match);
            oData.SetParameterVarChar("@CC_Auto_Void_Mismatch", CC_Auto_Void_Mismatch);
            oData.SetParameterDouble("@Tax_Rate", Convert.ToDouble(dTax_Rate));
            oData.SetParameterVarChar("@Invoice_Email_Body", Invoice_Email_Body);
            // Convert.ToBoolean of a bool returns the same value. Here and on every
            // SetParameterBit line, the call only passes the field through.
            oData.SetParameterBit("@Text_Invoice", Convert.ToBoolean(bText_Invoice));
            oData.SetParameterVarChar("@Invoice_Footer", Invoice_Footer);
            oData.SetParameterVarChar("@Email_Username", Email_Username);
            oData.SetParameterVarChar("@Email_Password", Email_Password);
            oData.SetParameterBit("@Check_Updates", Convert.ToBoolean(bCheck_Updates));
            oData.SetParameterBit("@Invoice_Random", Convert.ToBoolean(bInvoice_Random));
            oData.SetParameterBit("@Customer_Random", Convert.ToBoolean(bCustomer_Random));
            oData.SetParameterBit("@Email_Paid_Invoices", Convert.ToBoolean(bEmail_Paid_Invoices));
            oData.SetParameterBit("@Email_Unpaid_Invoices", Convert.ToBoolean(bEmail_Unpaid_Invoices));
            oData.SetParameterBit("@Auto_Charge_Cards", Convert.ToBoolean(bAuto_Charge_Cards));
            oData.SetParameterVarChar("@Invoice_Note", Invoice_Note);
            oData.SetParameterVarChar("@Tax_Text", Tax_Text);
            oData.SetParameterVarChar("@Invoice_Prefix", Invoice_Prefix);
            oData.SetParameterVarChar("@Customer_Prefix", Customer_Prefix);
            oData.SetParameterVarChar("@Invoice_Font", Invoice_Font);
            oData.SetParameterBit("@Invoice_CC_Email", Convert.ToBoolean(bInvoice_CC_Email));
            oData.SetParameterBit("@Invoice_Payment_Print", Convert.ToBoolean(bInvoice_Payment_Print));
            oData.SetParameterVarChar("@Date_Mask", Date_Mask);
            oData.SetParameterVarChar("@CC_Partner", CC_Partner);
            oData.SetParameterVarChar("@Invoice_Mode", Invoice_Mode);
            oData.SetParameterVarChar("@Email_Type", Email_Type);
            oData.SetParameterVarChar("@Email_Type_No_Prompt", Email_Type_No_Prompt);
            oData.SetParameterVarChar("@Invoice_Text_Banner", Invoice_Text_Banner);
            oData.SetParameterBit("@Inc_Name", Convert.ToBoolean(bInc_Name));
            oData.SetParameterBit("@Inc_Address", Convert.ToBoolean(bInc_Address));
            oData.SetParameterBit("@Inc_Contact", Convert.ToBoolean(bInc_Contact));
            oData.SetParameterBit("@Inc_Webpage", Convert.ToBoolean(bInc_Webpage));
            oData.SetParameterBit("@Inc_Email", Convert.ToBoolean(bInc_Email));
            oData.SetParameterBit("@Inc_Phone", Convert.ToBoolean(bInc_Phone));
            oData.SetParameterBit("@Inc_Fax", Convert.ToBoolean(bInc_Fax));
            oData.SetParameterBit("@Invoice_Save_Customer", Convert.ToBoolean(bInvoice_Save_Customer));
            // Tax_Rate2 follows Tax_Rate and is passed as an unchanged double parameter.
            oData.SetParameterDouble("@Tax_Rate2", Convert.ToDouble(dTax_Rate2));
            oData.SetParameterVarChar("@Tax_Text2", Tax_Text2);
            oData.SetParameterBit("@Always_Show_Tax2", Convert.ToBoolean(bAlways_Show_Tax2));
            oData.SetParameterBit("@Apply_Tax2_Tax1", Convert.ToBoolean(bApply_Tax2_Tax1));
            oData.SetParameterBit("@Tax_shipping", Convert.ToBoolean(bTax_shipping));
            oData.SetParameterVarChar("@Default_Invoice_Template", Default_Invoice_Template);
            oData.SetParameterVarChar("@Default_Payment_Type", Default_Payment_Type);
            // Encoding is the property here too, so the parameter receives the text stored in
            // sEncoding.
            oData.SetParameterVarChar("@Encoding", Encoding);
            oData.SetParameterVarChar("@Default_Payment_terms", Default_Payment_terms);
            oData.SetParameterVarChar("@SMTP_Auth_Type", SMTP_Auth_Type);
            oData.SetParameterVarChar("@Invoice_Title", Invoice_Title);
            oData.SetParameterVarChar("@BillTo_Format", BillTo_Format);
            oData.SetParameterVarChar("@ShipTo_Format", ShipTo_Format);
            oData.SetParameterVarChar("@Currency_Symbol", Currency_Symbol);
            // Default_Ship_Rate is sent as a decimal, while the tax rates go as double.
            // Convert.ToDecimal throws an OverflowException for NaN, infinity, or magnitudes
            // beyond decimal's range.
            oData.SetParameterDecimal("@Default_Ship_Rate", Convert.ToDecimal(dDefault_Ship_Rate));
            oData.SetParameterVarChar("@Default_Ship_Option", Default_Ship_Option);
            oData.SetParameterVarChar("@SKU_Header", SKU_Header);
            oData.SetParameterVarChar("@Description_Header", Description_Header);
            oData.SetParameterVarChar("@Quantity_Header", Quantity_Header);
            oData.SetParameterVarChar("@Price_Header", Price_Header);
            oData.SetParameterVarChar("@Total_Header", Total_Header);
            oData.SetParameterVarChar("@Invoice_Text_Banner2", Invoice_Text_Banner2);
            oData.SetParameterVarChar("@Return_Receipt", Return_Receipt);
            oData.SetParameterBit("@Email_Format_Text", Convert.ToBoolean(bEmail_Format_Text));
            oData.SetParameterBit("@Email_Format_Embedded", Convert.ToBoolean(bEmail_Format_Embedded));
            oData.SetParameterBit("@Email_Format_PDF", Convert.ToBoolean(bEmail_Format_PDF));
            oData.SetParameterBit("@Email_Format_Image", Convert.ToBoolean(bEmail_Format_Image));
            // The backing field sTtitle2 is passed directly. The parameter name keeps the same
            // Ttitle2 spelling as the column.
            oData.SetParameterVarChar("@Ttitle2", sTtitle2);
            oData.SetParameterBit("@Link_Addresses", Convert.ToBoolean(bLink_Addresses));
            oData.SetParameterBit("@Cust_Default_Paper_Invoice", Convert.ToBoolean(bCust_Default_Paper_Invoice));
            oData.SetParameterBit("@Cust_Default_Email_Invoice", Convert.ToBoolean(bCust_Default_Email_Invoice));
            oData.SetParameterBit("@Cust_Default_mailing_List", Convert.ToBoolean(bCust_Default_mailing_List));
            oData.SetParameterBit("@Cust_Default_Always_Penalize", Convert.ToBoolean(bCust_Default_Always_Penalize));
            oData.SetParameterBit("@Cust_Default_Always_Forward", Convert.ToBoolean(bCust_Default_Always_Forward));
            oData.SetParameterVarChar("@Default_Country", Default_Country);
            oData.SetParameterBit("@Save_State_List", Convert.ToBoolean(bSave_State_List));
            oData.SetParameterBit("@Always_Display_ShipTo", Convert.ToBoolean(bAlways_Display_ShipTo));
            oData.SetParameterBit("@Disable_Product_Combo", Convert.ToBoolean(bDisable_Product_Combo));
            oData.SetParameterVarChar("@Product_Combo_Sort", Product_Combo_Sort);
            oData.SetParameterBit("@SMTP_SSL", Convert.ToBoolean(bSMTP_SSL));
            oData.SetParameterVarChar("@SMTP_Preset", SMTP_Preset);
            oData.SetParameterVarChar("@Account_Num_Header", Account_Num_Header);
            oData.SetParameterVarChar("@Date_Header", Date_Header);
            oData.SetParameterVarChar("@Due_Date_Header", Due_Date_Header);
            oData.SetParameterVarChar("@BillTo_Header", BillTo_Header);
            oData.SetParameterVarChar("@ShipTo_Header", ShipTo_Header);
            oData.SetParameterVarChar("@Subtotal_Header", Subtotal_Header);
            oData.SetParameterVarChar("@Invoice_Total_Header", Invoice_Total_Header);
            oData.SetParameterVarChar("@Payments_Header", Payments_Header);
            oData.SetParameterVarChar("@Balance_Header", Balance_Header);
            oData.SetParameterVarChar("@PO_Header", PO_Header);
            oData.SetParameterVarChar("@Sales_Rep_Header", Sales_Rep_Header);
            oData.SetParameterVarChar("@Invoice_Num_Header", Invoice_Num_Header);
            oData.SetParameterVarChar("@Terms_Header", Terms_Header);
            oData.SetParameterVarChar("@Past_Due_Header", Past_Due_Header);
            oData.SetParameterVarChar("@Shipping_Header", Shipping_Header);
            oData.SetParameterBit("@Default_Tax_Exempt", Convert.ToBoolean(bDefault_Tax_Exempt));
            oData.SetParameterBit("@Use_CRAM", Convert.ToBoolean(bUse_CRAM));
            // This flag alone is sent as VarChar text, "True" or "False", rather than as a bit.
            // The procedure parameter must accept that text.
            oData.SetParameterVarChar("@Statement_detail", Convert.ToString(bStatement_Detail));
            oData.SetParameterVarChar("@Invoice_Printer", sInvoice_Printer);
            oData.SetParameterVarChar("@Statement_Printer", sStatement_Printer);
            oData.SetParameterVarChar("@Statement_Email_From", sStatement_Email_From);
            oData.SetParameterVarChar("@Statement_Email_Subject", sStatement_Email_Subject);
            oData.SetParameterVarChar("@Statement_Email_Body", sStatement_Email_Body);
            // Past_Due_Grace is narrowed to Int32 here, so a grace of 2200000000 throws before the
            // update runs.
            oData.SetParameterInt("@Past_Due_Grace", Convert.ToInt32(lPast_Due_Grace));
            oData.SetParameterBit("@Tax_Shipping_Tax2", Convert.ToBoolean(bTax_Shipping_Tax2));
            oData.SetParameterBit("@Use_Taxable_Total", Convert.ToBoolean(bUse_Taxable_Total));
            oData.SetParameterBit("@Product_Tax_1_Default", Convert.ToBoolean(bProduct_Tax_1_Default));
            oData.SetParameterBit("@Product_Tax_2_Default", Convert.ToBoolean(bProduct_Tax_2_Default));
            oData.SetParameterBit("@Unpaid_Statements", Convert.ToBoolean(bUnpaid_Statements));
            oData.SetParameterBit("@Print_Due_Dates", Convert.ToBoolean(bPrint_Due_Dates));
            oData.SetParameterBit("@No_Credit_Use", Convert.ToBoolean(bNo_Credit_Use));
            oData.SetParameterVarChar("@Default_Quote_Note", sDefault_Quote_Note);
            oData.SetParameterVarChar("@Default_Quote_Template", sDefault_Quote_Template);
            // The update writes back the counter value this object holds at the time of the call.
            // That is the value loaded by SelectSettings unless a caller has set it since.
            oData.SetParameterInt("@Next_Quote_Number", Convert.ToInt32(lNext_Quote_Number));
            oData.SetParameterVarChar("@Quote_Prefix", sQuote_Prefix);
            oData.SetParameterBit("@Quote_Random", Convert.ToBoolean(bQuote_Random));
            oData.SetParameterBit("@Customer_Sync", Convert.ToBoolean(bCustomer_Sync));
            oData.SetParameterVarChar("@Quote_Printer", sQuote_Printer);
            oData.SetParameterVarChar("@Quote_Email_From", sQuote_Email_From);
            oData.SetParameterVarChar("@Quote_Email_Subject", sQuote_Email_Subject);
            oData.SetParameterVarChar("@Quote_Email_Body", sQuote_Email_Body);
            oData.SetParameterVarChar("@Quote_Account_Num_Header", sQuote_Account_Num_Header);
            oData.SetParameterVarChar("@Quote_Date_Header", sQuote_Date_Header);
            oData.SetParameterVarChar("@Quote_Subtotal_Header", sQuote_Subtotal_Header);
            oData.SetParameterVarChar("@Quote_Total_Header", sQuote_Total_Header);
            oData.SetParameterVarChar("@Quote_Num_Header", sQuote_Num_Header);
            oData.SetParameterVarChar("@Quote_Quantity_Header", sQuote_Quantity_Header);
            oData.SetParameterVarChar("@Quote_SKU_Header", sQuote_SKU_Header);
            oData.SetParameterVarChar("@Quote_Description_Header", sQuote_Description_Header);
            oData.SetParameterVarChar("@Quote_Price_Header", sQuote_Price_Header);
            oData.SetParameterVarChar("@Quote_Line_Total_Header", sQuote_Line_Total_Header);
            oData.SetParameterVarChar("@Quote_Title", sQuote_Title);
            oData.SetParameterVarChar("@Quote_Footer", sQuote_Footer);
            oData.SetParameterVarChar("@Quote_Valid_Until_Header", sQuote_Valid_Until_Header);
            oData.SetParameterBit("@Quote_Show_Valid_Date", Convert.ToBoolean(bQuote_Show_Valid_Date));
            oData.SetParameterBit("@Print_Valid_Until", Convert.ToBoolean(bPrint_Valid_Until));
            oData.SetParameterVarChar("@Late_Fee_Type", sLate_Fee_Type);
            oData.SetParameterVarChar("@Late_Fee_SKU", sLate_Fee_SKU);
            oData.SetParameterVarChar("@Late_Fee_Name", sLate_Fee_Name);
            oData.SetParameterVarChar("@Late_Fee_Desc", sLate_Fee_Desc);
            oData.SetParameterVarChar("@Late_Fee_Value", sLate_Fee_Value);
            oData.SetParameterBit("@Late_Fee_Taxable1", Convert.ToBoolean(bLate_Fee_Taxable1));
            oData.SetParameterBit("@Late_Fee_Taxable2", Convert.ToBoolean(bLate_Fee_Taxable2));
            oData.SetParameterVarChar("@Late_Fee_From", sLate_Fee_From);
            oData.SetParameterVarChar("@Late_Fee_To", sLate_Fee_To);
            oData.SetParameterBit("@Late_Fee_Apply_Multiple", Convert.ToBoolean(bLate_Fee_Apply_Multiple));
            oData.SetParameterVarChar("@Late_Fee_Memo_Item", sLate_Fee_Memo_Item);
            oData.SetParameterVarChar("@Envelope_Printer", sEnvelope_Printer);
            oData.SetParameterVarChar("@Envelope_Address", sEnvelope_Address);
            oData.SetParameterBit("@Invoice_Payment_Email", Convert.ToBoolean(bInvoice_Payment_Email));
            oData.SetParameterVarChar("@Envelope_Return_Address", sEnvelope_Return_Address);
            oData.SetParameterVarChar("@Bin_location_Header", sBin_location_Header);
            oData.SetParameterBit("@Paid_Statements", Convert.ToBoolean(bPaid_Statements));
            // Round_Setting must fit in Int32, like the other integer parameters.
            oData.SetParameterInt("@Round_Setting", Convert.ToInt32(lRound_Setting));
            // Confirm_Exit is sent as a bit, just before the two counters.
            oData.SetParameterBit("@Confirm_Exit", Convert.ToBoolean(bConfirm_Exit));
            // The counters are the last two parameters. Whether their position matters depends on
            // how SetParameter* binds them in csData.
            oData.SetParameterInt("@Next_Invoice_Number", Convert.ToInt32(lNext_Invoice_Number));
            // If Next_Customer_Number is outside the Int32 range, this conversion throws after
            // every other parameter has been added. ExecuteUpdateSQL below then never runs, so
            // nothing is written and ErrorReturn stays as it was.
            oData.SetParameterInt("@Next_Customer_Number", Convert.ToInt32(lNext_Customer_Number));

            //Execute Update on Database
            oData.ExecuteUpdateSQL();
            //Check for Errors 
            if (oData.ErrorReturn != "")
            {
                // As in the other methods, the message replaces any earlier one. A successful
                // update leaves ErrorReturn unchanged.
                ErrorReturn = oData.ErrorReturn;
            }
            //Clean Up      
            oData = null;
        }
    }
//************************
}
