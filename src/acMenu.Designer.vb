<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class acMenu
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(acMenu))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tlbInvoice = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbPrint = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbPrintInvoice = New System.Windows.Forms.ToolStripDropDownButton()
        Me.tlbFireInvoice = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmdSearchAndPrintInvoice = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmdSetDefaultSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmdOpenReportPanel = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlbSalesReport = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlbCustomerReport = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlbSRReport = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlbItemsReport = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlbPaymentReport = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlbCompanyReport = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.LogEntriesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientsListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItemsListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.EventLogEntriesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrencyListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentModeListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompanyListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProductListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaxFieldListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InvoiceLabelsListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlbLogIn = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangePasswordsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateNewUserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.LogInWithDifferentUserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmdExportAsInvoice = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetCompanyLogoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlbActivate = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlbDeactivate = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlbAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmbTemplate = New System.Windows.Forms.ComboBox()
        Me.chkField1 = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.ToolStrip5 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbFields = New System.Windows.Forms.ToolStripButton()
        Me.cmbFieldName2 = New System.Windows.Forms.ComboBox()
        Me.FieldsBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Excel_Billing_Software_DB1DataSet = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSet()
        Me.txtField1 = New System.Windows.Forms.TextBox()
        Me.cmbFieldName3 = New System.Windows.Forms.ComboBox()
        Me.FieldBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbFieldPlus1 = New System.Windows.Forms.ComboBox()
        Me.cmbFieldName4 = New System.Windows.Forms.ComboBox()
        Me.FieldBindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbFieldFix1 = New System.Windows.Forms.ComboBox()
        Me.chkField4 = New System.Windows.Forms.CheckBox()
        Me.chkField3 = New System.Windows.Forms.CheckBox()
        Me.chkField2 = New System.Windows.Forms.CheckBox()
        Me.cmbFieldName1 = New System.Windows.Forms.ComboBox()
        Me.FieldsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbFieldFix2 = New System.Windows.Forms.ComboBox()
        Me.cmbFieldPlus2 = New System.Windows.Forms.ComboBox()
        Me.cmbFieldFix3 = New System.Windows.Forms.ComboBox()
        Me.cmbFieldFix4 = New System.Windows.Forms.ComboBox()
        Me.cmbFieldPlus3 = New System.Windows.Forms.ComboBox()
        Me.cmbFieldPlus4 = New System.Windows.Forms.ComboBox()
        Me.txtField2 = New System.Windows.Forms.TextBox()
        Me.txtField3 = New System.Windows.Forms.TextBox()
        Me.txtField4 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tableLayoutProducts = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ToolStrip4 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbProducts = New System.Windows.Forms.ToolStripButton()
        Me.tlbAddToInvoice = New System.Windows.Forms.ToolStripButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.chkDescription = New System.Windows.Forms.CheckBox()
        Me.chkName = New System.Windows.Forms.CheckBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtQty = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.cmbProd = New System.Windows.Forms.ComboBox()
        Me.gridProducts = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MRPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxableDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockCountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockWarnAtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lstProducts = New System.Windows.Forms.ListBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ToolStrip7 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbClearItem = New System.Windows.Forms.ToolStripButton()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.dateInvoice = New System.Windows.Forms.DateTimePicker()
        Me.chkInvoiceDueDate = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.lstLanguagePri = New System.Windows.Forms.ListBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lstLanguageSec = New System.Windows.Forms.ListBox()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbCompany = New System.Windows.Forms.ToolStripButton()
        Me.cmbCompany = New System.Windows.Forms.ComboBox()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbClients = New System.Windows.Forms.ToolStripButton()
        Me.cmbClients = New System.Windows.Forms.ComboBox()
        Me.chkAddProducts = New System.Windows.Forms.CheckBox()
        Me.gridLabels = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EnglishDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HindiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MarathiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DefinedNamesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CellAddressDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GujaratiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PunjabiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BengaliDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TeluguDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TamilDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TermsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LanguagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.TableAdapterManager = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager()
        Me.ClientsTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ClientsTableAdapter()
        Me.CurrencyTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.CurrencyTableAdapter()
        Me.FieldsTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.FieldsTableAdapter()
        Me.InvoiceFieldsTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoiceFieldsTableAdapter()
        Me.InvoiceMainTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoiceMainTableAdapter()
        Me.InvoicePaymentTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoicePaymentTableAdapter()
        Me.InvoiceShipmentTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoiceShipmentTableAdapter()
        Me.LanguagesTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.LanguagesTableAdapter()
        Me.PaymentModeTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.PaymentModeTableAdapter()
        Me.ProductsTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ProductsTableAdapter()
        Me.TermsTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TermsTableAdapter()
        Me.InvoiceMainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoiceBodyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoiceBodyTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoiceBodyTableAdapter()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.ToolStrip6 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbUpdateInvoiceDetail = New System.Windows.Forms.ToolStripButton()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.cmbRef = New System.Windows.Forms.TextBox()
        Me.cmbPO = New System.Windows.Forms.TextBox()
        Me.txtShipCost = New System.Windows.Forms.TextBox()
        Me.chkShipCost = New System.Windows.Forms.CheckBox()
        Me.txtDueDaysAllowance = New System.Windows.Forms.TextBox()
        Me.chkRefNo = New System.Windows.Forms.CheckBox()
        Me.chkPO = New System.Windows.Forms.CheckBox()
        Me.chkClientID = New System.Windows.Forms.CheckBox()
        Me.cmbSalesRep = New System.Windows.Forms.ComboBox()
        Me.SalesPersonalsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.chkSalesRep = New System.Windows.Forms.CheckBox()
        Me.lblShipCharge = New System.Windows.Forms.Label()
        Me.InvoiceShipmentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.cmbClientContact = New System.Windows.Forms.ComboBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.gridFields = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FixDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Plus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceFieldsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gridItems = New System.Windows.Forms.DataGridView()
        Me.ItemsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantitiesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gridDefault = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TemplateIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrimaryLanguageIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SecondaryLanguageIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompanyNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClientNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalesRepDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PoNoDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.RefNoDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ShipCostDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DueDaysDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.NotesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserByDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateChangeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrencyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProfileNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClientIDDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DefaultsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gridInvoice = New System.Windows.Forms.DataGridView()
        Me.InvoiceNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DueDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PONoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerCompanyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalesRepDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GrandTotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentStatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompanyName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalesRep = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RefNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrimaryLanguage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SecondaryLanguage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ProfileBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SalesPersonalsTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.SalesPersonalsTableAdapter()
        Me.ProfileTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ProfileTableAdapter()
        Me.DefaultsTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.DefaultsTableAdapter()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompanyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItemProductToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlbPriLang = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlbPriEng = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlbPriHindi = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlbPriMarathi = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlbSecLang = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlbSecEng = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlbSecHindi = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlbSecMarathi = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlbTemp = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlbTemp1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlbTemp2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlbTemp3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmbLanguages = New System.Windows.Forms.ToolStripComboBox()
        Me.tlbStatusText = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tlbPB = New System.Windows.Forms.ToolStripProgressBar()
        Me.CompanyTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.CompanyTableAdapter()
        Me.CompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClientsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PaymentModeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoicePaymentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.openFD = New System.Windows.Forms.OpenFileDialog()
        Me.ToolStrip1.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.ToolStrip5.SuspendLayout()
        CType(Me.FieldsBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FieldBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FieldBindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FieldsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tableLayoutProducts.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ToolStrip4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.txtQty, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.gridProducts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.ToolStrip7.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        CType(Me.gridLabels, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TermsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LanguagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceMainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceBodyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.ToolStrip6.SuspendLayout()
        CType(Me.SalesPersonalsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceShipmentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.gridFields, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceFieldsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridDefault, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DefaultsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ProfileBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentModeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicePaymentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'ToolStrip1
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlbInvoice, Me.ToolStripSeparator7, Me.tlbPrint, Me.ToolStripSeparator10, Me.tlbPrintInvoice, Me.ToolStripSeparator1, Me.ToolStripDropDownButton1})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        'tlbInvoice
        resources.ApplyResources(Me.tlbInvoice, "tlbInvoice")
        Me.tlbInvoice.Name = "tlbInvoice"
        'ToolStripSeparator7
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        'tlbPrint
        resources.ApplyResources(Me.tlbPrint, "tlbPrint")
        Me.tlbPrint.Name = "tlbPrint"
        'ToolStripSeparator10
        resources.ApplyResources(Me.ToolStripSeparator10, "ToolStripSeparator10")
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        'tlbPrintInvoice
        resources.ApplyResources(Me.tlbPrintInvoice, "tlbPrintInvoice")
        Me.tlbPrintInvoice.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlbFireInvoice, Me.cmdSearchAndPrintInvoice, Me.cmdSetDefaultSettings, Me.cmdOpenReportPanel, Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.tlbLogIn, Me.ToolStripSeparator4, Me.cmdExportAsInvoice, Me.SetCompanyLogoToolStripMenuItem, Me.PrintPreviewToolStripMenuItem})
        Me.tlbPrintInvoice.Name = "tlbPrintInvoice"
        'tlbFireInvoice
        resources.ApplyResources(Me.tlbFireInvoice, "tlbFireInvoice")
        Me.tlbFireInvoice.Name = "tlbFireInvoice"
        'cmdSearchAndPrintInvoice
        resources.ApplyResources(Me.cmdSearchAndPrintInvoice, "cmdSearchAndPrintInvoice")
        Me.cmdSearchAndPrintInvoice.Name = "cmdSearchAndPrintInvoice"
        'cmdSetDefaultSettings
        resources.ApplyResources(Me.cmdSetDefaultSettings, "cmdSetDefaultSettings")
        Me.cmdSetDefaultSettings.Name = "cmdSetDefaultSettings"
        'cmdOpenReportPanel
        resources.ApplyResources(Me.cmdOpenReportPanel, "cmdOpenReportPanel")
        Me.cmdOpenReportPanel.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlbSalesReport, Me.tlbCustomerReport, Me.tlbSRReport, Me.tlbItemsReport, Me.tlbPaymentReport, Me.tlbCompanyReport, Me.ToolStripSeparator11, Me.LogEntriesToolStripMenuItem})
        Me.cmdOpenReportPanel.Name = "cmdOpenReportPanel"
        'tlbSalesReport
        resources.ApplyResources(Me.tlbSalesReport, "tlbSalesReport")
        Me.tlbSalesReport.Name = "tlbSalesReport"
        'tlbCustomerReport
        resources.ApplyResources(Me.tlbCustomerReport, "tlbCustomerReport")
        Me.tlbCustomerReport.Name = "tlbCustomerReport"
        'tlbSRReport
        resources.ApplyResources(Me.tlbSRReport, "tlbSRReport")
        Me.tlbSRReport.Name = "tlbSRReport"
        'tlbItemsReport
        resources.ApplyResources(Me.tlbItemsReport, "tlbItemsReport")
        Me.tlbItemsReport.Name = "tlbItemsReport"
        'tlbPaymentReport
        resources.ApplyResources(Me.tlbPaymentReport, "tlbPaymentReport")
        Me.tlbPaymentReport.Name = "tlbPaymentReport"
        'tlbCompanyReport
        resources.ApplyResources(Me.tlbCompanyReport, "tlbCompanyReport")
        Me.tlbCompanyReport.Name = "tlbCompanyReport"
        'ToolStripSeparator11
        resources.ApplyResources(Me.ToolStripSeparator11, "ToolStripSeparator11")
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        'LogEntriesToolStripMenuItem
        resources.ApplyResources(Me.LogEntriesToolStripMenuItem, "LogEntriesToolStripMenuItem")
        Me.LogEntriesToolStripMenuItem.Name = "LogEntriesToolStripMenuItem"
        'ToolStripMenuItem1
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClientsListToolStripMenuItem, Me.ItemsListToolStripMenuItem, Me.ToolStripSeparator12, Me.EventLogEntriesToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        'ClientsListToolStripMenuItem
        resources.ApplyResources(Me.ClientsListToolStripMenuItem, "ClientsListToolStripMenuItem")
        Me.ClientsListToolStripMenuItem.Name = "ClientsListToolStripMenuItem"
        'ItemsListToolStripMenuItem
        resources.ApplyResources(Me.ItemsListToolStripMenuItem, "ItemsListToolStripMenuItem")
        Me.ItemsListToolStripMenuItem.Name = "ItemsListToolStripMenuItem"
        'ToolStripSeparator12
        resources.ApplyResources(Me.ToolStripSeparator12, "ToolStripSeparator12")
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        'EventLogEntriesToolStripMenuItem
        resources.ApplyResources(Me.EventLogEntriesToolStripMenuItem, "EventLogEntriesToolStripMenuItem")
        Me.EventLogEntriesToolStripMenuItem.Name = "EventLogEntriesToolStripMenuItem"
        'ToolStripMenuItem2
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4, Me.CurrencyListToolStripMenuItem, Me.PaymentModeListToolStripMenuItem, Me.ToolStripMenuItem3, Me.CompanyListToolStripMenuItem, Me.ClientListToolStripMenuItem, Me.ProductListToolStripMenuItem, Me.TaxFieldListToolStripMenuItem, Me.InvoiceLabelsListToolStripMenuItem})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        'ToolStripMenuItem4
        resources.ApplyResources(Me.ToolStripMenuItem4, "ToolStripMenuItem4")
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        'CurrencyListToolStripMenuItem
        resources.ApplyResources(Me.CurrencyListToolStripMenuItem, "CurrencyListToolStripMenuItem")
        Me.CurrencyListToolStripMenuItem.Name = "CurrencyListToolStripMenuItem"
        'PaymentModeListToolStripMenuItem
        resources.ApplyResources(Me.PaymentModeListToolStripMenuItem, "PaymentModeListToolStripMenuItem")
        Me.PaymentModeListToolStripMenuItem.Name = "PaymentModeListToolStripMenuItem"
        'ToolStripMenuItem3
        resources.ApplyResources(Me.ToolStripMenuItem3, "ToolStripMenuItem3")
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        'CompanyListToolStripMenuItem
        resources.ApplyResources(Me.CompanyListToolStripMenuItem, "CompanyListToolStripMenuItem")
        Me.CompanyListToolStripMenuItem.Name = "CompanyListToolStripMenuItem"
        'ClientListToolStripMenuItem
        resources.ApplyResources(Me.ClientListToolStripMenuItem, "ClientListToolStripMenuItem")
        Me.ClientListToolStripMenuItem.Name = "ClientListToolStripMenuItem"
        'ProductListToolStripMenuItem
        resources.ApplyResources(Me.ProductListToolStripMenuItem, "ProductListToolStripMenuItem")
        Me.ProductListToolStripMenuItem.Name = "ProductListToolStripMenuItem"
        'TaxFieldListToolStripMenuItem
        resources.ApplyResources(Me.TaxFieldListToolStripMenuItem, "TaxFieldListToolStripMenuItem")
        Me.TaxFieldListToolStripMenuItem.Name = "TaxFieldListToolStripMenuItem"
        'InvoiceLabelsListToolStripMenuItem
        resources.ApplyResources(Me.InvoiceLabelsListToolStripMenuItem, "InvoiceLabelsListToolStripMenuItem")
        Me.InvoiceLabelsListToolStripMenuItem.Name = "InvoiceLabelsListToolStripMenuItem"
        'tlbLogIn
        resources.ApplyResources(Me.tlbLogIn, "tlbLogIn")
        Me.tlbLogIn.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangePasswordsToolStripMenuItem, Me.CreateNewUserToolStripMenuItem, Me.ToolStripMenuItem5, Me.ToolStripSeparator14, Me.LogInWithDifferentUserToolStripMenuItem})
        Me.tlbLogIn.Name = "tlbLogIn"
        'ChangePasswordsToolStripMenuItem
        resources.ApplyResources(Me.ChangePasswordsToolStripMenuItem, "ChangePasswordsToolStripMenuItem")
        Me.ChangePasswordsToolStripMenuItem.Name = "ChangePasswordsToolStripMenuItem"
        'CreateNewUserToolStripMenuItem
        resources.ApplyResources(Me.CreateNewUserToolStripMenuItem, "CreateNewUserToolStripMenuItem")
        Me.CreateNewUserToolStripMenuItem.Name = "CreateNewUserToolStripMenuItem"
        'ToolStripMenuItem5
        resources.ApplyResources(Me.ToolStripMenuItem5, "ToolStripMenuItem5")
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        'ToolStripSeparator14
        resources.ApplyResources(Me.ToolStripSeparator14, "ToolStripSeparator14")
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        'LogInWithDifferentUserToolStripMenuItem
        resources.ApplyResources(Me.LogInWithDifferentUserToolStripMenuItem, "LogInWithDifferentUserToolStripMenuItem")
        Me.LogInWithDifferentUserToolStripMenuItem.Name = "LogInWithDifferentUserToolStripMenuItem"
        'ToolStripSeparator4
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        'cmdExportAsInvoice
        resources.ApplyResources(Me.cmdExportAsInvoice, "cmdExportAsInvoice")
        Me.cmdExportAsInvoice.Name = "cmdExportAsInvoice"
        'SetCompanyLogoToolStripMenuItem
        resources.ApplyResources(Me.SetCompanyLogoToolStripMenuItem, "SetCompanyLogoToolStripMenuItem")
        Me.SetCompanyLogoToolStripMenuItem.Name = "SetCompanyLogoToolStripMenuItem"
        'PrintPreviewToolStripMenuItem
        resources.ApplyResources(Me.PrintPreviewToolStripMenuItem, "PrintPreviewToolStripMenuItem")
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        'ToolStripSeparator1
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        'ToolStripDropDownButton1
        resources.ApplyResources(Me.ToolStripDropDownButton1, "ToolStripDropDownButton1")
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem7, Me.tlbActivate, Me.tlbDeactivate, Me.tlbAbout, Me.ToolStripSeparator8, Me.tlbExit})
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        'ToolStripMenuItem7
        resources.ApplyResources(Me.ToolStripMenuItem7, "ToolStripMenuItem7")
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        'tlbActivate
        resources.ApplyResources(Me.tlbActivate, "tlbActivate")
        Me.tlbActivate.Name = "tlbActivate"
        'tlbDeactivate
        resources.ApplyResources(Me.tlbDeactivate, "tlbDeactivate")
        Me.tlbDeactivate.Name = "tlbDeactivate"
        'tlbAbout
        resources.ApplyResources(Me.tlbAbout, "tlbAbout")
        Me.tlbAbout.Name = "tlbAbout"
        'ToolStripSeparator8
        resources.ApplyResources(Me.ToolStripSeparator8, "ToolStripSeparator8")
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        'tlbExit
        resources.ApplyResources(Me.tlbExit, "tlbExit")
        Me.tlbExit.Name = "tlbExit"
        'cmbTemplate
        resources.ApplyResources(Me.cmbTemplate, "cmbTemplate")
        Me.cmbTemplate.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTemplate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTemplate.ForeColor = System.Drawing.Color.Firebrick
        Me.cmbTemplate.FormattingEnabled = True
        Me.cmbTemplate.Items.AddRange(New Object() {resources.GetString("cmbTemplate.Items"), resources.GetString("cmbTemplate.Items1"), resources.GetString("cmbTemplate.Items2")})
        Me.cmbTemplate.Name = "cmbTemplate"
        'chkField1
        resources.ApplyResources(Me.chkField1, "chkField1")
        Me.chkField1.ForeColor = System.Drawing.Color.DimGray
        Me.chkField1.Name = "chkField1"
        Me.chkField1.UseVisualStyleBackColor = True
        'TableLayoutPanel7
        resources.ApplyResources(Me.TableLayoutPanel7, "TableLayoutPanel7")
        Me.TableLayoutPanel7.Controls.Add(Me.chkField1, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.ToolStrip5, 5, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.cmbFieldName2, 1, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.txtField1, 4, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.cmbFieldName3, 1, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.cmbFieldPlus1, 3, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.cmbFieldName4, 1, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.cmbFieldFix1, 2, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.chkField4, 0, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.chkField3, 0, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.chkField2, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.cmbFieldName1, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.cmbFieldFix2, 2, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.cmbFieldPlus2, 3, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.cmbFieldFix3, 2, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.cmbFieldFix4, 2, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.cmbFieldPlus3, 3, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.cmbFieldPlus4, 3, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.txtField2, 4, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.txtField3, 4, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.txtField4, 4, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.Label9, 5, 1)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        'ToolStrip5
        resources.ApplyResources(Me.ToolStrip5, "ToolStrip5")
        Me.ToolStrip5.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator6, Me.tlbFields})
        Me.ToolStrip5.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip5.Name = "ToolStrip5"
        Me.ToolStrip5.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        'ToolStripSeparator6
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        'tlbFields
        resources.ApplyResources(Me.tlbFields, "tlbFields")
        Me.tlbFields.Name = "tlbFields"
        'cmbFieldName2
        resources.ApplyResources(Me.cmbFieldName2, "cmbFieldName2")
        Me.cmbFieldName2.DataSource = Me.FieldsBindingSource2
        Me.cmbFieldName2.DisplayMember = "Type"
        Me.cmbFieldName2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFieldName2.ForeColor = System.Drawing.Color.Firebrick
        Me.cmbFieldName2.FormattingEnabled = True
        Me.cmbFieldName2.Name = "cmbFieldName2"
        Me.cmbFieldName2.ValueMember = "Terms_ID"
        'FieldsBindingSource2
        Me.FieldsBindingSource2.DataMember = "Fields"
        Me.FieldsBindingSource2.DataSource = Me.Excel_Billing_Software_DB1DataSet
        'Excel_Billing_Software_DB1DataSet
        Me.Excel_Billing_Software_DB1DataSet.DataSetName = "Excel_Billing_Software_DB1DataSet"
        Me.Excel_Billing_Software_DB1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'txtField1
        resources.ApplyResources(Me.txtField1, "txtField1")
        Me.txtField1.ForeColor = System.Drawing.Color.Navy
        Me.txtField1.Name = "txtField1"
        'cmbFieldName3
        resources.ApplyResources(Me.cmbFieldName3, "cmbFieldName3")
        Me.cmbFieldName3.DataSource = Me.FieldBindingSource3
        Me.cmbFieldName3.DisplayMember = "Type"
        Me.cmbFieldName3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFieldName3.ForeColor = System.Drawing.Color.Firebrick
        Me.cmbFieldName3.FormattingEnabled = True
        Me.cmbFieldName3.Name = "cmbFieldName3"
        Me.cmbFieldName3.ValueMember = "Terms_ID"
        'FieldBindingSource3
        Me.FieldBindingSource3.DataMember = "Fields"
        Me.FieldBindingSource3.DataSource = Me.Excel_Billing_Software_DB1DataSet
        'cmbFieldPlus1
        resources.ApplyResources(Me.cmbFieldPlus1, "cmbFieldPlus1")
        Me.cmbFieldPlus1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFieldPlus1.ForeColor = System.Drawing.Color.Firebrick
        Me.cmbFieldPlus1.FormattingEnabled = True
        Me.cmbFieldPlus1.Items.AddRange(New Object() {resources.GetString("cmbFieldPlus1.Items"), resources.GetString("cmbFieldPlus1.Items1")})
        Me.cmbFieldPlus1.Name = "cmbFieldPlus1"
        'cmbFieldName4
        resources.ApplyResources(Me.cmbFieldName4, "cmbFieldName4")
        Me.cmbFieldName4.DataSource = Me.FieldBindingSource4
        Me.cmbFieldName4.DisplayMember = "Type"
        Me.cmbFieldName4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFieldName4.ForeColor = System.Drawing.Color.Firebrick
        Me.cmbFieldName4.FormattingEnabled = True
        Me.cmbFieldName4.Name = "cmbFieldName4"
        Me.cmbFieldName4.ValueMember = "Terms_ID"
        'FieldBindingSource4
        Me.FieldBindingSource4.DataMember = "Fields"
        Me.FieldBindingSource4.DataSource = Me.Excel_Billing_Software_DB1DataSet
        'cmbFieldFix1
        resources.ApplyResources(Me.cmbFieldFix1, "cmbFieldFix1")
        Me.cmbFieldFix1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFieldFix1.ForeColor = System.Drawing.Color.Firebrick
        Me.cmbFieldFix1.FormattingEnabled = True
        Me.cmbFieldFix1.Items.AddRange(New Object() {resources.GetString("cmbFieldFix1.Items"), resources.GetString("cmbFieldFix1.Items1")})
        Me.cmbFieldFix1.Name = "cmbFieldFix1"
        'chkField4
        resources.ApplyResources(Me.chkField4, "chkField4")
        Me.chkField4.ForeColor = System.Drawing.Color.DimGray
        Me.chkField4.Name = "chkField4"
        Me.chkField4.UseVisualStyleBackColor = True
        'chkField3
        resources.ApplyResources(Me.chkField3, "chkField3")
        Me.chkField3.ForeColor = System.Drawing.Color.DimGray
        Me.chkField3.Name = "chkField3"
        Me.chkField3.UseVisualStyleBackColor = True
        'chkField2
        resources.ApplyResources(Me.chkField2, "chkField2")
        Me.chkField2.ForeColor = System.Drawing.Color.DimGray
        Me.chkField2.Name = "chkField2"
        Me.chkField2.UseVisualStyleBackColor = True
        'cmbFieldName1
        resources.ApplyResources(Me.cmbFieldName1, "cmbFieldName1")
        Me.cmbFieldName1.DataSource = Me.FieldsBindingSource
        Me.cmbFieldName1.DisplayMember = "Type"
        Me.cmbFieldName1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFieldName1.ForeColor = System.Drawing.Color.Firebrick
        Me.cmbFieldName1.FormattingEnabled = True
        Me.cmbFieldName1.Name = "cmbFieldName1"
        Me.cmbFieldName1.ValueMember = "Terms_ID"
        'FieldsBindingSource
        Me.FieldsBindingSource.DataMember = "Fields"
        Me.FieldsBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        'cmbFieldFix2
        resources.ApplyResources(Me.cmbFieldFix2, "cmbFieldFix2")
        Me.cmbFieldFix2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFieldFix2.ForeColor = System.Drawing.Color.Firebrick
        Me.cmbFieldFix2.FormattingEnabled = True
        Me.cmbFieldFix2.Items.AddRange(New Object() {resources.GetString("cmbFieldFix2.Items"), resources.GetString("cmbFieldFix2.Items1")})
        Me.cmbFieldFix2.Name = "cmbFieldFix2"
        'cmbFieldPlus2
        resources.ApplyResources(Me.cmbFieldPlus2, "cmbFieldPlus2")
        Me.cmbFieldPlus2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFieldPlus2.ForeColor = System.Drawing.Color.Firebrick
        Me.cmbFieldPlus2.FormattingEnabled = True
        Me.cmbFieldPlus2.Items.AddRange(New Object() {resources.GetString("cmbFieldPlus2.Items"), resources.GetString("cmbFieldPlus2.Items1")})
        Me.cmbFieldPlus2.Name = "cmbFieldPlus2"
        'cmbFieldFix3
        resources.ApplyResources(Me.cmbFieldFix3, "cmbFieldFix3")
        Me.cmbFieldFix3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFieldFix3.ForeColor = System.Drawing.Color.Firebrick
        Me.cmbFieldFix3.FormattingEnabled = True
        Me.cmbFieldFix3.Items.AddRange(New Object() {resources.GetString("cmbFieldFix3.Items"), resources.GetString("cmbFieldFix3.Items1")})
        Me.cmbFieldFix3.Name = "cmbFieldFix3"
        'cmbFieldFix4
        resources.ApplyResources(Me.cmbFieldFix4, "cmbFieldFix4")
        Me.cmbFieldFix4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFieldFix4.ForeColor = System.Drawing.Color.Firebrick
        Me.cmbFieldFix4.FormattingEnabled = True
        Me.cmbFieldFix4.Items.AddRange(New Object() {resources.GetString("cmbFieldFix4.Items"), resources.GetString("cmbFieldFix4.Items1")})
        Me.cmbFieldFix4.Name = "cmbFieldFix4"
        'cmbFieldPlus3
        resources.ApplyResources(Me.cmbFieldPlus3, "cmbFieldPlus3")
        Me.cmbFieldPlus3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFieldPlus3.ForeColor = System.Drawing.Color.Firebrick
        Me.cmbFieldPlus3.FormattingEnabled = True
        Me.cmbFieldPlus3.Items.AddRange(New Object() {resources.GetString("cmbFieldPlus3.Items"), resources.GetString("cmbFieldPlus3.Items1")})
        Me.cmbFieldPlus3.Name = "cmbFieldPlus3"
        'cmbFieldPlus4
        resources.ApplyResources(Me.cmbFieldPlus4, "cmbFieldPlus4")
        Me.cmbFieldPlus4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFieldPlus4.ForeColor = System.Drawing.Color.Firebrick
        Me.cmbFieldPlus4.FormattingEnabled = True
        Me.cmbFieldPlus4.Items.AddRange(New Object() {resources.GetString("cmbFieldPlus4.Items"), resources.GetString("cmbFieldPlus4.Items1")})
        Me.cmbFieldPlus4.Name = "cmbFieldPlus4"
        'txtField2
        resources.ApplyResources(Me.txtField2, "txtField2")
        Me.txtField2.ForeColor = System.Drawing.Color.Navy
        Me.txtField2.Name = "txtField2"
        'txtField3
        resources.ApplyResources(Me.txtField3, "txtField3")
        Me.txtField3.ForeColor = System.Drawing.Color.Navy
        Me.txtField3.Name = "txtField3"
        'txtField4
        resources.ApplyResources(Me.txtField4, "txtField4")
        Me.txtField4.ForeColor = System.Drawing.Color.Navy
        Me.txtField4.Name = "txtField4"
        'Label9
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.BackColor = System.Drawing.SystemColors.Info
        Me.Label9.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Label9.Name = "Label9"
        Me.TableLayoutPanel7.SetRowSpan(Me.Label9, 3)
        'tableLayoutProducts
        resources.ApplyResources(Me.tableLayoutProducts, "tableLayoutProducts")
        Me.tableLayoutProducts.Controls.Add(Me.Panel1, 2, 0)
        Me.tableLayoutProducts.Controls.Add(Me.Panel2, 0, 0)
        Me.tableLayoutProducts.Controls.Add(Me.Panel4, 1, 0)
        Me.tableLayoutProducts.Controls.Add(Me.Panel5, 0, 1)
        Me.tableLayoutProducts.Controls.Add(Me.Panel3, 2, 1)
        Me.tableLayoutProducts.Name = "tableLayoutProducts"
        'Panel1
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.ToolStrip4)
        Me.Panel1.Name = "Panel1"
        'ToolStrip4
        resources.ApplyResources(Me.ToolStrip4, "ToolStrip4")
        Me.ToolStrip4.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator5, Me.tlbProducts, Me.tlbAddToInvoice})
        Me.ToolStrip4.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip4.Name = "ToolStrip4"
        Me.ToolStrip4.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        'ToolStripSeparator5
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        'tlbProducts
        resources.ApplyResources(Me.tlbProducts, "tlbProducts")
        Me.tlbProducts.Name = "tlbProducts"
        'tlbAddToInvoice
        resources.ApplyResources(Me.tlbAddToInvoice, "tlbAddToInvoice")
        Me.tlbAddToInvoice.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tlbAddToInvoice.Name = "tlbAddToInvoice"
        'Panel2
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Controls.Add(Me.chkDescription)
        Me.Panel2.Controls.Add(Me.chkName)
        Me.Panel2.Name = "Panel2"
        'chkDescription
        resources.ApplyResources(Me.chkDescription, "chkDescription")
        Me.chkDescription.ForeColor = System.Drawing.Color.DimGray
        Me.chkDescription.Name = "chkDescription"
        Me.chkDescription.UseVisualStyleBackColor = True
        'chkName
        resources.ApplyResources(Me.chkName, "chkName")
        Me.chkName.Checked = True
        Me.chkName.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkName.ForeColor = System.Drawing.Color.DimGray
        Me.chkName.Name = "chkName"
        Me.chkName.UseVisualStyleBackColor = True
        'Panel4
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Controls.Add(Me.txtQty)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Name = "Panel4"
        'txtQty
        resources.ApplyResources(Me.txtQty, "txtQty")
        Me.txtQty.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'Label13
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.Name = "Label13"
        'Panel5
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.tableLayoutProducts.SetColumnSpan(Me.Panel5, 2)
        Me.Panel5.Controls.Add(Me.cmbProd)
        Me.Panel5.Controls.Add(Me.gridProducts)
        Me.Panel5.Controls.Add(Me.lstProducts)
        Me.Panel5.Name = "Panel5"
        'cmbProd
        resources.ApplyResources(Me.cmbProd, "cmbProd")
        Me.cmbProd.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbProd.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbProd.BackColor = System.Drawing.Color.LightSteelBlue
        Me.cmbProd.DropDownHeight = 1
        Me.cmbProd.ForeColor = System.Drawing.Color.Firebrick
        Me.cmbProd.FormattingEnabled = True
        Me.cmbProd.Name = "cmbProd"
        'gridProducts
        resources.ApplyResources(Me.gridProducts, "gridProducts")
        Me.gridProducts.AllowUserToAddRows = False
        Me.gridProducts.AllowUserToDeleteRows = False
        Me.gridProducts.AutoGenerateColumns = False
        Me.gridProducts.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gridProducts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.gridProducts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.UnitPriceDataGridViewTextBoxColumn, Me.MRPDataGridViewTextBoxColumn, Me.TaxableDataGridViewCheckBoxColumn, Me.DescriptionDataGridViewTextBoxColumn, Me.StockDataGridViewTextBoxColumn, Me.StockCountDataGridViewTextBoxColumn, Me.StockWarnAtDataGridViewTextBoxColumn})
        Me.gridProducts.DataSource = Me.ProductsBindingSource
        Me.gridProducts.Name = "gridProducts"
        Me.gridProducts.ReadOnly = True
        Me.gridProducts.RowHeadersVisible = False
        Me.gridProducts.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridProducts.StandardTab = True
        'IDDataGridViewTextBoxColumn
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        resources.ApplyResources(Me.IDDataGridViewTextBoxColumn, "IDDataGridViewTextBoxColumn")
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        'NameDataGridViewTextBoxColumn
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        resources.ApplyResources(Me.NameDataGridViewTextBoxColumn, "NameDataGridViewTextBoxColumn")
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        Me.NameDataGridViewTextBoxColumn.ReadOnly = True
        'UnitPriceDataGridViewTextBoxColumn
        Me.UnitPriceDataGridViewTextBoxColumn.DataPropertyName = "UnitPrice"
        resources.ApplyResources(Me.UnitPriceDataGridViewTextBoxColumn, "UnitPriceDataGridViewTextBoxColumn")
        Me.UnitPriceDataGridViewTextBoxColumn.Name = "UnitPriceDataGridViewTextBoxColumn"
        Me.UnitPriceDataGridViewTextBoxColumn.ReadOnly = True
        'MRPDataGridViewTextBoxColumn
        Me.MRPDataGridViewTextBoxColumn.DataPropertyName = "MRP"
        resources.ApplyResources(Me.MRPDataGridViewTextBoxColumn, "MRPDataGridViewTextBoxColumn")
        Me.MRPDataGridViewTextBoxColumn.Name = "MRPDataGridViewTextBoxColumn"
        Me.MRPDataGridViewTextBoxColumn.ReadOnly = True
        'TaxableDataGridViewCheckBoxColumn
        Me.TaxableDataGridViewCheckBoxColumn.DataPropertyName = "Taxable"
        resources.ApplyResources(Me.TaxableDataGridViewCheckBoxColumn, "TaxableDataGridViewCheckBoxColumn")
        Me.TaxableDataGridViewCheckBoxColumn.Name = "TaxableDataGridViewCheckBoxColumn"
        Me.TaxableDataGridViewCheckBoxColumn.ReadOnly = True
        'DescriptionDataGridViewTextBoxColumn
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        resources.ApplyResources(Me.DescriptionDataGridViewTextBoxColumn, "DescriptionDataGridViewTextBoxColumn")
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.ReadOnly = True
        'StockDataGridViewTextBoxColumn
        Me.StockDataGridViewTextBoxColumn.DataPropertyName = "Stock"
        resources.ApplyResources(Me.StockDataGridViewTextBoxColumn, "StockDataGridViewTextBoxColumn")
        Me.StockDataGridViewTextBoxColumn.Name = "StockDataGridViewTextBoxColumn"
        Me.StockDataGridViewTextBoxColumn.ReadOnly = True
        'StockCountDataGridViewTextBoxColumn
        Me.StockCountDataGridViewTextBoxColumn.DataPropertyName = "StockCount"
        resources.ApplyResources(Me.StockCountDataGridViewTextBoxColumn, "StockCountDataGridViewTextBoxColumn")
        Me.StockCountDataGridViewTextBoxColumn.Name = "StockCountDataGridViewTextBoxColumn"
        Me.StockCountDataGridViewTextBoxColumn.ReadOnly = True
        'StockWarnAtDataGridViewTextBoxColumn
        Me.StockWarnAtDataGridViewTextBoxColumn.DataPropertyName = "StockWarnAt"
        resources.ApplyResources(Me.StockWarnAtDataGridViewTextBoxColumn, "StockWarnAtDataGridViewTextBoxColumn")
        Me.StockWarnAtDataGridViewTextBoxColumn.Name = "StockWarnAtDataGridViewTextBoxColumn"
        Me.StockWarnAtDataGridViewTextBoxColumn.ReadOnly = True
        'ProductsBindingSource
        Me.ProductsBindingSource.DataMember = "Products"
        Me.ProductsBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        'lstProducts
        resources.ApplyResources(Me.lstProducts, "lstProducts")
        Me.lstProducts.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstProducts.DisplayMember = "Description"
        Me.lstProducts.ForeColor = System.Drawing.Color.Firebrick
        Me.lstProducts.FormattingEnabled = True
        Me.lstProducts.Name = "lstProducts"
        Me.lstProducts.ValueMember = "Description"
        'Panel3
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Controls.Add(Me.ToolStrip7)
        Me.Panel3.Controls.Add(Me.Label26)
        Me.Panel3.Name = "Panel3"
        'ToolStrip7
        resources.ApplyResources(Me.ToolStrip7, "ToolStrip7")
        Me.ToolStrip7.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip7.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator13, Me.tlbClearItem})
        Me.ToolStrip7.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip7.Name = "ToolStrip7"
        Me.ToolStrip7.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        'ToolStripSeparator13
        resources.ApplyResources(Me.ToolStripSeparator13, "ToolStripSeparator13")
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        'tlbClearItem
        resources.ApplyResources(Me.tlbClearItem, "tlbClearItem")
        Me.tlbClearItem.Name = "tlbClearItem"
        'Label26
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.BackColor = System.Drawing.SystemColors.Info
        Me.Label26.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Label26.Name = "Label26"
        'dateInvoice
        resources.ApplyResources(Me.dateInvoice, "dateInvoice")
        Me.dateInvoice.CalendarForeColor = System.Drawing.Color.Firebrick
        Me.dateInvoice.CalendarMonthBackground = System.Drawing.Color.White
        Me.dateInvoice.CalendarTitleForeColor = System.Drawing.Color.Firebrick
        Me.dateInvoice.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateInvoice.Name = "dateInvoice"
        'chkInvoiceDueDate
        resources.ApplyResources(Me.chkInvoiceDueDate, "chkInvoiceDueDate")
        Me.chkInvoiceDueDate.Checked = True
        Me.chkInvoiceDueDate.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkInvoiceDueDate.ForeColor = System.Drawing.Color.DimGray
        Me.chkInvoiceDueDate.Name = "chkInvoiceDueDate"
        Me.chkInvoiceDueDate.UseVisualStyleBackColor = True
        'Label7
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.Name = "Label7"
        'Label6
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.Name = "Label6"
        'Label4
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.Name = "Label4"
        'TableLayoutPanel2
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.lstLanguagePri, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label11, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label10, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lstLanguageSec, 1, 1)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        'lstLanguagePri
        resources.ApplyResources(Me.lstLanguagePri, "lstLanguagePri")
        Me.lstLanguagePri.BackColor = System.Drawing.SystemColors.Window
        Me.lstLanguagePri.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstLanguagePri.ForeColor = System.Drawing.Color.Firebrick
        Me.lstLanguagePri.FormattingEnabled = True
        Me.lstLanguagePri.Items.AddRange(New Object() {resources.GetString("lstLanguagePri.Items"), resources.GetString("lstLanguagePri.Items1"), resources.GetString("lstLanguagePri.Items2"), resources.GetString("lstLanguagePri.Items3")})
        Me.lstLanguagePri.Name = "lstLanguagePri"
        'Label11
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.Name = "Label11"
        'Label10
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.Name = "Label10"
        'lstLanguageSec
        resources.ApplyResources(Me.lstLanguageSec, "lstLanguageSec")
        Me.lstLanguageSec.BackColor = System.Drawing.SystemColors.Window
        Me.lstLanguageSec.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstLanguageSec.ForeColor = System.Drawing.Color.IndianRed
        Me.lstLanguageSec.FormattingEnabled = True
        Me.lstLanguageSec.Items.AddRange(New Object() {resources.GetString("lstLanguageSec.Items"), resources.GetString("lstLanguageSec.Items1"), resources.GetString("lstLanguageSec.Items2"), resources.GetString("lstLanguageSec.Items3")})
        Me.lstLanguageSec.Name = "lstLanguageSec"
        'ToolStrip2
        resources.ApplyResources(Me.ToolStrip2, "ToolStrip2")
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator2, Me.tlbCompany})
        Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        'ToolStripSeparator2
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        'tlbCompany
        resources.ApplyResources(Me.tlbCompany, "tlbCompany")
        Me.tlbCompany.Name = "tlbCompany"
        'cmbCompany
        resources.ApplyResources(Me.cmbCompany, "cmbCompany")
        Me.cmbCompany.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbCompany.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbCompany.BackColor = System.Drawing.SystemColors.Window
        Me.cmbCompany.DisplayMember = "ID"
        Me.cmbCompany.ForeColor = System.Drawing.Color.Firebrick
        Me.cmbCompany.FormattingEnabled = True
        Me.cmbCompany.Name = "cmbCompany"
        Me.cmbCompany.ValueMember = "ID"
        'ToolStrip3
        resources.ApplyResources(Me.ToolStrip3, "ToolStrip3")
        Me.ToolStrip3.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator3, Me.tlbClients})
        Me.ToolStrip3.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        'ToolStripSeparator3
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        'tlbClients
        resources.ApplyResources(Me.tlbClients, "tlbClients")
        Me.tlbClients.Name = "tlbClients"
        'cmbClients
        resources.ApplyResources(Me.cmbClients, "cmbClients")
        Me.cmbClients.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbClients.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbClients.BackColor = System.Drawing.SystemColors.Window
        Me.cmbClients.DisplayMember = "ID"
        Me.cmbClients.ForeColor = System.Drawing.Color.Firebrick
        Me.cmbClients.FormattingEnabled = True
        Me.cmbClients.Name = "cmbClients"
        Me.cmbClients.ValueMember = "ID"
        'chkAddProducts
        resources.ApplyResources(Me.chkAddProducts, "chkAddProducts")
        Me.chkAddProducts.BackColor = System.Drawing.Color.Transparent
        Me.chkAddProducts.Checked = True
        Me.chkAddProducts.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAddProducts.ForeColor = System.Drawing.Color.DimGray
        Me.chkAddProducts.Name = "chkAddProducts"
        Me.chkAddProducts.TabStop = False
        Me.chkAddProducts.UseVisualStyleBackColor = False
        'gridLabels
        resources.ApplyResources(Me.gridLabels, "gridLabels")
        Me.gridLabels.AllowUserToAddRows = False
        Me.gridLabels.AllowUserToDeleteRows = False
        Me.gridLabels.AutoGenerateColumns = False
        Me.gridLabels.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gridLabels.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridLabels.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn2, Me.EnglishDataGridViewTextBoxColumn, Me.HindiDataGridViewTextBoxColumn, Me.MarathiDataGridViewTextBoxColumn, Me.DefinedNamesDataGridViewTextBoxColumn, Me.CellAddressDataGridViewTextBoxColumn, Me.GujaratiDataGridViewTextBoxColumn, Me.PunjabiDataGridViewTextBoxColumn, Me.BengaliDataGridViewTextBoxColumn, Me.TeluguDataGridViewTextBoxColumn, Me.TamilDataGridViewTextBoxColumn})
        Me.gridLabels.DataSource = Me.TermsBindingSource
        Me.gridLabels.Name = "gridLabels"
        Me.gridLabels.ReadOnly = True
        Me.gridLabels.RowHeadersVisible = False
        Me.gridLabels.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridLabels.StandardTab = True
        'IDDataGridViewTextBoxColumn2
        Me.IDDataGridViewTextBoxColumn2.DataPropertyName = "ID"
        resources.ApplyResources(Me.IDDataGridViewTextBoxColumn2, "IDDataGridViewTextBoxColumn2")
        Me.IDDataGridViewTextBoxColumn2.Name = "IDDataGridViewTextBoxColumn2"
        Me.IDDataGridViewTextBoxColumn2.ReadOnly = True
        'EnglishDataGridViewTextBoxColumn
        Me.EnglishDataGridViewTextBoxColumn.DataPropertyName = "English"
        resources.ApplyResources(Me.EnglishDataGridViewTextBoxColumn, "EnglishDataGridViewTextBoxColumn")
        Me.EnglishDataGridViewTextBoxColumn.Name = "EnglishDataGridViewTextBoxColumn"
        Me.EnglishDataGridViewTextBoxColumn.ReadOnly = True
        'HindiDataGridViewTextBoxColumn
        Me.HindiDataGridViewTextBoxColumn.DataPropertyName = "Hindi"
        resources.ApplyResources(Me.HindiDataGridViewTextBoxColumn, "HindiDataGridViewTextBoxColumn")
        Me.HindiDataGridViewTextBoxColumn.Name = "HindiDataGridViewTextBoxColumn"
        Me.HindiDataGridViewTextBoxColumn.ReadOnly = True
        'MarathiDataGridViewTextBoxColumn
        Me.MarathiDataGridViewTextBoxColumn.DataPropertyName = "Marathi"
        resources.ApplyResources(Me.MarathiDataGridViewTextBoxColumn, "MarathiDataGridViewTextBoxColumn")
        Me.MarathiDataGridViewTextBoxColumn.Name = "MarathiDataGridViewTextBoxColumn"
        Me.MarathiDataGridViewTextBoxColumn.ReadOnly = True
        'DefinedNamesDataGridViewTextBoxColumn
        Me.DefinedNamesDataGridViewTextBoxColumn.DataPropertyName = "Defined_Names"
        resources.ApplyResources(Me.DefinedNamesDataGridViewTextBoxColumn, "DefinedNamesDataGridViewTextBoxColumn")
        Me.DefinedNamesDataGridViewTextBoxColumn.Name = "DefinedNamesDataGridViewTextBoxColumn"
        Me.DefinedNamesDataGridViewTextBoxColumn.ReadOnly = True
        'CellAddressDataGridViewTextBoxColumn
        Me.CellAddressDataGridViewTextBoxColumn.DataPropertyName = "CellAddress"
        resources.ApplyResources(Me.CellAddressDataGridViewTextBoxColumn, "CellAddressDataGridViewTextBoxColumn")
        Me.CellAddressDataGridViewTextBoxColumn.Name = "CellAddressDataGridViewTextBoxColumn"
        Me.CellAddressDataGridViewTextBoxColumn.ReadOnly = True
        'GujaratiDataGridViewTextBoxColumn
        Me.GujaratiDataGridViewTextBoxColumn.DataPropertyName = "Gujarati"
        resources.ApplyResources(Me.GujaratiDataGridViewTextBoxColumn, "GujaratiDataGridViewTextBoxColumn")
        Me.GujaratiDataGridViewTextBoxColumn.Name = "GujaratiDataGridViewTextBoxColumn"
        Me.GujaratiDataGridViewTextBoxColumn.ReadOnly = True
        'PunjabiDataGridViewTextBoxColumn
        Me.PunjabiDataGridViewTextBoxColumn.DataPropertyName = "Punjabi"
        resources.ApplyResources(Me.PunjabiDataGridViewTextBoxColumn, "PunjabiDataGridViewTextBoxColumn")
        Me.PunjabiDataGridViewTextBoxColumn.Name = "PunjabiDataGridViewTextBoxColumn"
        Me.PunjabiDataGridViewTextBoxColumn.ReadOnly = True
        'BengaliDataGridViewTextBoxColumn
        Me.BengaliDataGridViewTextBoxColumn.DataPropertyName = "Bengali"
        resources.ApplyResources(Me.BengaliDataGridViewTextBoxColumn, "BengaliDataGridViewTextBoxColumn")
        Me.BengaliDataGridViewTextBoxColumn.Name = "BengaliDataGridViewTextBoxColumn"
        Me.BengaliDataGridViewTextBoxColumn.ReadOnly = True
        'TeluguDataGridViewTextBoxColumn
        Me.TeluguDataGridViewTextBoxColumn.DataPropertyName = "Telugu"
        resources.ApplyResources(Me.TeluguDataGridViewTextBoxColumn, "TeluguDataGridViewTextBoxColumn")
        Me.TeluguDataGridViewTextBoxColumn.Name = "TeluguDataGridViewTextBoxColumn"
        Me.TeluguDataGridViewTextBoxColumn.ReadOnly = True
        'TamilDataGridViewTextBoxColumn
        Me.TamilDataGridViewTextBoxColumn.DataPropertyName = "Tamil"
        resources.ApplyResources(Me.TamilDataGridViewTextBoxColumn, "TamilDataGridViewTextBoxColumn")
        Me.TamilDataGridViewTextBoxColumn.Name = "TamilDataGridViewTextBoxColumn"
        Me.TamilDataGridViewTextBoxColumn.ReadOnly = True
        'TermsBindingSource
        Me.TermsBindingSource.DataMember = "Terms"
        Me.TermsBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        'LanguagesBindingSource
        Me.LanguagesBindingSource.DataMember = "Languages"
        Me.LanguagesBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        'ImageList1
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "back.png")
        Me.ImageList1.Images.SetKeyName(1, "circle_frame.png")
        Me.ImageList1.Images.SetKeyName(2, "comment_edit.png")
        Me.ImageList1.Images.SetKeyName(3, "disk.png")
        Me.ImageList1.Images.SetKeyName(4, "disk1.png")
        Me.ImageList1.Images.SetKeyName(5, "fileclose.png")
        Me.ImageList1.Images.SetKeyName(6, "fileclose1.png")
        Me.ImageList1.Images.SetKeyName(7, "hindi-billing-sftware.png")
        Me.ImageList1.Images.SetKeyName(8, "print.png")
        Me.ImageList1.Images.SetKeyName(9, "print_16x16.gif")
        Me.ImageList1.Images.SetKeyName(10, "remove.png")
        Me.ImageList1.Images.SetKeyName(11, "Save.png")
        Me.ImageList1.Images.SetKeyName(12, "user_business_boss.png")
        Me.ImageList1.Images.SetKeyName(13, "user_business_boss1.png")
        Me.ImageList1.Images.SetKeyName(14, "user-profile-add.png")
        'TableAdapterManager
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ClientsTableAdapter = Me.ClientsTableAdapter
        Me.TableAdapterManager.CompanyTableAdapter = Nothing
        Me.TableAdapterManager.CurrencyTableAdapter = Me.CurrencyTableAdapter
        Me.TableAdapterManager.DefaultsTableAdapter = Nothing
        Me.TableAdapterManager.defaultUserTableAdapter = Nothing
        Me.TableAdapterManager.FieldsTableAdapter = Me.FieldsTableAdapter
        Me.TableAdapterManager.InvoiceBodyTableAdapter = Nothing
        Me.TableAdapterManager.InvoiceFieldsTableAdapter = Me.InvoiceFieldsTableAdapter
        Me.TableAdapterManager.InvoiceMainTableAdapter = Me.InvoiceMainTableAdapter
        Me.TableAdapterManager.InvoicePaymentTableAdapter = Me.InvoicePaymentTableAdapter
        Me.TableAdapterManager.InvoiceShipmentTableAdapter = Me.InvoiceShipmentTableAdapter
        Me.TableAdapterManager.LanguagesTableAdapter = Me.LanguagesTableAdapter
        Me.TableAdapterManager.logEntiesTableAdapter = Nothing
        Me.TableAdapterManager.PaymentModeTableAdapter = Me.PaymentModeTableAdapter
        Me.TableAdapterManager.ProductsTableAdapter = Me.ProductsTableAdapter
        Me.TableAdapterManager.ProfileTableAdapter = Nothing
        Me.TableAdapterManager.SalesPersonalsTableAdapter = Nothing
        Me.TableAdapterManager.ShipmentModeTableAdapter = Nothing
        Me.TableAdapterManager.TermsTableAdapter = Me.TermsTableAdapter
        Me.TableAdapterManager.UpdateOrder = ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.userMasterTableAdapter = Nothing
        'ClientsTableAdapter
        Me.ClientsTableAdapter.ClearBeforeFill = True
        'CurrencyTableAdapter
        Me.CurrencyTableAdapter.ClearBeforeFill = True
        'FieldsTableAdapter
        Me.FieldsTableAdapter.ClearBeforeFill = True
        'InvoiceFieldsTableAdapter
        Me.InvoiceFieldsTableAdapter.ClearBeforeFill = True
        'InvoiceMainTableAdapter
        Me.InvoiceMainTableAdapter.ClearBeforeFill = True
        'InvoicePaymentTableAdapter
        Me.InvoicePaymentTableAdapter.ClearBeforeFill = True
        'InvoiceShipmentTableAdapter
        Me.InvoiceShipmentTableAdapter.ClearBeforeFill = True
        'LanguagesTableAdapter
        Me.LanguagesTableAdapter.ClearBeforeFill = True
        'PaymentModeTableAdapter
        Me.PaymentModeTableAdapter.ClearBeforeFill = True
        'ProductsTableAdapter
        Me.ProductsTableAdapter.ClearBeforeFill = True
        'TermsTableAdapter
        Me.TermsTableAdapter.ClearBeforeFill = True
        'InvoiceMainBindingSource
        Me.InvoiceMainBindingSource.DataMember = "InvoiceMain"
        Me.InvoiceMainBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        'InvoiceBodyBindingSource
        Me.InvoiceBodyBindingSource.DataMember = "InvoiceBody"
        Me.InvoiceBodyBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        'InvoiceBodyTableAdapter
        Me.InvoiceBodyTableAdapter.ClearBeforeFill = True
        'GroupBox7
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Controls.Add(Me.ToolStrip6)
        Me.GroupBox7.Controls.Add(Me.Panel6)
        Me.GroupBox7.Controls.Add(Me.cmbRef)
        Me.GroupBox7.Controls.Add(Me.cmbPO)
        Me.GroupBox7.Controls.Add(Me.txtShipCost)
        Me.GroupBox7.Controls.Add(Me.chkShipCost)
        Me.GroupBox7.Controls.Add(Me.txtDueDaysAllowance)
        Me.GroupBox7.Controls.Add(Me.chkRefNo)
        Me.GroupBox7.Controls.Add(Me.chkPO)
        Me.GroupBox7.Controls.Add(Me.chkClientID)
        Me.GroupBox7.Controls.Add(Me.chkInvoiceDueDate)
        Me.GroupBox7.Controls.Add(Me.Label7)
        Me.GroupBox7.Controls.Add(Me.dateInvoice)
        Me.GroupBox7.Controls.Add(Me.cmbSalesRep)
        Me.GroupBox7.Controls.Add(Me.chkSalesRep)
        Me.GroupBox7.Controls.Add(Me.lblShipCharge)
        Me.GroupBox7.ForeColor = System.Drawing.Color.IndianRed
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        'ToolStrip6
        resources.ApplyResources(Me.ToolStrip6, "ToolStrip6")
        Me.ToolStrip6.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator9, Me.tlbUpdateInvoiceDetail})
        Me.ToolStrip6.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip6.Name = "ToolStrip6"
        'ToolStripSeparator9
        resources.ApplyResources(Me.ToolStripSeparator9, "ToolStripSeparator9")
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        'tlbUpdateInvoiceDetail
        resources.ApplyResources(Me.tlbUpdateInvoiceDetail, "tlbUpdateInvoiceDetail")
        Me.tlbUpdateInvoiceDetail.Name = "tlbUpdateInvoiceDetail"
        'Panel6
        resources.ApplyResources(Me.Panel6, "Panel6")
        Me.Panel6.BackColor = System.Drawing.Color.Silver
        Me.Panel6.Name = "Panel6"
        'cmbRef
        resources.ApplyResources(Me.cmbRef, "cmbRef")
        Me.cmbRef.BackColor = System.Drawing.SystemColors.Window
        Me.cmbRef.Name = "cmbRef"
        'cmbPO
        resources.ApplyResources(Me.cmbPO, "cmbPO")
        Me.cmbPO.BackColor = System.Drawing.SystemColors.Window
        Me.cmbPO.Name = "cmbPO"
        'txtShipCost
        resources.ApplyResources(Me.txtShipCost, "txtShipCost")
        Me.txtShipCost.BackColor = System.Drawing.SystemColors.Window
        Me.txtShipCost.Name = "txtShipCost"
        'chkShipCost
        resources.ApplyResources(Me.chkShipCost, "chkShipCost")
        Me.chkShipCost.Checked = True
        Me.chkShipCost.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkShipCost.ForeColor = System.Drawing.Color.DimGray
        Me.chkShipCost.Name = "chkShipCost"
        Me.chkShipCost.UseVisualStyleBackColor = True
        'txtDueDaysAllowance
        resources.ApplyResources(Me.txtDueDaysAllowance, "txtDueDaysAllowance")
        Me.txtDueDaysAllowance.BackColor = System.Drawing.SystemColors.Window
        Me.txtDueDaysAllowance.ForeColor = System.Drawing.Color.Firebrick
        Me.txtDueDaysAllowance.Name = "txtDueDaysAllowance"
        'chkRefNo
        resources.ApplyResources(Me.chkRefNo, "chkRefNo")
        Me.chkRefNo.Checked = True
        Me.chkRefNo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRefNo.ForeColor = System.Drawing.Color.DimGray
        Me.chkRefNo.Name = "chkRefNo"
        Me.chkRefNo.UseVisualStyleBackColor = True
        'chkPO
        resources.ApplyResources(Me.chkPO, "chkPO")
        Me.chkPO.Checked = True
        Me.chkPO.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPO.ForeColor = System.Drawing.Color.DimGray
        Me.chkPO.Name = "chkPO"
        Me.chkPO.UseVisualStyleBackColor = True
        'chkClientID
        resources.ApplyResources(Me.chkClientID, "chkClientID")
        Me.chkClientID.Checked = True
        Me.chkClientID.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkClientID.ForeColor = System.Drawing.Color.DimGray
        Me.chkClientID.Name = "chkClientID"
        Me.chkClientID.UseVisualStyleBackColor = True
        'cmbSalesRep
        resources.ApplyResources(Me.cmbSalesRep, "cmbSalesRep")
        Me.cmbSalesRep.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbSalesRep.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbSalesRep.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSalesRep.DataSource = Me.SalesPersonalsBindingSource
        Me.cmbSalesRep.DisplayMember = "Name"
        Me.cmbSalesRep.ForeColor = System.Drawing.Color.Firebrick
        Me.cmbSalesRep.FormattingEnabled = True
        Me.cmbSalesRep.Name = "cmbSalesRep"
        Me.cmbSalesRep.ValueMember = "ID"
        'SalesPersonalsBindingSource
        Me.SalesPersonalsBindingSource.DataMember = "SalesPersonals"
        Me.SalesPersonalsBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        'chkSalesRep
        resources.ApplyResources(Me.chkSalesRep, "chkSalesRep")
        Me.chkSalesRep.Checked = True
        Me.chkSalesRep.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSalesRep.ForeColor = System.Drawing.Color.DimGray
        Me.chkSalesRep.Name = "chkSalesRep"
        Me.chkSalesRep.UseVisualStyleBackColor = True
        'lblShipCharge
        resources.ApplyResources(Me.lblShipCharge, "lblShipCharge")
        Me.lblShipCharge.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceShipmentBindingSource, "ShippingCharge", True))
        Me.lblShipCharge.Name = "lblShipCharge"
        'InvoiceShipmentBindingSource
        Me.InvoiceShipmentBindingSource.DataMember = "InvoiceShipment"
        Me.InvoiceShipmentBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        'GroupBox4
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Controls.Add(Me.ToolStrip3)
        Me.GroupBox4.Controls.Add(Me.ToolStrip2)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.cmbCompany)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.cmbClients)
        Me.GroupBox4.Controls.Add(Me.cmbClientContact)
        Me.GroupBox4.ForeColor = System.Drawing.Color.IndianRed
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        'cmbClientContact
        resources.ApplyResources(Me.cmbClientContact, "cmbClientContact")
        Me.cmbClientContact.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbClientContact.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbClientContact.BackColor = System.Drawing.Color.AliceBlue
        Me.cmbClientContact.ForeColor = System.Drawing.Color.Firebrick
        Me.cmbClientContact.FormattingEnabled = True
        Me.cmbClientContact.Name = "cmbClientContact"
        'GroupBox6
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Controls.Add(Me.cmbTemplate)
        Me.GroupBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        'GroupBox8
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Controls.Add(Me.TableLayoutPanel7)
        Me.GroupBox8.Controls.Add(Me.gridFields)
        Me.GroupBox8.Controls.Add(Me.gridItems)
        Me.GroupBox8.Controls.Add(Me.gridDefault)
        Me.GroupBox8.Controls.Add(Me.gridInvoice)
        Me.GroupBox8.ForeColor = System.Drawing.Color.IndianRed
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        'gridFields
        resources.ApplyResources(Me.gridFields, "gridFields")
        Me.gridFields.AllowUserToAddRows = False
        Me.gridFields.AllowUserToDeleteRows = False
        Me.gridFields.AutoGenerateColumns = False
        Me.gridFields.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridFields.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.FixDataGridViewTextBoxColumn, Me.RateDataGridViewTextBoxColumn, Me.ValueDataGridViewTextBoxColumn, Me.Plus, Me.ID})
        Me.gridFields.DataSource = Me.InvoiceFieldsBindingSource
        Me.gridFields.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.gridFields.MultiSelect = False
        Me.gridFields.Name = "gridFields"
        Me.gridFields.ReadOnly = True
        Me.gridFields.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        'DataGridViewTextBoxColumn1
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Name"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        'FixDataGridViewTextBoxColumn
        Me.FixDataGridViewTextBoxColumn.DataPropertyName = "Fix"
        resources.ApplyResources(Me.FixDataGridViewTextBoxColumn, "FixDataGridViewTextBoxColumn")
        Me.FixDataGridViewTextBoxColumn.Name = "FixDataGridViewTextBoxColumn"
        Me.FixDataGridViewTextBoxColumn.ReadOnly = True
        'RateDataGridViewTextBoxColumn
        Me.RateDataGridViewTextBoxColumn.DataPropertyName = "Rate"
        resources.ApplyResources(Me.RateDataGridViewTextBoxColumn, "RateDataGridViewTextBoxColumn")
        Me.RateDataGridViewTextBoxColumn.Name = "RateDataGridViewTextBoxColumn"
        Me.RateDataGridViewTextBoxColumn.ReadOnly = True
        'ValueDataGridViewTextBoxColumn
        Me.ValueDataGridViewTextBoxColumn.DataPropertyName = "Value"
        resources.ApplyResources(Me.ValueDataGridViewTextBoxColumn, "ValueDataGridViewTextBoxColumn")
        Me.ValueDataGridViewTextBoxColumn.Name = "ValueDataGridViewTextBoxColumn"
        Me.ValueDataGridViewTextBoxColumn.ReadOnly = True
        'Plus
        Me.Plus.DataPropertyName = "Plus"
        resources.ApplyResources(Me.Plus, "Plus")
        Me.Plus.Name = "Plus"
        Me.Plus.ReadOnly = True
        'ID
        Me.ID.DataPropertyName = "ID"
        resources.ApplyResources(Me.ID, "ID")
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        'InvoiceFieldsBindingSource
        Me.InvoiceFieldsBindingSource.DataMember = "InvoiceFields"
        Me.InvoiceFieldsBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        'gridItems
        resources.ApplyResources(Me.gridItems, "gridItems")
        Me.gridItems.AllowUserToAddRows = False
        Me.gridItems.AllowUserToDeleteRows = False
        Me.gridItems.AutoGenerateColumns = False
        Me.gridItems.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridItems.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ItemsDataGridViewTextBoxColumn, Me.QuantitiesDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn2, Me.AmountDataGridViewTextBoxColumn})
        Me.gridItems.DataSource = Me.InvoiceBodyBindingSource
        Me.gridItems.Name = "gridItems"
        Me.gridItems.ReadOnly = True
        'ItemsDataGridViewTextBoxColumn
        Me.ItemsDataGridViewTextBoxColumn.DataPropertyName = "Items"
        resources.ApplyResources(Me.ItemsDataGridViewTextBoxColumn, "ItemsDataGridViewTextBoxColumn")
        Me.ItemsDataGridViewTextBoxColumn.Name = "ItemsDataGridViewTextBoxColumn"
        Me.ItemsDataGridViewTextBoxColumn.ReadOnly = True
        'QuantitiesDataGridViewTextBoxColumn
        Me.QuantitiesDataGridViewTextBoxColumn.DataPropertyName = "Quantities"
        resources.ApplyResources(Me.QuantitiesDataGridViewTextBoxColumn, "QuantitiesDataGridViewTextBoxColumn")
        Me.QuantitiesDataGridViewTextBoxColumn.Name = "QuantitiesDataGridViewTextBoxColumn"
        Me.QuantitiesDataGridViewTextBoxColumn.ReadOnly = True
        'DataGridViewTextBoxColumn2
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "UnitPrice"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        'AmountDataGridViewTextBoxColumn
        Me.AmountDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.AmountDataGridViewTextBoxColumn.DataPropertyName = "Amount"
        resources.ApplyResources(Me.AmountDataGridViewTextBoxColumn, "AmountDataGridViewTextBoxColumn")
        Me.AmountDataGridViewTextBoxColumn.Name = "AmountDataGridViewTextBoxColumn"
        Me.AmountDataGridViewTextBoxColumn.ReadOnly = True
        'gridDefault
        resources.ApplyResources(Me.gridDefault, "gridDefault")
        Me.gridDefault.AllowUserToAddRows = False
        Me.gridDefault.AllowUserToDeleteRows = False
        Me.gridDefault.AutoGenerateColumns = False
        Me.gridDefault.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridDefault.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn1, Me.TemplateIDDataGridViewTextBoxColumn, Me.PrimaryLanguageIDDataGridViewTextBoxColumn, Me.SecondaryLanguageIDDataGridViewTextBoxColumn, Me.CompanyNameDataGridViewTextBoxColumn, Me.ClientNameDataGridViewTextBoxColumn, Me.SalesRepDataGridViewCheckBoxColumn, Me.PoNoDataGridViewCheckBoxColumn, Me.RefNoDataGridViewCheckBoxColumn, Me.ShipCostDataGridViewCheckBoxColumn, Me.DueDaysDataGridViewCheckBoxColumn, Me.NotesDataGridViewTextBoxColumn, Me.UserByDataGridViewTextBoxColumn, Me.DateChangeDataGridViewTextBoxColumn, Me.CurrencyDataGridViewTextBoxColumn, Me.ProfileNameDataGridViewTextBoxColumn, Me.ClientIDDataGridViewCheckBoxColumn})
        Me.gridDefault.DataSource = Me.DefaultsBindingSource
        Me.gridDefault.Name = "gridDefault"
        Me.gridDefault.ReadOnly = True
        'IDDataGridViewTextBoxColumn1
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        resources.ApplyResources(Me.IDDataGridViewTextBoxColumn1, "IDDataGridViewTextBoxColumn1")
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        Me.IDDataGridViewTextBoxColumn1.ReadOnly = True
        'TemplateIDDataGridViewTextBoxColumn
        Me.TemplateIDDataGridViewTextBoxColumn.DataPropertyName = "templateID"
        resources.ApplyResources(Me.TemplateIDDataGridViewTextBoxColumn, "TemplateIDDataGridViewTextBoxColumn")
        Me.TemplateIDDataGridViewTextBoxColumn.Name = "TemplateIDDataGridViewTextBoxColumn"
        Me.TemplateIDDataGridViewTextBoxColumn.ReadOnly = True
        'PrimaryLanguageIDDataGridViewTextBoxColumn
        Me.PrimaryLanguageIDDataGridViewTextBoxColumn.DataPropertyName = "primaryLanguageID"
        resources.ApplyResources(Me.PrimaryLanguageIDDataGridViewTextBoxColumn, "PrimaryLanguageIDDataGridViewTextBoxColumn")
        Me.PrimaryLanguageIDDataGridViewTextBoxColumn.Name = "PrimaryLanguageIDDataGridViewTextBoxColumn"
        Me.PrimaryLanguageIDDataGridViewTextBoxColumn.ReadOnly = True
        'SecondaryLanguageIDDataGridViewTextBoxColumn
        Me.SecondaryLanguageIDDataGridViewTextBoxColumn.DataPropertyName = "secondaryLanguageID"
        resources.ApplyResources(Me.SecondaryLanguageIDDataGridViewTextBoxColumn, "SecondaryLanguageIDDataGridViewTextBoxColumn")
        Me.SecondaryLanguageIDDataGridViewTextBoxColumn.Name = "SecondaryLanguageIDDataGridViewTextBoxColumn"
        Me.SecondaryLanguageIDDataGridViewTextBoxColumn.ReadOnly = True
        'CompanyNameDataGridViewTextBoxColumn
        Me.CompanyNameDataGridViewTextBoxColumn.DataPropertyName = "companyName"
        resources.ApplyResources(Me.CompanyNameDataGridViewTextBoxColumn, "CompanyNameDataGridViewTextBoxColumn")
        Me.CompanyNameDataGridViewTextBoxColumn.Name = "CompanyNameDataGridViewTextBoxColumn"
        Me.CompanyNameDataGridViewTextBoxColumn.ReadOnly = True
        'ClientNameDataGridViewTextBoxColumn
        Me.ClientNameDataGridViewTextBoxColumn.DataPropertyName = "clientName"
        resources.ApplyResources(Me.ClientNameDataGridViewTextBoxColumn, "ClientNameDataGridViewTextBoxColumn")
        Me.ClientNameDataGridViewTextBoxColumn.Name = "ClientNameDataGridViewTextBoxColumn"
        Me.ClientNameDataGridViewTextBoxColumn.ReadOnly = True
        'SalesRepDataGridViewCheckBoxColumn
        Me.SalesRepDataGridViewCheckBoxColumn.DataPropertyName = "salesRep"
        resources.ApplyResources(Me.SalesRepDataGridViewCheckBoxColumn, "SalesRepDataGridViewCheckBoxColumn")
        Me.SalesRepDataGridViewCheckBoxColumn.Name = "SalesRepDataGridViewCheckBoxColumn"
        Me.SalesRepDataGridViewCheckBoxColumn.ReadOnly = True
        'PoNoDataGridViewCheckBoxColumn
        Me.PoNoDataGridViewCheckBoxColumn.DataPropertyName = "poNo"
        resources.ApplyResources(Me.PoNoDataGridViewCheckBoxColumn, "PoNoDataGridViewCheckBoxColumn")
        Me.PoNoDataGridViewCheckBoxColumn.Name = "PoNoDataGridViewCheckBoxColumn"
        Me.PoNoDataGridViewCheckBoxColumn.ReadOnly = True
        'RefNoDataGridViewCheckBoxColumn
        Me.RefNoDataGridViewCheckBoxColumn.DataPropertyName = "refNo"
        resources.ApplyResources(Me.RefNoDataGridViewCheckBoxColumn, "RefNoDataGridViewCheckBoxColumn")
        Me.RefNoDataGridViewCheckBoxColumn.Name = "RefNoDataGridViewCheckBoxColumn"
        Me.RefNoDataGridViewCheckBoxColumn.ReadOnly = True
        'ShipCostDataGridViewCheckBoxColumn
        Me.ShipCostDataGridViewCheckBoxColumn.DataPropertyName = "shipCost"
        resources.ApplyResources(Me.ShipCostDataGridViewCheckBoxColumn, "ShipCostDataGridViewCheckBoxColumn")
        Me.ShipCostDataGridViewCheckBoxColumn.Name = "ShipCostDataGridViewCheckBoxColumn"
        Me.ShipCostDataGridViewCheckBoxColumn.ReadOnly = True
        'DueDaysDataGridViewCheckBoxColumn
        Me.DueDaysDataGridViewCheckBoxColumn.DataPropertyName = "dueDays"
        resources.ApplyResources(Me.DueDaysDataGridViewCheckBoxColumn, "DueDaysDataGridViewCheckBoxColumn")
        Me.DueDaysDataGridViewCheckBoxColumn.Name = "DueDaysDataGridViewCheckBoxColumn"
        Me.DueDaysDataGridViewCheckBoxColumn.ReadOnly = True
        'NotesDataGridViewTextBoxColumn
        Me.NotesDataGridViewTextBoxColumn.DataPropertyName = "notes"
        resources.ApplyResources(Me.NotesDataGridViewTextBoxColumn, "NotesDataGridViewTextBoxColumn")
        Me.NotesDataGridViewTextBoxColumn.Name = "NotesDataGridViewTextBoxColumn"
        Me.NotesDataGridViewTextBoxColumn.ReadOnly = True
        'UserByDataGridViewTextBoxColumn
        Me.UserByDataGridViewTextBoxColumn.DataPropertyName = "userBy"
        resources.ApplyResources(Me.UserByDataGridViewTextBoxColumn, "UserByDataGridViewTextBoxColumn")
        Me.UserByDataGridViewTextBoxColumn.Name = "UserByDataGridViewTextBoxColumn"
        Me.UserByDataGridViewTextBoxColumn.ReadOnly = True
        'DateChangeDataGridViewTextBoxColumn
        Me.DateChangeDataGridViewTextBoxColumn.DataPropertyName = "dateChange"
        resources.ApplyResources(Me.DateChangeDataGridViewTextBoxColumn, "DateChangeDataGridViewTextBoxColumn")
        Me.DateChangeDataGridViewTextBoxColumn.Name = "DateChangeDataGridViewTextBoxColumn"
        Me.DateChangeDataGridViewTextBoxColumn.ReadOnly = True
        'CurrencyDataGridViewTextBoxColumn
        Me.CurrencyDataGridViewTextBoxColumn.DataPropertyName = "currency"
        resources.ApplyResources(Me.CurrencyDataGridViewTextBoxColumn, "CurrencyDataGridViewTextBoxColumn")
        Me.CurrencyDataGridViewTextBoxColumn.Name = "CurrencyDataGridViewTextBoxColumn"
        Me.CurrencyDataGridViewTextBoxColumn.ReadOnly = True
        'ProfileNameDataGridViewTextBoxColumn
        Me.ProfileNameDataGridViewTextBoxColumn.DataPropertyName = "profileName"
        resources.ApplyResources(Me.ProfileNameDataGridViewTextBoxColumn, "ProfileNameDataGridViewTextBoxColumn")
        Me.ProfileNameDataGridViewTextBoxColumn.Name = "ProfileNameDataGridViewTextBoxColumn"
        Me.ProfileNameDataGridViewTextBoxColumn.ReadOnly = True
        'ClientIDDataGridViewCheckBoxColumn
        Me.ClientIDDataGridViewCheckBoxColumn.DataPropertyName = "clientID"
        resources.ApplyResources(Me.ClientIDDataGridViewCheckBoxColumn, "ClientIDDataGridViewCheckBoxColumn")
        Me.ClientIDDataGridViewCheckBoxColumn.Name = "ClientIDDataGridViewCheckBoxColumn"
        Me.ClientIDDataGridViewCheckBoxColumn.ReadOnly = True
        'DefaultsBindingSource
        Me.DefaultsBindingSource.DataMember = "Defaults"
        Me.DefaultsBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        'gridInvoice
        resources.ApplyResources(Me.gridInvoice, "gridInvoice")
        Me.gridInvoice.AllowUserToAddRows = False
        Me.gridInvoice.AllowUserToDeleteRows = False
        Me.gridInvoice.AutoGenerateColumns = False
        Me.gridInvoice.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gridInvoice.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridInvoice.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.InvoiceNoDataGridViewTextBoxColumn, Me.InvoiceDateDataGridViewTextBoxColumn, Me.DueDate, Me.PONoDataGridViewTextBoxColumn, Me.CustomerCompanyDataGridViewTextBoxColumn, Me.SalesRepDataGridViewTextBoxColumn, Me.GrandTotalDataGridViewTextBoxColumn, Me.PaymentStatusDataGridViewTextBoxColumn, Me.CompanyName, Me.CustomerID, Me.SalesRep, Me.RefNo, Me.PrimaryLanguage, Me.SecondaryLanguage})
        Me.gridInvoice.DataSource = Me.InvoiceMainBindingSource
        Me.gridInvoice.Name = "gridInvoice"
        Me.gridInvoice.ReadOnly = True
        Me.gridInvoice.RowHeadersVisible = False
        Me.gridInvoice.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridInvoice.StandardTab = True
        'InvoiceNoDataGridViewTextBoxColumn
        Me.InvoiceNoDataGridViewTextBoxColumn.DataPropertyName = "InvoiceNo"
        resources.ApplyResources(Me.InvoiceNoDataGridViewTextBoxColumn, "InvoiceNoDataGridViewTextBoxColumn")
        Me.InvoiceNoDataGridViewTextBoxColumn.Name = "InvoiceNoDataGridViewTextBoxColumn"
        Me.InvoiceNoDataGridViewTextBoxColumn.ReadOnly = True
        'InvoiceDateDataGridViewTextBoxColumn
        Me.InvoiceDateDataGridViewTextBoxColumn.DataPropertyName = "InvoiceDate"
        resources.ApplyResources(Me.InvoiceDateDataGridViewTextBoxColumn, "InvoiceDateDataGridViewTextBoxColumn")
        Me.InvoiceDateDataGridViewTextBoxColumn.Name = "InvoiceDateDataGridViewTextBoxColumn"
        Me.InvoiceDateDataGridViewTextBoxColumn.ReadOnly = True
        'DueDate
        Me.DueDate.DataPropertyName = "DueDate"
        resources.ApplyResources(Me.DueDate, "DueDate")
        Me.DueDate.Name = "DueDate"
        Me.DueDate.ReadOnly = True
        'PONoDataGridViewTextBoxColumn
        Me.PONoDataGridViewTextBoxColumn.DataPropertyName = "PONo"
        resources.ApplyResources(Me.PONoDataGridViewTextBoxColumn, "PONoDataGridViewTextBoxColumn")
        Me.PONoDataGridViewTextBoxColumn.Name = "PONoDataGridViewTextBoxColumn"
        Me.PONoDataGridViewTextBoxColumn.ReadOnly = True
        'CustomerCompanyDataGridViewTextBoxColumn
        Me.CustomerCompanyDataGridViewTextBoxColumn.DataPropertyName = "CustomerCompany"
        resources.ApplyResources(Me.CustomerCompanyDataGridViewTextBoxColumn, "CustomerCompanyDataGridViewTextBoxColumn")
        Me.CustomerCompanyDataGridViewTextBoxColumn.Name = "CustomerCompanyDataGridViewTextBoxColumn"
        Me.CustomerCompanyDataGridViewTextBoxColumn.ReadOnly = True
        'SalesRepDataGridViewTextBoxColumn
        Me.SalesRepDataGridViewTextBoxColumn.DataPropertyName = "SalesRep"
        resources.ApplyResources(Me.SalesRepDataGridViewTextBoxColumn, "SalesRepDataGridViewTextBoxColumn")
        Me.SalesRepDataGridViewTextBoxColumn.Name = "SalesRepDataGridViewTextBoxColumn"
        Me.SalesRepDataGridViewTextBoxColumn.ReadOnly = True
        'GrandTotalDataGridViewTextBoxColumn
        Me.GrandTotalDataGridViewTextBoxColumn.DataPropertyName = "GrandTotal"
        resources.ApplyResources(Me.GrandTotalDataGridViewTextBoxColumn, "GrandTotalDataGridViewTextBoxColumn")
        Me.GrandTotalDataGridViewTextBoxColumn.Name = "GrandTotalDataGridViewTextBoxColumn"
        Me.GrandTotalDataGridViewTextBoxColumn.ReadOnly = True
        'PaymentStatusDataGridViewTextBoxColumn
        Me.PaymentStatusDataGridViewTextBoxColumn.DataPropertyName = "PaymentStatus"
        resources.ApplyResources(Me.PaymentStatusDataGridViewTextBoxColumn, "PaymentStatusDataGridViewTextBoxColumn")
        Me.PaymentStatusDataGridViewTextBoxColumn.Name = "PaymentStatusDataGridViewTextBoxColumn"
        Me.PaymentStatusDataGridViewTextBoxColumn.ReadOnly = True
        'CompanyName
        Me.CompanyName.DataPropertyName = "CompanyName"
        resources.ApplyResources(Me.CompanyName, "CompanyName")
        Me.CompanyName.Name = "CompanyName"
        Me.CompanyName.ReadOnly = True
        'CustomerID
        Me.CustomerID.DataPropertyName = "CustomerID"
        resources.ApplyResources(Me.CustomerID, "CustomerID")
        Me.CustomerID.Name = "CustomerID"
        Me.CustomerID.ReadOnly = True
        'SalesRep
        Me.SalesRep.DataPropertyName = "SalesRep"
        resources.ApplyResources(Me.SalesRep, "SalesRep")
        Me.SalesRep.Name = "SalesRep"
        Me.SalesRep.ReadOnly = True
        'RefNo
        Me.RefNo.DataPropertyName = "RefNo"
        resources.ApplyResources(Me.RefNo, "RefNo")
        Me.RefNo.Name = "RefNo"
        Me.RefNo.ReadOnly = True
        'PrimaryLanguage
        Me.PrimaryLanguage.DataPropertyName = "PrimaryLanguage"
        resources.ApplyResources(Me.PrimaryLanguage, "PrimaryLanguage")
        Me.PrimaryLanguage.Name = "PrimaryLanguage"
        Me.PrimaryLanguage.ReadOnly = True
        'SecondaryLanguage
        Me.SecondaryLanguage.DataPropertyName = "SecondaryLanguage"
        resources.ApplyResources(Me.SecondaryLanguage, "SecondaryLanguage")
        Me.SecondaryLanguage.Name = "SecondaryLanguage"
        Me.SecondaryLanguage.ReadOnly = True
        'GroupBox1
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.tableLayoutProducts)
        Me.GroupBox1.ForeColor = System.Drawing.Color.IndianRed
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        'ProfileBindingSource
        Me.ProfileBindingSource.DataMember = "Profile"
        Me.ProfileBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        'SalesPersonalsTableAdapter
        Me.SalesPersonalsTableAdapter.ClearBeforeFill = True
        'ProfileTableAdapter
        Me.ProfileTableAdapter.ClearBeforeFill = True
        'DefaultsTableAdapter
        Me.DefaultsTableAdapter.ClearBeforeFill = True
        'StatusStrip1
        resources.ApplyResources(Me.StatusStrip1, "StatusStrip1")
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSplitButton1, Me.cmbLanguages, Me.tlbStatusText, Me.tlbPB})
        Me.StatusStrip1.Name = "StatusStrip1"
        'ToolStripSplitButton1
        resources.ApplyResources(Me.ToolStripSplitButton1, "ToolStripSplitButton1")
        Me.ToolStripSplitButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem6, Me.ToolStripMenuItem8, Me.ToolStripMenuItem10, Me.tlbPriLang, Me.tlbSecLang, Me.tlbTemp})
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        'ToolStripMenuItem6
        resources.ApplyResources(Me.ToolStripMenuItem6, "ToolStripMenuItem6")
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        'ToolStripMenuItem8
        resources.ApplyResources(Me.ToolStripMenuItem8, "ToolStripMenuItem8")
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        'ToolStripMenuItem10
        resources.ApplyResources(Me.ToolStripMenuItem10, "ToolStripMenuItem10")
        Me.ToolStripMenuItem10.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CompanyToolStripMenuItem, Me.ClientToolStripMenuItem, Me.ItemProductToolStripMenuItem})
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        'CompanyToolStripMenuItem
        resources.ApplyResources(Me.CompanyToolStripMenuItem, "CompanyToolStripMenuItem")
        Me.CompanyToolStripMenuItem.Name = "CompanyToolStripMenuItem"
        'ClientToolStripMenuItem
        resources.ApplyResources(Me.ClientToolStripMenuItem, "ClientToolStripMenuItem")
        Me.ClientToolStripMenuItem.Name = "ClientToolStripMenuItem"
        'ItemProductToolStripMenuItem
        resources.ApplyResources(Me.ItemProductToolStripMenuItem, "ItemProductToolStripMenuItem")
        Me.ItemProductToolStripMenuItem.Name = "ItemProductToolStripMenuItem"
        'tlbPriLang
        resources.ApplyResources(Me.tlbPriLang, "tlbPriLang")
        Me.tlbPriLang.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlbPriEng, Me.tlbPriHindi, Me.tlbPriMarathi})
        Me.tlbPriLang.Name = "tlbPriLang"
        'tlbPriEng
        resources.ApplyResources(Me.tlbPriEng, "tlbPriEng")
        Me.tlbPriEng.CheckOnClick = True
        Me.tlbPriEng.Name = "tlbPriEng"
        'tlbPriHindi
        resources.ApplyResources(Me.tlbPriHindi, "tlbPriHindi")
        Me.tlbPriHindi.CheckOnClick = True
        Me.tlbPriHindi.Name = "tlbPriHindi"
        'tlbPriMarathi
        resources.ApplyResources(Me.tlbPriMarathi, "tlbPriMarathi")
        Me.tlbPriMarathi.CheckOnClick = True
        Me.tlbPriMarathi.Name = "tlbPriMarathi"
        'tlbSecLang
        resources.ApplyResources(Me.tlbSecLang, "tlbSecLang")
        Me.tlbSecLang.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlbSecEng, Me.tlbSecHindi, Me.tlbSecMarathi})
        Me.tlbSecLang.Name = "tlbSecLang"
        'tlbSecEng
        resources.ApplyResources(Me.tlbSecEng, "tlbSecEng")
        Me.tlbSecEng.CheckOnClick = True
        Me.tlbSecEng.Name = "tlbSecEng"
        'tlbSecHindi
        resources.ApplyResources(Me.tlbSecHindi, "tlbSecHindi")
        Me.tlbSecHindi.CheckOnClick = True
        Me.tlbSecHindi.Name = "tlbSecHindi"
        'tlbSecMarathi
        resources.ApplyResources(Me.tlbSecMarathi, "tlbSecMarathi")
        Me.tlbSecMarathi.CheckOnClick = True
        Me.tlbSecMarathi.Name = "tlbSecMarathi"
        'tlbTemp
        resources.ApplyResources(Me.tlbTemp, "tlbTemp")
        Me.tlbTemp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlbTemp1, Me.tlbTemp2, Me.tlbTemp3})
        Me.tlbTemp.Name = "tlbTemp"
        'tlbTemp1
        resources.ApplyResources(Me.tlbTemp1, "tlbTemp1")
        Me.tlbTemp1.Name = "tlbTemp1"
        'tlbTemp2
        resources.ApplyResources(Me.tlbTemp2, "tlbTemp2")
        Me.tlbTemp2.Name = "tlbTemp2"
        'tlbTemp3
        resources.ApplyResources(Me.tlbTemp3, "tlbTemp3")
        Me.tlbTemp3.Name = "tlbTemp3"
        'cmbLanguages
        resources.ApplyResources(Me.cmbLanguages, "cmbLanguages")
        Me.cmbLanguages.Items.AddRange(New Object() {resources.GetString("cmbLanguages.Items"), resources.GetString("cmbLanguages.Items1")})
        Me.cmbLanguages.Name = "cmbLanguages"
        'tlbStatusText
        resources.ApplyResources(Me.tlbStatusText, "tlbStatusText")
        Me.tlbStatusText.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.tlbStatusText.BorderStyle = System.Windows.Forms.Border3DStyle.Etched
        Me.tlbStatusText.Name = "tlbStatusText"
        'tlbPB
        resources.ApplyResources(Me.tlbPB, "tlbPB")
        Me.tlbPB.Name = "tlbPB"
        'CompanyTableAdapter
        Me.CompanyTableAdapter.ClearBeforeFill = True
        'CompanyBindingSource
        Me.CompanyBindingSource.DataMember = "Company"
        Me.CompanyBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        'ClientsBindingSource
        Me.ClientsBindingSource.DataMember = "Clients"
        Me.ClientsBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        'CurrencyBindingSource
        Me.CurrencyBindingSource.DataMember = "Currency"
        Me.CurrencyBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        'PaymentModeBindingSource
        Me.PaymentModeBindingSource.DataMember = "PaymentMode"
        Me.PaymentModeBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        'InvoicePaymentBindingSource
        Me.InvoicePaymentBindingSource.DataMember = "InvoicePayment"
        Me.InvoicePaymentBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        'openFD
        Me.openFD.FileName = "OpenFileDialog1"
        resources.ApplyResources(Me.openFD, "openFD")
        'acMenu
        resources.ApplyResources(Me, "$this")
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.chkAddProducts)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.gridLabels)
        Me.Name = "acMenu"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.ToolStrip5.ResumeLayout(False)
        Me.ToolStrip5.PerformLayout()
        CType(Me.FieldsBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FieldBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FieldBindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FieldsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tableLayoutProducts.ResumeLayout(False)
        Me.tableLayoutProducts.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ToolStrip4.ResumeLayout(False)
        Me.ToolStrip4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.txtQty, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        CType(Me.gridProducts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.ToolStrip7.ResumeLayout(False)
        Me.ToolStrip7.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        CType(Me.gridLabels, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TermsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LanguagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceMainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceBodyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ToolStrip6.ResumeLayout(False)
        Me.ToolStrip6.PerformLayout()
        CType(Me.SalesPersonalsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceShipmentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.gridFields, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceFieldsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridDefault, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DefaultsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.ProfileBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentModeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicePaymentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmbTemplate As System.Windows.Forms.ComboBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents tlbCompany As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip3 As System.Windows.Forms.ToolStrip
    Friend WithEvents tlbClients As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmbClients As System.Windows.Forms.ComboBox
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents dateInvoice As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkInvoiceDueDate As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents cmbFieldPlus1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbFieldFix1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbFieldName1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtField1 As System.Windows.Forms.TextBox
    Friend WithEvents cmbCompany As System.Windows.Forms.ComboBox
    Friend WithEvents chkField1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkField2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkField3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkField4 As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStrip5 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tlbFields As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmbFieldName3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbFieldName4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbFieldFix2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbFieldPlus2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbFieldFix3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbFieldFix4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbFieldPlus3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbFieldPlus4 As System.Windows.Forms.ComboBox
    Friend WithEvents txtField2 As System.Windows.Forms.TextBox
    Friend WithEvents txtField3 As System.Windows.Forms.TextBox
    Friend WithEvents txtField4 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tlbInvoice As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lstLanguageSec As System.Windows.Forms.ListBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tableLayoutProducts As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ToolStrip4 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tlbProducts As System.Windows.Forms.ToolStripButton
    Friend WithEvents chkName As System.Windows.Forms.CheckBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents txtQty As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As Label
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tlbPrintInvoice As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tlbFireInvoice As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdSearchAndPrintInvoice As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdSetDefaultSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdOpenReportPanel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbSalesReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbCustomerReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbSRReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbItemsReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbPaymentReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbCompanyReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LogEntriesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientsListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemsListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EventLogEntriesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CurrencyListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PaymentModeListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompanyListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProductListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TaxFieldListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InvoiceLabelsListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbLogIn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangePasswordsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateNewUserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LogInWithDifferentUserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SetCompanyLogoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintPreviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbActivate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbDeactivate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tlbExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FieldsBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents Excel_Billing_Software_DB1DataSet As ExcelWorkbook6.Excel_Billing_Software_DB1DataSet
    Friend WithEvents FieldBindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents FieldBindingSource4 As System.Windows.Forms.BindingSource
    Friend WithEvents FieldsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents tlbAddToInvoice As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents chkDescription As System.Windows.Forms.CheckBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents cmbProd As System.Windows.Forms.ComboBox
    Friend WithEvents gridProducts As System.Windows.Forms.DataGridView
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPriceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MRPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxableDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockCountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockWarnAtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lstProducts As System.Windows.Forms.ListBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip7 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tlbClearItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents chkAddProducts As System.Windows.Forms.CheckBox
    Friend WithEvents IDDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EnglishDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HindiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MarathiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DefinedNamesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CellAddressDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GujaratiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PunjabiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BengaliDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TeluguDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TamilDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LanguagesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapterManager As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents ClientsTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ClientsTableAdapter
    Friend WithEvents CurrencyTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.CurrencyTableAdapter
    Friend WithEvents FieldsTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.FieldsTableAdapter
    Friend WithEvents InvoiceFieldsTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoiceFieldsTableAdapter
    Friend WithEvents InvoiceMainTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoiceMainTableAdapter
    Friend WithEvents InvoicePaymentTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoicePaymentTableAdapter
    Friend WithEvents InvoiceShipmentTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoiceShipmentTableAdapter
    Friend WithEvents LanguagesTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.LanguagesTableAdapter
    Friend WithEvents PaymentModeTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.PaymentModeTableAdapter
    Friend WithEvents ProductsTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ProductsTableAdapter
    Friend WithEvents TermsTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TermsTableAdapter
    Friend WithEvents InvoiceMainBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoiceBodyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoiceBodyTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoiceBodyTableAdapter
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStrip6 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents chkClientID As System.Windows.Forms.CheckBox
    Friend WithEvents SalesPersonalsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lblShipCharge As System.Windows.Forms.Label
    Friend WithEvents InvoiceShipmentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbClientContact As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents gridFields As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FixDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValueDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Plus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoiceFieldsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents gridItems As System.Windows.Forms.DataGridView
    Friend WithEvents ItemsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantitiesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gridDefault As System.Windows.Forms.DataGridView
    Friend WithEvents IDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TemplateIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrimaryLanguageIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SecondaryLanguageIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompanyNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClientNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesRepDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PoNoDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents RefNoDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ShipCostDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DueDaysDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents NotesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserByDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateChangeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CurrencyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProfileNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClientIDDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DefaultsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents gridInvoice As System.Windows.Forms.DataGridView
    Friend WithEvents InvoiceNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoiceDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DueDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PONoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerCompanyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesRepDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GrandTotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentStatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend Shadows WithEvents CompanyName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesRep As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RefNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrimaryLanguage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SecondaryLanguage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ProfileBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SalesPersonalsTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.SalesPersonalsTableAdapter
    Friend WithEvents ProfileTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ProfileTableAdapter
    Friend WithEvents DefaultsTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.DefaultsTableAdapter
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompanyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemProductToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbPriLang As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbPriEng As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbPriHindi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbPriMarathi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbSecLang As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbSecEng As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbSecHindi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbSecMarathi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbTemp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbTemp1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbTemp2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbTemp3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmbLanguages As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents tlbStatusText As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tlbPB As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents CompanyTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.CompanyTableAdapter
    Friend WithEvents CompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClientsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CurrencyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PaymentModeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoicePaymentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents openFD As System.Windows.Forms.OpenFileDialog
End Class
