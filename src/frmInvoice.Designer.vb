Partial Class frmInvoice
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInvoice))
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim lblPaidAmount As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim IDLabel2 As System.Windows.Forms.Label
        Dim StateLabel As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim CityLabel As System.Windows.Forms.Label
        Dim EmailLabel1 As System.Windows.Forms.Label
        Dim NameLabel1 As System.Windows.Forms.Label
        Dim Zip_CodeLabel As System.Windows.Forms.Label
        Dim AddressLabel1 As System.Windows.Forms.Label
        Dim ContactLabel1 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim lblPayStatus As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.InvoiceMainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Excel_Billing_Software_DB1DataSet = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSet()
        Me.InvoicePaymentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.cmbRecordsBy = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.panelOperator = New System.Windows.Forms.Panel()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.tlbSearch = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.panelOperatorField = New System.Windows.Forms.Panel()
        Me.cmbOperator = New System.Windows.Forms.ComboBox()
        Me.panelContains = New System.Windows.Forms.Panel()
        Me.cmbContains = New System.Windows.Forms.ComboBox()
        Me.panelBetween = New System.Windows.Forms.Panel()
        Me.panelTo = New System.Windows.Forms.Panel()
        Me.cmbTo = New System.Windows.Forms.ComboBox()
        Me.panelFrom = New System.Windows.Forms.Panel()
        Me.cmbFrom = New System.Windows.Forms.ComboBox()
        Me.panelSearchBy = New System.Windows.Forms.Panel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.panelDate = New System.Windows.Forms.Panel()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cmbFilter = New System.Windows.Forms.ComboBox()
        Me.panelDuration = New System.Windows.Forms.Panel()
        Me.cmbDuration = New System.Windows.Forms.ComboBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.dateTo = New System.Windows.Forms.DateTimePicker()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.dateFrom = New System.Windows.Forms.DateTimePicker()
        Me.InvoiceMainTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoiceMainTableAdapter()
        Me.TableAdapterManager = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager()
        Me.InvoiceBodyTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoiceBodyTableAdapter()
        Me.InvoiceFieldsTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoiceFieldsTableAdapter()
        Me.InvoicePaymentTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoicePaymentTableAdapter()
        Me.InvoiceShipmentTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoiceShipmentTableAdapter()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.tabInvoice = New System.Windows.Forms.TabControl()
        Me.search = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.panelFilter = New System.Windows.Forms.Panel()
        Me.chkClearFilter = New System.Windows.Forms.CheckBox()
        Me.chkExclude = New System.Windows.Forms.CheckBox()
        Me.NameListBox = New System.Windows.Forms.ListBox()
        Me.ClientsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnFilterList = New System.Windows.Forms.Button()
        Me.btnModify = New System.Windows.Forms.Button()
        Me.btnResetFilter = New System.Windows.Forms.Button()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.edit = New System.Windows.Forms.TabPage()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.btnUpdateInvoice = New System.Windows.Forms.Button()
        Me.btnLoadInvoice = New System.Windows.Forms.Button()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbInvoice = New System.Windows.Forms.ToolStripButton()
        Me.panelInvoice = New System.Windows.Forms.Panel()
        Me.txtInvoiceID = New System.Windows.Forms.TextBox()
        Me.txtCompany = New System.Windows.Forms.TextBox()
        Me.dateDue = New System.Windows.Forms.DateTimePicker()
        Me.dateInvoice = New System.Windows.Forms.DateTimePicker()
        Me.txtRefNo = New System.Windows.Forms.TextBox()
        Me.txtSalesRep = New System.Windows.Forms.TextBox()
        Me.txtPO = New System.Windows.Forms.TextBox()
        Me.TabControl4 = New System.Windows.Forms.TabControl()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.bnFields = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.tlbFieldAdd = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbFieldEdit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbFieldDel = New System.Windows.Forms.ToolStripButton()
        Me.gridFields = New System.Windows.Forms.DataGridView()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FixDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Plus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceFieldsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.lstLanguagePri = New System.Windows.Forms.ListBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lstLanguageSec = New System.Windows.Forms.ListBox()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.bnItem = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.tlbItemAdd = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbItemEdit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbItemDel = New System.Windows.Forms.ToolStripButton()
        Me.gridItems = New System.Windows.Forms.DataGridView()
        Me.ItemsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantitiesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceBodyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.bnShipment = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.tlbShipAdd = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbShipEdit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbShipDel = New System.Windows.Forms.ToolStripButton()
        Me.gridShipment = New System.Windows.Forms.DataGridView()
        Me.ShipmentTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShipmentDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShippingChargeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShipmentStatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceShipmentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.bnPayment = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.tlbPayAdd = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbPayEdit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbPayDel = New System.Windows.Forms.ToolStripButton()
        Me.gridPayment = New System.Windows.Forms.DataGridView()
        Me.PaymentModeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalPaymentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaidAmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BalanceDueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblShippingCharge = New System.Windows.Forms.Label()
        Me.lblDiscountAmount = New System.Windows.Forms.Label()
        Me.lblTaxAmount = New System.Windows.Forms.Label()
        Me.lblSubTotal = New System.Windows.Forms.Label()
        Me.lblBalanceDue = New System.Windows.Forms.Label()
        Me.lblPayTotal = New System.Windows.Forms.Label()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.panelClient = New System.Windows.Forms.Panel()
        Me.txtClientID = New System.Windows.Forms.TextBox()
        Me.txtClientCity = New System.Windows.Forms.TextBox()
        Me.txtClientEmail = New System.Windows.Forms.TextBox()
        Me.txtClientState = New System.Windows.Forms.TextBox()
        Me.txtClientAddress = New System.Windows.Forms.TextBox()
        Me.txtClientContact = New System.Windows.Forms.TextBox()
        Me.txtContactPerson = New System.Windows.Forms.TextBox()
        Me.txtClientZipCode = New System.Windows.Forms.TextBox()
        Me.txtClientName = New System.Windows.Forms.TextBox()
        Me.btnCloseIt = New System.Windows.Forms.Button()
        Me.ShipmentModeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PaymentModeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SalesPersonalsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PaymentModeTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.PaymentModeTableAdapter()
        Me.ShipmentModeTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ShipmentModeTableAdapter()
        Me.ClientsTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ClientsTableAdapter()
        Me.CompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompanyTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.CompanyTableAdapter()
        Me.SalesPersonalsTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.SalesPersonalsTableAdapter()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        lblPaidAmount = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        IDLabel2 = New System.Windows.Forms.Label()
        StateLabel = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        CityLabel = New System.Windows.Forms.Label()
        EmailLabel1 = New System.Windows.Forms.Label()
        NameLabel1 = New System.Windows.Forms.Label()
        Zip_CodeLabel = New System.Windows.Forms.Label()
        AddressLabel1 = New System.Windows.Forms.Label()
        ContactLabel1 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label26 = New System.Windows.Forms.Label()
        Label27 = New System.Windows.Forms.Label()
        Label28 = New System.Windows.Forms.Label()
        lblPayStatus = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        CType(Me.InvoiceMainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicePaymentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.panelOperator.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.panelOperatorField.SuspendLayout()
        Me.panelContains.SuspendLayout()
        Me.panelBetween.SuspendLayout()
        Me.panelTo.SuspendLayout()
        Me.panelFrom.SuspendLayout()
        Me.panelSearchBy.SuspendLayout()
        Me.panelDate.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.panelDuration.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.tabInvoice.SuspendLayout()
        Me.search.SuspendLayout()
        Me.panelFilter.SuspendLayout()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.edit.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.panelInvoice.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.bnFields, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnFields.SuspendLayout()
        CType(Me.gridFields, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceFieldsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.bnItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnItem.SuspendLayout()
        CType(Me.gridItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceBodyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.bnShipment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnShipment.SuspendLayout()
        CType(Me.gridShipment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceShipmentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        CType(Me.bnPayment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnPayment.SuspendLayout()
        CType(Me.gridPayment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.panelClient.SuspendLayout()
        CType(Me.ShipmentModeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentModeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalesPersonalsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        resources.ApplyResources(Label1, "Label1")
        Label1.ForeColor = System.Drawing.Color.Black
        Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Label2, "Label2")
        Label2.ForeColor = System.Drawing.Color.DimGray
        Label2.Name = "Label2"
        Label2.UseMnemonic = False
        '
        'Label3
        '
        resources.ApplyResources(Label3, "Label3")
        Label3.ForeColor = System.Drawing.Color.DimGray
        Label3.Name = "Label3"
        '
        'Label10
        '
        resources.ApplyResources(Label10, "Label10")
        Label10.ForeColor = System.Drawing.Color.DimGray
        Label10.Name = "Label10"
        '
        'Label14
        '
        resources.ApplyResources(Label14, "Label14")
        Label14.ForeColor = System.Drawing.Color.DimGray
        Label14.Name = "Label14"
        '
        'Label11
        '
        resources.ApplyResources(Label11, "Label11")
        Label11.ForeColor = System.Drawing.Color.DimGray
        Label11.Name = "Label11"
        '
        'lblPaidAmount
        '
        resources.ApplyResources(lblPaidAmount, "lblPaidAmount")
        lblPaidAmount.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceMainBindingSource, "TotalPaidAmount", True))
        lblPaidAmount.ForeColor = System.Drawing.Color.DimGray
        lblPaidAmount.Name = "lblPaidAmount"
        '
        'InvoiceMainBindingSource
        '
        Me.InvoiceMainBindingSource.DataMember = "InvoiceMain"
        Me.InvoiceMainBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'Excel_Billing_Software_DB1DataSet
        '
        Me.Excel_Billing_Software_DB1DataSet.DataSetName = "Excel_Billing_Software_DB1DataSet"
        Me.Excel_Billing_Software_DB1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label13
        '
        resources.ApplyResources(Label13, "Label13")
        Label13.ForeColor = System.Drawing.Color.DimGray
        Label13.Name = "Label13"
        '
        'Label4
        '
        resources.ApplyResources(Label4, "Label4")
        Label4.ForeColor = System.Drawing.Color.DimGray
        Label4.Name = "Label4"
        '
        'Label12
        '
        resources.ApplyResources(Label12, "Label12")
        Label12.ForeColor = System.Drawing.Color.DimGray
        Label12.Name = "Label12"
        '
        'Label5
        '
        resources.ApplyResources(Label5, "Label5")
        Label5.ForeColor = System.Drawing.Color.DimGray
        Label5.Name = "Label5"
        '
        'IDLabel2
        '
        resources.ApplyResources(IDLabel2, "IDLabel2")
        IDLabel2.ForeColor = System.Drawing.Color.DimGray
        IDLabel2.Name = "IDLabel2"
        '
        'StateLabel
        '
        resources.ApplyResources(StateLabel, "StateLabel")
        StateLabel.ForeColor = System.Drawing.Color.DimGray
        StateLabel.Name = "StateLabel"
        '
        'Label7
        '
        resources.ApplyResources(Label7, "Label7")
        Label7.ForeColor = System.Drawing.Color.DimGray
        Label7.Name = "Label7"
        '
        'CityLabel
        '
        resources.ApplyResources(CityLabel, "CityLabel")
        CityLabel.ForeColor = System.Drawing.Color.DimGray
        CityLabel.Name = "CityLabel"
        '
        'EmailLabel1
        '
        resources.ApplyResources(EmailLabel1, "EmailLabel1")
        EmailLabel1.ForeColor = System.Drawing.Color.DimGray
        EmailLabel1.Name = "EmailLabel1"
        '
        'NameLabel1
        '
        resources.ApplyResources(NameLabel1, "NameLabel1")
        NameLabel1.ForeColor = System.Drawing.Color.DimGray
        NameLabel1.Name = "NameLabel1"
        '
        'Zip_CodeLabel
        '
        resources.ApplyResources(Zip_CodeLabel, "Zip_CodeLabel")
        Zip_CodeLabel.ForeColor = System.Drawing.Color.DimGray
        Zip_CodeLabel.Name = "Zip_CodeLabel"
        '
        'AddressLabel1
        '
        resources.ApplyResources(AddressLabel1, "AddressLabel1")
        AddressLabel1.ForeColor = System.Drawing.Color.DimGray
        AddressLabel1.Name = "AddressLabel1"
        '
        'ContactLabel1
        '
        resources.ApplyResources(ContactLabel1, "ContactLabel1")
        ContactLabel1.ForeColor = System.Drawing.Color.DimGray
        ContactLabel1.Name = "ContactLabel1"
        '
        'Label9
        '
        resources.ApplyResources(Label9, "Label9")
        Label9.ForeColor = System.Drawing.Color.DimGray
        Label9.Name = "Label9"
        '
        'Label8
        '
        resources.ApplyResources(Label8, "Label8")
        Label8.ForeColor = System.Drawing.Color.DimGray
        Label8.Name = "Label8"
        '
        'Label26
        '
        resources.ApplyResources(Label26, "Label26")
        Label26.ForeColor = System.Drawing.Color.DimGray
        Label26.Name = "Label26"
        '
        'Label27
        '
        resources.ApplyResources(Label27, "Label27")
        Label27.ForeColor = System.Drawing.Color.DimGray
        Label27.Name = "Label27"
        '
        'Label28
        '
        resources.ApplyResources(Label28, "Label28")
        Label28.ForeColor = System.Drawing.Color.DimGray
        Label28.Name = "Label28"
        '
        'lblPayStatus
        '
        resources.ApplyResources(lblPayStatus, "lblPayStatus")
        lblPayStatus.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceMainBindingSource, "PaymentStatus", True))
        lblPayStatus.ForeColor = System.Drawing.Color.DimGray
        lblPayStatus.Name = "lblPayStatus"
        '
        'Label16
        '
        resources.ApplyResources(Label16, "Label16")
        Label16.ForeColor = System.Drawing.Color.DimGray
        Label16.Name = "Label16"
        '
        'Label15
        '
        resources.ApplyResources(Label15, "Label15")
        Label15.ForeColor = System.Drawing.Color.DimGray
        Label15.Name = "Label15"
        '
        'Label6
        '
        resources.ApplyResources(Label6, "Label6")
        Label6.ForeColor = System.Drawing.Color.DimGray
        Label6.Name = "Label6"
        '
        'InvoicePaymentBindingSource
        '
        Me.InvoicePaymentBindingSource.DataMember = "InvoicePayment"
        Me.InvoicePaymentBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'gridInvoice
        '
        Me.gridInvoice.AllowUserToAddRows = False
        Me.gridInvoice.AllowUserToDeleteRows = False
        Me.gridInvoice.AutoGenerateColumns = False
        Me.gridInvoice.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gridInvoice.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridInvoice.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.InvoiceNoDataGridViewTextBoxColumn, Me.InvoiceDateDataGridViewTextBoxColumn, Me.DueDate, Me.PONoDataGridViewTextBoxColumn, Me.CustomerCompanyDataGridViewTextBoxColumn, Me.SalesRepDataGridViewTextBoxColumn, Me.GrandTotalDataGridViewTextBoxColumn, Me.PaymentStatusDataGridViewTextBoxColumn, Me.CompanyName, Me.CustomerID, Me.SalesRep, Me.RefNo, Me.PrimaryLanguage, Me.SecondaryLanguage})
        Me.gridInvoice.DataSource = Me.InvoiceMainBindingSource
        resources.ApplyResources(Me.gridInvoice, "gridInvoice")
        Me.gridInvoice.Name = "gridInvoice"
        Me.gridInvoice.ReadOnly = True
        Me.gridInvoice.RowHeadersVisible = False
        Me.gridInvoice.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridInvoice.StandardTab = True
        '
        'InvoiceNoDataGridViewTextBoxColumn
        '
        Me.InvoiceNoDataGridViewTextBoxColumn.DataPropertyName = "InvoiceNo"
        resources.ApplyResources(Me.InvoiceNoDataGridViewTextBoxColumn, "InvoiceNoDataGridViewTextBoxColumn")
        Me.InvoiceNoDataGridViewTextBoxColumn.Name = "InvoiceNoDataGridViewTextBoxColumn"
        Me.InvoiceNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'InvoiceDateDataGridViewTextBoxColumn
        '
        Me.InvoiceDateDataGridViewTextBoxColumn.DataPropertyName = "InvoiceDate"
        resources.ApplyResources(Me.InvoiceDateDataGridViewTextBoxColumn, "InvoiceDateDataGridViewTextBoxColumn")
        Me.InvoiceDateDataGridViewTextBoxColumn.Name = "InvoiceDateDataGridViewTextBoxColumn"
        Me.InvoiceDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DueDate
        '
        Me.DueDate.DataPropertyName = "DueDate"
        resources.ApplyResources(Me.DueDate, "DueDate")
        Me.DueDate.Name = "DueDate"
        Me.DueDate.ReadOnly = True
        '
        'PONoDataGridViewTextBoxColumn
        '
        Me.PONoDataGridViewTextBoxColumn.DataPropertyName = "PONo"
        resources.ApplyResources(Me.PONoDataGridViewTextBoxColumn, "PONoDataGridViewTextBoxColumn")
        Me.PONoDataGridViewTextBoxColumn.Name = "PONoDataGridViewTextBoxColumn"
        Me.PONoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CustomerCompanyDataGridViewTextBoxColumn
        '
        Me.CustomerCompanyDataGridViewTextBoxColumn.DataPropertyName = "CustomerCompany"
        resources.ApplyResources(Me.CustomerCompanyDataGridViewTextBoxColumn, "CustomerCompanyDataGridViewTextBoxColumn")
        Me.CustomerCompanyDataGridViewTextBoxColumn.Name = "CustomerCompanyDataGridViewTextBoxColumn"
        Me.CustomerCompanyDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SalesRepDataGridViewTextBoxColumn
        '
        Me.SalesRepDataGridViewTextBoxColumn.DataPropertyName = "SalesRep"
        resources.ApplyResources(Me.SalesRepDataGridViewTextBoxColumn, "SalesRepDataGridViewTextBoxColumn")
        Me.SalesRepDataGridViewTextBoxColumn.Name = "SalesRepDataGridViewTextBoxColumn"
        Me.SalesRepDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GrandTotalDataGridViewTextBoxColumn
        '
        Me.GrandTotalDataGridViewTextBoxColumn.DataPropertyName = "GrandTotal"
        resources.ApplyResources(Me.GrandTotalDataGridViewTextBoxColumn, "GrandTotalDataGridViewTextBoxColumn")
        Me.GrandTotalDataGridViewTextBoxColumn.Name = "GrandTotalDataGridViewTextBoxColumn"
        Me.GrandTotalDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PaymentStatusDataGridViewTextBoxColumn
        '
        Me.PaymentStatusDataGridViewTextBoxColumn.DataPropertyName = "PaymentStatus"
        resources.ApplyResources(Me.PaymentStatusDataGridViewTextBoxColumn, "PaymentStatusDataGridViewTextBoxColumn")
        Me.PaymentStatusDataGridViewTextBoxColumn.Name = "PaymentStatusDataGridViewTextBoxColumn"
        Me.PaymentStatusDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CompanyName
        '
        Me.CompanyName.DataPropertyName = "CompanyName"
        resources.ApplyResources(Me.CompanyName, "CompanyName")
        Me.CompanyName.Name = "CompanyName"
        Me.CompanyName.ReadOnly = True
        '
        'CustomerID
        '
        Me.CustomerID.DataPropertyName = "CustomerID"
        resources.ApplyResources(Me.CustomerID, "CustomerID")
        Me.CustomerID.Name = "CustomerID"
        Me.CustomerID.ReadOnly = True
        '
        'SalesRep
        '
        Me.SalesRep.DataPropertyName = "SalesRep"
        resources.ApplyResources(Me.SalesRep, "SalesRep")
        Me.SalesRep.Name = "SalesRep"
        Me.SalesRep.ReadOnly = True
        '
        'RefNo
        '
        Me.RefNo.DataPropertyName = "RefNo"
        resources.ApplyResources(Me.RefNo, "RefNo")
        Me.RefNo.Name = "RefNo"
        Me.RefNo.ReadOnly = True
        '
        'PrimaryLanguage
        '
        Me.PrimaryLanguage.DataPropertyName = "PrimaryLanguage"
        resources.ApplyResources(Me.PrimaryLanguage, "PrimaryLanguage")
        Me.PrimaryLanguage.Name = "PrimaryLanguage"
        Me.PrimaryLanguage.ReadOnly = True
        '
        'SecondaryLanguage
        '
        Me.SecondaryLanguage.DataPropertyName = "SecondaryLanguage"
        resources.ApplyResources(Me.SecondaryLanguage, "SecondaryLanguage")
        Me.SecondaryLanguage.Name = "SecondaryLanguage"
        Me.SecondaryLanguage.ReadOnly = True
        '
        'cmbRecordsBy
        '
        Me.cmbRecordsBy.BackColor = System.Drawing.Color.AliceBlue
        resources.ApplyResources(Me.cmbRecordsBy, "cmbRecordsBy")
        Me.cmbRecordsBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRecordsBy.FormattingEnabled = True
        Me.cmbRecordsBy.Items.AddRange(New Object() {resources.GetString("cmbRecordsBy.Items"), resources.GetString("cmbRecordsBy.Items1"), resources.GetString("cmbRecordsBy.Items2"), resources.GetString("cmbRecordsBy.Items3"), resources.GetString("cmbRecordsBy.Items4"), resources.GetString("cmbRecordsBy.Items5"), resources.GetString("cmbRecordsBy.Items6"), resources.GetString("cmbRecordsBy.Items7"), resources.GetString("cmbRecordsBy.Items8"), resources.GetString("cmbRecordsBy.Items9"), resources.GetString("cmbRecordsBy.Items10"), resources.GetString("cmbRecordsBy.Items11"), resources.GetString("cmbRecordsBy.Items12"), resources.GetString("cmbRecordsBy.Items13"), resources.GetString("cmbRecordsBy.Items14"), resources.GetString("cmbRecordsBy.Items15"), resources.GetString("cmbRecordsBy.Items16")})
        Me.cmbRecordsBy.Name = "cmbRecordsBy"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.panelOperator)
        Me.GroupBox1.Controls.Add(Me.panelSearchBy)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.panelDate)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.ForeColor = System.Drawing.Color.Firebrick
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'panelOperator
        '
        Me.panelOperator.Controls.Add(Me.ToolStrip2)
        Me.panelOperator.Controls.Add(Me.Label40)
        Me.panelOperator.Controls.Add(Me.Label39)
        Me.panelOperator.Controls.Add(Me.panelOperatorField)
        Me.panelOperator.Controls.Add(Me.panelContains)
        Me.panelOperator.Controls.Add(Me.panelBetween)
        resources.ApplyResources(Me.panelOperator, "panelOperator")
        Me.panelOperator.Name = "panelOperator"
        '
        'ToolStrip2
        '
        resources.ApplyResources(Me.ToolStrip2, "ToolStrip2")
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlbSearch, Me.ToolStripSeparator1, Me.ToolStripButton1})
        Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        '
        'tlbSearch
        '
        resources.ApplyResources(Me.tlbSearch, "tlbSearch")
        Me.tlbSearch.Name = "tlbSearch"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'ToolStripButton1
        '
        resources.ApplyResources(Me.ToolStripButton1, "ToolStripButton1")
        Me.ToolStripButton1.Name = "ToolStripButton1"
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.ForeColor = System.Drawing.Color.DimGray
        Me.Label40.Name = "Label40"
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.ForeColor = System.Drawing.Color.DimGray
        Me.Label39.Name = "Label39"
        '
        'panelOperatorField
        '
        Me.panelOperatorField.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelOperatorField.Controls.Add(Me.cmbOperator)
        resources.ApplyResources(Me.panelOperatorField, "panelOperatorField")
        Me.panelOperatorField.Name = "panelOperatorField"
        '
        'cmbOperator
        '
        Me.cmbOperator.BackColor = System.Drawing.Color.AliceBlue
        resources.ApplyResources(Me.cmbOperator, "cmbOperator")
        Me.cmbOperator.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOperator.FormattingEnabled = True
        Me.cmbOperator.Items.AddRange(New Object() {resources.GetString("cmbOperator.Items"), resources.GetString("cmbOperator.Items1"), resources.GetString("cmbOperator.Items2"), resources.GetString("cmbOperator.Items3"), resources.GetString("cmbOperator.Items4")})
        Me.cmbOperator.Name = "cmbOperator"
        '
        'panelContains
        '
        Me.panelContains.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelContains.Controls.Add(Me.cmbContains)
        resources.ApplyResources(Me.panelContains, "panelContains")
        Me.panelContains.Name = "panelContains"
        '
        'cmbContains
        '
        Me.cmbContains.BackColor = System.Drawing.Color.AliceBlue
        resources.ApplyResources(Me.cmbContains, "cmbContains")
        Me.cmbContains.FormattingEnabled = True
        Me.cmbContains.Name = "cmbContains"
        '
        'panelBetween
        '
        Me.panelBetween.Controls.Add(Me.panelTo)
        Me.panelBetween.Controls.Add(Label2)
        Me.panelBetween.Controls.Add(Me.panelFrom)
        resources.ApplyResources(Me.panelBetween, "panelBetween")
        Me.panelBetween.Name = "panelBetween"
        '
        'panelTo
        '
        Me.panelTo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelTo.Controls.Add(Me.cmbTo)
        resources.ApplyResources(Me.panelTo, "panelTo")
        Me.panelTo.Name = "panelTo"
        '
        'cmbTo
        '
        Me.cmbTo.BackColor = System.Drawing.Color.AliceBlue
        resources.ApplyResources(Me.cmbTo, "cmbTo")
        Me.cmbTo.FormattingEnabled = True
        Me.cmbTo.Name = "cmbTo"
        '
        'panelFrom
        '
        Me.panelFrom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelFrom.Controls.Add(Me.cmbFrom)
        resources.ApplyResources(Me.panelFrom, "panelFrom")
        Me.panelFrom.Name = "panelFrom"
        '
        'cmbFrom
        '
        Me.cmbFrom.BackColor = System.Drawing.Color.AliceBlue
        resources.ApplyResources(Me.cmbFrom, "cmbFrom")
        Me.cmbFrom.FormattingEnabled = True
        Me.cmbFrom.Name = "cmbFrom"
        '
        'panelSearchBy
        '
        Me.panelSearchBy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelSearchBy.Controls.Add(Me.cmbRecordsBy)
        resources.ApplyResources(Me.panelSearchBy, "panelSearchBy")
        Me.panelSearchBy.Name = "panelSearchBy"
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.ForeColor = System.Drawing.Color.DimGray
        Me.Label38.Name = "Label38"
        '
        'panelDate
        '
        Me.panelDate.Controls.Add(Me.Label37)
        Me.panelDate.Controls.Add(Me.Label42)
        Me.panelDate.Controls.Add(Me.Label35)
        Me.panelDate.Controls.Add(Me.Label41)
        Me.panelDate.Controls.Add(Me.Panel3)
        Me.panelDate.Controls.Add(Me.panelDuration)
        Me.panelDate.Controls.Add(Me.Panel2)
        Me.panelDate.Controls.Add(Me.Panel1)
        resources.ApplyResources(Me.panelDate, "panelDate")
        Me.panelDate.Name = "panelDate"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.ForeColor = System.Drawing.Color.DimGray
        Me.Label37.Name = "Label37"
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.ForeColor = System.Drawing.Color.DimGray
        Me.Label42.Name = "Label42"
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.ForeColor = System.Drawing.Color.DimGray
        Me.Label35.Name = "Label35"
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.ForeColor = System.Drawing.Color.DimGray
        Me.Label41.Name = "Label41"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.cmbFilter)
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Name = "Panel3"
        '
        'cmbFilter
        '
        Me.cmbFilter.BackColor = System.Drawing.Color.AliceBlue
        resources.ApplyResources(Me.cmbFilter, "cmbFilter")
        Me.cmbFilter.FormattingEnabled = True
        Me.cmbFilter.Items.AddRange(New Object() {resources.GetString("cmbFilter.Items"), resources.GetString("cmbFilter.Items1"), resources.GetString("cmbFilter.Items2"), resources.GetString("cmbFilter.Items3"), resources.GetString("cmbFilter.Items4")})
        Me.cmbFilter.Name = "cmbFilter"
        '
        'panelDuration
        '
        Me.panelDuration.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelDuration.Controls.Add(Me.cmbDuration)
        resources.ApplyResources(Me.panelDuration, "panelDuration")
        Me.panelDuration.Name = "panelDuration"
        '
        'cmbDuration
        '
        Me.cmbDuration.BackColor = System.Drawing.Color.AliceBlue
        resources.ApplyResources(Me.cmbDuration, "cmbDuration")
        Me.cmbDuration.FormattingEnabled = True
        Me.cmbDuration.Items.AddRange(New Object() {resources.GetString("cmbDuration.Items"), resources.GetString("cmbDuration.Items1"), resources.GetString("cmbDuration.Items2"), resources.GetString("cmbDuration.Items3"), resources.GetString("cmbDuration.Items4"), resources.GetString("cmbDuration.Items5"), resources.GetString("cmbDuration.Items6"), resources.GetString("cmbDuration.Items7")})
        Me.cmbDuration.Name = "cmbDuration"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.dateTo)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'dateTo
        '
        Me.dateTo.CalendarForeColor = System.Drawing.Color.Firebrick
        Me.dateTo.CalendarTitleForeColor = System.Drawing.Color.Firebrick
        resources.ApplyResources(Me.dateTo, "dateTo")
        Me.dateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateTo.Name = "dateTo"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.dateFrom)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'dateFrom
        '
        Me.dateFrom.CalendarForeColor = System.Drawing.Color.Firebrick
        Me.dateFrom.CalendarTitleForeColor = System.Drawing.Color.Firebrick
        resources.ApplyResources(Me.dateFrom, "dateFrom")
        Me.dateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateFrom.Name = "dateFrom"
        '
        'InvoiceMainTableAdapter
        '
        Me.InvoiceMainTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ClientsTableAdapter = Nothing
        Me.TableAdapterManager.CompanyTableAdapter = Nothing
        Me.TableAdapterManager.CurrencyTableAdapter = Nothing
        Me.TableAdapterManager.DefaultsTableAdapter = Nothing
        Me.TableAdapterManager.defaultUserTableAdapter = Nothing
        Me.TableAdapterManager.FieldsTableAdapter = Nothing
        Me.TableAdapterManager.InvoiceBodyTableAdapter = Me.InvoiceBodyTableAdapter
        Me.TableAdapterManager.InvoiceFieldsTableAdapter = Me.InvoiceFieldsTableAdapter
        Me.TableAdapterManager.InvoiceMainTableAdapter = Me.InvoiceMainTableAdapter
        Me.TableAdapterManager.InvoicePaymentTableAdapter = Me.InvoicePaymentTableAdapter
        Me.TableAdapterManager.InvoiceShipmentTableAdapter = Me.InvoiceShipmentTableAdapter
        Me.TableAdapterManager.LanguagesTableAdapter = Nothing
        Me.TableAdapterManager.logEntiesTableAdapter = Nothing
        Me.TableAdapterManager.PaymentModeTableAdapter = Nothing
        Me.TableAdapterManager.ProductsTableAdapter = Nothing
        Me.TableAdapterManager.ProfileTableAdapter = Nothing
        Me.TableAdapterManager.SalesPersonalsTableAdapter = Nothing
        Me.TableAdapterManager.ShipmentModeTableAdapter = Nothing
        Me.TableAdapterManager.TermsTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.userMasterTableAdapter = Nothing
        '
        'InvoiceBodyTableAdapter
        '
        Me.InvoiceBodyTableAdapter.ClearBeforeFill = True
        '
        'InvoiceFieldsTableAdapter
        '
        Me.InvoiceFieldsTableAdapter.ClearBeforeFill = True
        '
        'InvoicePaymentTableAdapter
        '
        Me.InvoicePaymentTableAdapter.ClearBeforeFill = True
        '
        'InvoiceShipmentTableAdapter
        '
        Me.InvoiceShipmentTableAdapter.ClearBeforeFill = True
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.btnClose, "btnClose")
        Me.btnClose.Name = "btnClose"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'tabInvoice
        '
        resources.ApplyResources(Me.tabInvoice, "tabInvoice")
        Me.tabInvoice.Controls.Add(Me.search)
        Me.tabInvoice.Controls.Add(Me.edit)
        Me.tabInvoice.Multiline = True
        Me.tabInvoice.Name = "tabInvoice"
        Me.tabInvoice.SelectedIndex = 0
        Me.tabInvoice.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tabInvoice.TabStop = False
        '
        'search
        '
        resources.ApplyResources(Me.search, "search")
        Me.search.BackColor = System.Drawing.Color.WhiteSmoke
        Me.search.Controls.Add(Me.Button1)
        Me.search.Controls.Add(Me.panelFilter)
        Me.search.Controls.Add(Me.btnModify)
        Me.search.Controls.Add(Me.btnResetFilter)
        Me.search.Controls.Add(Label6)
        Me.search.Controls.Add(Me.lblStatus)
        Me.search.Controls.Add(Me.GroupBox1)
        Me.search.Controls.Add(Me.gridInvoice)
        Me.search.Controls.Add(Me.btnClose)
        Me.search.Controls.Add(Label1)
        Me.search.Name = "search"
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseMnemonic = False
        Me.Button1.UseVisualStyleBackColor = True
        '
        'panelFilter
        '
        Me.panelFilter.BackColor = System.Drawing.Color.AliceBlue
        Me.panelFilter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelFilter.Controls.Add(Me.chkClearFilter)
        Me.panelFilter.Controls.Add(Me.chkExclude)
        Me.panelFilter.Controls.Add(Me.NameListBox)
        Me.panelFilter.Controls.Add(Me.btnFilterList)
        resources.ApplyResources(Me.panelFilter, "panelFilter")
        Me.panelFilter.Name = "panelFilter"
        '
        'chkClearFilter
        '
        resources.ApplyResources(Me.chkClearFilter, "chkClearFilter")
        Me.chkClearFilter.Checked = True
        Me.chkClearFilter.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkClearFilter.Name = "chkClearFilter"
        Me.chkClearFilter.UseVisualStyleBackColor = True
        '
        'chkExclude
        '
        resources.ApplyResources(Me.chkExclude, "chkExclude")
        Me.chkExclude.Name = "chkExclude"
        Me.chkExclude.UseVisualStyleBackColor = True
        '
        'NameListBox
        '
        Me.NameListBox.DataSource = Me.ClientsBindingSource
        Me.NameListBox.DisplayMember = "Name"
        Me.NameListBox.FormattingEnabled = True
        resources.ApplyResources(Me.NameListBox, "NameListBox")
        Me.NameListBox.Name = "NameListBox"
        '
        'ClientsBindingSource
        '
        Me.ClientsBindingSource.DataMember = "Clients"
        Me.ClientsBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'btnFilterList
        '
        resources.ApplyResources(Me.btnFilterList, "btnFilterList")
        Me.btnFilterList.Name = "btnFilterList"
        Me.btnFilterList.UseVisualStyleBackColor = True
        '
        'btnModify
        '
        resources.ApplyResources(Me.btnModify, "btnModify")
        Me.btnModify.Name = "btnModify"
        Me.btnModify.UseVisualStyleBackColor = True
        '
        'btnResetFilter
        '
        resources.ApplyResources(Me.btnResetFilter, "btnResetFilter")
        Me.btnResetFilter.Name = "btnResetFilter"
        Me.btnResetFilter.UseVisualStyleBackColor = True
        '
        'lblStatus
        '
        resources.ApplyResources(Me.lblStatus, "lblStatus")
        Me.lblStatus.ForeColor = System.Drawing.Color.DimGray
        Me.lblStatus.Name = "lblStatus"
        '
        'edit
        '
        Me.edit.Controls.Add(Me.Button2)
        Me.edit.Controls.Add(Me.btnUpdateInvoice)
        Me.edit.Controls.Add(Me.btnLoadInvoice)
        Me.edit.Controls.Add(Me.ToolStrip1)
        Me.edit.Controls.Add(Me.panelInvoice)
        Me.edit.Controls.Add(Me.TabControl4)
        Me.edit.Controls.Add(Me.TabControl3)
        Me.edit.Controls.Add(Me.GroupBox4)
        Me.edit.Controls.Add(Me.TabControl2)
        resources.ApplyResources(Me.edit, "edit")
        Me.edit.Name = "edit"
        Me.edit.UseVisualStyleBackColor = True
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'btnUpdateInvoice
        '
        resources.ApplyResources(Me.btnUpdateInvoice, "btnUpdateInvoice")
        Me.btnUpdateInvoice.Name = "btnUpdateInvoice"
        Me.btnUpdateInvoice.UseVisualStyleBackColor = True
        '
        'btnLoadInvoice
        '
        Me.btnLoadInvoice.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.btnLoadInvoice, "btnLoadInvoice")
        Me.btnLoadInvoice.Name = "btnLoadInvoice"
        Me.btnLoadInvoice.UseMnemonic = False
        Me.btnLoadInvoice.UseVisualStyleBackColor = True
        '
        'ToolStrip1
        '
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator3, Me.tlbInvoice})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'tlbInvoice
        '
        Me.tlbInvoice.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.tlbInvoice, "tlbInvoice")
        Me.tlbInvoice.Name = "tlbInvoice"
        '
        'panelInvoice
        '
        Me.panelInvoice.Controls.Add(Me.txtInvoiceID)
        Me.panelInvoice.Controls.Add(Label3)
        Me.panelInvoice.Controls.Add(Me.txtCompany)
        Me.panelInvoice.Controls.Add(Label9)
        Me.panelInvoice.Controls.Add(Label8)
        Me.panelInvoice.Controls.Add(Label26)
        Me.panelInvoice.Controls.Add(Label27)
        Me.panelInvoice.Controls.Add(Label15)
        Me.panelInvoice.Controls.Add(Label28)
        Me.panelInvoice.Controls.Add(Me.dateDue)
        Me.panelInvoice.Controls.Add(Me.dateInvoice)
        Me.panelInvoice.Controls.Add(Me.txtRefNo)
        Me.panelInvoice.Controls.Add(Me.txtSalesRep)
        Me.panelInvoice.Controls.Add(Me.txtPO)
        resources.ApplyResources(Me.panelInvoice, "panelInvoice")
        Me.panelInvoice.Name = "panelInvoice"
        '
        'txtInvoiceID
        '
        Me.txtInvoiceID.BackColor = System.Drawing.Color.AliceBlue
        Me.txtInvoiceID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceMainBindingSource, "InvoiceNo", True))
        resources.ApplyResources(Me.txtInvoiceID, "txtInvoiceID")
        Me.txtInvoiceID.Name = "txtInvoiceID"
        Me.txtInvoiceID.ReadOnly = True
        '
        'txtCompany
        '
        Me.txtCompany.BackColor = System.Drawing.SystemColors.Window
        Me.txtCompany.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceMainBindingSource, "CompanyName", True))
        resources.ApplyResources(Me.txtCompany, "txtCompany")
        Me.txtCompany.Name = "txtCompany"
        '
        'dateDue
        '
        Me.dateDue.CalendarForeColor = System.Drawing.Color.Firebrick
        Me.dateDue.CalendarTitleForeColor = System.Drawing.Color.Firebrick
        resources.ApplyResources(Me.dateDue, "dateDue")
        Me.dateDue.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceMainBindingSource, "DueDate", True))
        Me.dateDue.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateDue.Name = "dateDue"
        '
        'dateInvoice
        '
        Me.dateInvoice.CalendarForeColor = System.Drawing.Color.Firebrick
        Me.dateInvoice.CalendarTitleForeColor = System.Drawing.Color.Firebrick
        resources.ApplyResources(Me.dateInvoice, "dateInvoice")
        Me.dateInvoice.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceMainBindingSource, "InvoiceDate", True))
        Me.dateInvoice.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateInvoice.Name = "dateInvoice"
        '
        'txtRefNo
        '
        Me.txtRefNo.BackColor = System.Drawing.SystemColors.Window
        Me.txtRefNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceMainBindingSource, "RefNo", True))
        resources.ApplyResources(Me.txtRefNo, "txtRefNo")
        Me.txtRefNo.Name = "txtRefNo"
        '
        'txtSalesRep
        '
        Me.txtSalesRep.BackColor = System.Drawing.SystemColors.Window
        Me.txtSalesRep.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceMainBindingSource, "SalesRep", True))
        resources.ApplyResources(Me.txtSalesRep, "txtSalesRep")
        Me.txtSalesRep.Name = "txtSalesRep"
        '
        'txtPO
        '
        Me.txtPO.BackColor = System.Drawing.SystemColors.Window
        Me.txtPO.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceMainBindingSource, "PONo", True))
        resources.ApplyResources(Me.txtPO, "txtPO")
        Me.txtPO.Name = "txtPO"
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage6)
        Me.TabControl4.Controls.Add(Me.TabPage7)
        Me.TabControl4.Controls.Add(Me.TabPage4)
        resources.ApplyResources(Me.TabControl4, "TabControl4")
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.bnFields)
        Me.TabPage6.Controls.Add(Me.gridFields)
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'bnFields
        '
        Me.bnFields.AddNewItem = Nothing
        resources.ApplyResources(Me.bnFields, "bnFields")
        Me.bnFields.CountItem = Nothing
        Me.bnFields.DeleteItem = Nothing
        Me.bnFields.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.bnFields.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlbFieldAdd, Me.ToolStripSeparator9, Me.tlbFieldEdit, Me.ToolStripSeparator10, Me.tlbFieldDel})
        Me.bnFields.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.bnFields.MoveFirstItem = Nothing
        Me.bnFields.MoveLastItem = Nothing
        Me.bnFields.MoveNextItem = Nothing
        Me.bnFields.MovePreviousItem = Nothing
        Me.bnFields.Name = "bnFields"
        Me.bnFields.PositionItem = Nothing
        '
        'tlbFieldAdd
        '
        resources.ApplyResources(Me.tlbFieldAdd, "tlbFieldAdd")
        Me.tlbFieldAdd.Name = "tlbFieldAdd"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        resources.ApplyResources(Me.ToolStripSeparator9, "ToolStripSeparator9")
        '
        'tlbFieldEdit
        '
        resources.ApplyResources(Me.tlbFieldEdit, "tlbFieldEdit")
        Me.tlbFieldEdit.Name = "tlbFieldEdit"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        resources.ApplyResources(Me.ToolStripSeparator10, "ToolStripSeparator10")
        '
        'tlbFieldDel
        '
        resources.ApplyResources(Me.tlbFieldDel, "tlbFieldDel")
        Me.tlbFieldDel.Name = "tlbFieldDel"
        '
        'gridFields
        '
        Me.gridFields.AllowUserToAddRows = False
        Me.gridFields.AllowUserToDeleteRows = False
        Me.gridFields.AutoGenerateColumns = False
        Me.gridFields.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridFields.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameDataGridViewTextBoxColumn, Me.FixDataGridViewTextBoxColumn, Me.RateDataGridViewTextBoxColumn, Me.ValueDataGridViewTextBoxColumn, Me.Plus, Me.ID})
        Me.gridFields.DataSource = Me.InvoiceFieldsBindingSource
        Me.gridFields.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        resources.ApplyResources(Me.gridFields, "gridFields")
        Me.gridFields.MultiSelect = False
        Me.gridFields.Name = "gridFields"
        Me.gridFields.ReadOnly = True
        Me.gridFields.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        resources.ApplyResources(Me.NameDataGridViewTextBoxColumn, "NameDataGridViewTextBoxColumn")
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        Me.NameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FixDataGridViewTextBoxColumn
        '
        Me.FixDataGridViewTextBoxColumn.DataPropertyName = "Fix"
        resources.ApplyResources(Me.FixDataGridViewTextBoxColumn, "FixDataGridViewTextBoxColumn")
        Me.FixDataGridViewTextBoxColumn.Name = "FixDataGridViewTextBoxColumn"
        Me.FixDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RateDataGridViewTextBoxColumn
        '
        Me.RateDataGridViewTextBoxColumn.DataPropertyName = "Rate"
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.RateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.RateDataGridViewTextBoxColumn, "RateDataGridViewTextBoxColumn")
        Me.RateDataGridViewTextBoxColumn.Name = "RateDataGridViewTextBoxColumn"
        Me.RateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ValueDataGridViewTextBoxColumn
        '
        Me.ValueDataGridViewTextBoxColumn.DataPropertyName = "Value"
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.ValueDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.ValueDataGridViewTextBoxColumn, "ValueDataGridViewTextBoxColumn")
        Me.ValueDataGridViewTextBoxColumn.Name = "ValueDataGridViewTextBoxColumn"
        Me.ValueDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Plus
        '
        Me.Plus.DataPropertyName = "Plus"
        resources.ApplyResources(Me.Plus, "Plus")
        Me.Plus.Name = "Plus"
        Me.Plus.ReadOnly = True
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        resources.ApplyResources(Me.ID, "ID")
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        '
        'InvoiceFieldsBindingSource
        '
        Me.InvoiceFieldsBindingSource.DataMember = "InvoiceFields"
        Me.InvoiceFieldsBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.TextBox6)
        resources.ApplyResources(Me.TabPage7, "TabPage7")
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceMainBindingSource, "Notes", True))
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.Name = "TextBox6"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TableLayoutPanel2)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.lstLanguagePri, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label24, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label25, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lstLanguageSec, 1, 1)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'lstLanguagePri
        '
        Me.lstLanguagePri.BackColor = System.Drawing.Color.AliceBlue
        Me.lstLanguagePri.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstLanguagePri.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.InvoiceMainBindingSource, "PrimaryLanguage", True))
        Me.lstLanguagePri.ForeColor = System.Drawing.Color.Firebrick
        Me.lstLanguagePri.FormattingEnabled = True
        resources.ApplyResources(Me.lstLanguagePri, "lstLanguagePri")
        Me.lstLanguagePri.Items.AddRange(New Object() {resources.GetString("lstLanguagePri.Items"), resources.GetString("lstLanguagePri.Items1")})
        Me.lstLanguagePri.Name = "lstLanguagePri"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.ForeColor = System.Drawing.Color.DimGray
        Me.Label24.Name = "Label24"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.ForeColor = System.Drawing.Color.DimGray
        Me.Label25.Name = "Label25"
        '
        'lstLanguageSec
        '
        Me.lstLanguageSec.BackColor = System.Drawing.Color.AliceBlue
        Me.lstLanguageSec.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstLanguageSec.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.InvoiceMainBindingSource, "SecondaryLanguage", True))
        Me.lstLanguageSec.ForeColor = System.Drawing.Color.IndianRed
        Me.lstLanguageSec.FormattingEnabled = True
        resources.ApplyResources(Me.lstLanguageSec, "lstLanguageSec")
        Me.lstLanguageSec.Items.AddRange(New Object() {resources.GetString("lstLanguageSec.Items"), resources.GetString("lstLanguageSec.Items1")})
        Me.lstLanguageSec.Name = "lstLanguageSec"
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage3)
        Me.TabControl3.Controls.Add(Me.TabPage8)
        Me.TabControl3.Controls.Add(Me.TabPage9)
        resources.ApplyResources(Me.TabControl3, "TabControl3")
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.bnItem)
        Me.TabPage3.Controls.Add(Me.gridItems)
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'bnItem
        '
        Me.bnItem.AddNewItem = Nothing
        resources.ApplyResources(Me.bnItem, "bnItem")
        Me.bnItem.CountItem = Nothing
        Me.bnItem.DeleteItem = Nothing
        Me.bnItem.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.bnItem.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlbItemAdd, Me.ToolStripSeparator7, Me.tlbItemEdit, Me.ToolStripSeparator8, Me.tlbItemDel})
        Me.bnItem.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.bnItem.MoveFirstItem = Nothing
        Me.bnItem.MoveLastItem = Nothing
        Me.bnItem.MoveNextItem = Nothing
        Me.bnItem.MovePreviousItem = Nothing
        Me.bnItem.Name = "bnItem"
        Me.bnItem.PositionItem = Nothing
        '
        'tlbItemAdd
        '
        resources.ApplyResources(Me.tlbItemAdd, "tlbItemAdd")
        Me.tlbItemAdd.Name = "tlbItemAdd"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        '
        'tlbItemEdit
        '
        resources.ApplyResources(Me.tlbItemEdit, "tlbItemEdit")
        Me.tlbItemEdit.Name = "tlbItemEdit"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        resources.ApplyResources(Me.ToolStripSeparator8, "ToolStripSeparator8")
        '
        'tlbItemDel
        '
        resources.ApplyResources(Me.tlbItemDel, "tlbItemDel")
        Me.tlbItemDel.Name = "tlbItemDel"
        '
        'gridItems
        '
        Me.gridItems.AllowUserToAddRows = False
        Me.gridItems.AllowUserToDeleteRows = False
        Me.gridItems.AutoGenerateColumns = False
        Me.gridItems.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridItems.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ItemsDataGridViewTextBoxColumn, Me.QuantitiesDataGridViewTextBoxColumn, Me.UnitPriceDataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn})
        Me.gridItems.DataSource = Me.InvoiceBodyBindingSource
        resources.ApplyResources(Me.gridItems, "gridItems")
        Me.gridItems.MultiSelect = False
        Me.gridItems.Name = "gridItems"
        Me.gridItems.ReadOnly = True
        Me.gridItems.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'ItemsDataGridViewTextBoxColumn
        '
        Me.ItemsDataGridViewTextBoxColumn.DataPropertyName = "Items"
        resources.ApplyResources(Me.ItemsDataGridViewTextBoxColumn, "ItemsDataGridViewTextBoxColumn")
        Me.ItemsDataGridViewTextBoxColumn.Name = "ItemsDataGridViewTextBoxColumn"
        Me.ItemsDataGridViewTextBoxColumn.ReadOnly = True
        '
        'QuantitiesDataGridViewTextBoxColumn
        '
        Me.QuantitiesDataGridViewTextBoxColumn.DataPropertyName = "Quantities"
        resources.ApplyResources(Me.QuantitiesDataGridViewTextBoxColumn, "QuantitiesDataGridViewTextBoxColumn")
        Me.QuantitiesDataGridViewTextBoxColumn.Name = "QuantitiesDataGridViewTextBoxColumn"
        Me.QuantitiesDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UnitPriceDataGridViewTextBoxColumn
        '
        Me.UnitPriceDataGridViewTextBoxColumn.DataPropertyName = "UnitPrice"
        resources.ApplyResources(Me.UnitPriceDataGridViewTextBoxColumn, "UnitPriceDataGridViewTextBoxColumn")
        Me.UnitPriceDataGridViewTextBoxColumn.Name = "UnitPriceDataGridViewTextBoxColumn"
        Me.UnitPriceDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AmountDataGridViewTextBoxColumn
        '
        Me.AmountDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.AmountDataGridViewTextBoxColumn.DataPropertyName = "Amount"
        resources.ApplyResources(Me.AmountDataGridViewTextBoxColumn, "AmountDataGridViewTextBoxColumn")
        Me.AmountDataGridViewTextBoxColumn.Name = "AmountDataGridViewTextBoxColumn"
        Me.AmountDataGridViewTextBoxColumn.ReadOnly = True
        '
        'InvoiceBodyBindingSource
        '
        Me.InvoiceBodyBindingSource.DataMember = "InvoiceBody"
        Me.InvoiceBodyBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.bnShipment)
        Me.TabPage8.Controls.Add(Me.gridShipment)
        resources.ApplyResources(Me.TabPage8, "TabPage8")
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'bnShipment
        '
        Me.bnShipment.AddNewItem = Nothing
        resources.ApplyResources(Me.bnShipment, "bnShipment")
        Me.bnShipment.CountItem = Nothing
        Me.bnShipment.DeleteItem = Nothing
        Me.bnShipment.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.bnShipment.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlbShipAdd, Me.ToolStripSeparator5, Me.tlbShipEdit, Me.ToolStripSeparator6, Me.tlbShipDel})
        Me.bnShipment.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.bnShipment.MoveFirstItem = Nothing
        Me.bnShipment.MoveLastItem = Nothing
        Me.bnShipment.MoveNextItem = Nothing
        Me.bnShipment.MovePreviousItem = Nothing
        Me.bnShipment.Name = "bnShipment"
        Me.bnShipment.PositionItem = Nothing
        '
        'tlbShipAdd
        '
        resources.ApplyResources(Me.tlbShipAdd, "tlbShipAdd")
        Me.tlbShipAdd.Name = "tlbShipAdd"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        '
        'tlbShipEdit
        '
        resources.ApplyResources(Me.tlbShipEdit, "tlbShipEdit")
        Me.tlbShipEdit.Name = "tlbShipEdit"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        '
        'tlbShipDel
        '
        resources.ApplyResources(Me.tlbShipDel, "tlbShipDel")
        Me.tlbShipDel.Name = "tlbShipDel"
        '
        'gridShipment
        '
        Me.gridShipment.AllowUserToAddRows = False
        Me.gridShipment.AllowUserToDeleteRows = False
        Me.gridShipment.AutoGenerateColumns = False
        Me.gridShipment.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridShipment.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ShipmentTypeDataGridViewTextBoxColumn, Me.ShipmentDateDataGridViewTextBoxColumn, Me.ShippingChargeDataGridViewTextBoxColumn, Me.ShipmentStatusDataGridViewTextBoxColumn})
        Me.gridShipment.DataSource = Me.InvoiceShipmentBindingSource
        resources.ApplyResources(Me.gridShipment, "gridShipment")
        Me.gridShipment.Name = "gridShipment"
        Me.gridShipment.ReadOnly = True
        Me.gridShipment.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'ShipmentTypeDataGridViewTextBoxColumn
        '
        Me.ShipmentTypeDataGridViewTextBoxColumn.DataPropertyName = "ShipmentType"
        resources.ApplyResources(Me.ShipmentTypeDataGridViewTextBoxColumn, "ShipmentTypeDataGridViewTextBoxColumn")
        Me.ShipmentTypeDataGridViewTextBoxColumn.Name = "ShipmentTypeDataGridViewTextBoxColumn"
        Me.ShipmentTypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ShipmentDateDataGridViewTextBoxColumn
        '
        Me.ShipmentDateDataGridViewTextBoxColumn.DataPropertyName = "ShipmentDate"
        resources.ApplyResources(Me.ShipmentDateDataGridViewTextBoxColumn, "ShipmentDateDataGridViewTextBoxColumn")
        Me.ShipmentDateDataGridViewTextBoxColumn.Name = "ShipmentDateDataGridViewTextBoxColumn"
        Me.ShipmentDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ShippingChargeDataGridViewTextBoxColumn
        '
        Me.ShippingChargeDataGridViewTextBoxColumn.DataPropertyName = "ShippingCharge"
        resources.ApplyResources(Me.ShippingChargeDataGridViewTextBoxColumn, "ShippingChargeDataGridViewTextBoxColumn")
        Me.ShippingChargeDataGridViewTextBoxColumn.Name = "ShippingChargeDataGridViewTextBoxColumn"
        Me.ShippingChargeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ShipmentStatusDataGridViewTextBoxColumn
        '
        Me.ShipmentStatusDataGridViewTextBoxColumn.DataPropertyName = "ShipmentStatus"
        resources.ApplyResources(Me.ShipmentStatusDataGridViewTextBoxColumn, "ShipmentStatusDataGridViewTextBoxColumn")
        Me.ShipmentStatusDataGridViewTextBoxColumn.Name = "ShipmentStatusDataGridViewTextBoxColumn"
        Me.ShipmentStatusDataGridViewTextBoxColumn.ReadOnly = True
        '
        'InvoiceShipmentBindingSource
        '
        Me.InvoiceShipmentBindingSource.DataMember = "InvoiceShipment"
        Me.InvoiceShipmentBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.bnPayment)
        Me.TabPage9.Controls.Add(Me.gridPayment)
        resources.ApplyResources(Me.TabPage9, "TabPage9")
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'bnPayment
        '
        Me.bnPayment.AddNewItem = Nothing
        resources.ApplyResources(Me.bnPayment, "bnPayment")
        Me.bnPayment.CountItem = Nothing
        Me.bnPayment.DeleteItem = Nothing
        Me.bnPayment.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.bnPayment.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlbPayAdd, Me.ToolStripSeparator2, Me.tlbPayEdit, Me.ToolStripSeparator4, Me.tlbPayDel})
        Me.bnPayment.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.bnPayment.MoveFirstItem = Nothing
        Me.bnPayment.MoveLastItem = Nothing
        Me.bnPayment.MoveNextItem = Nothing
        Me.bnPayment.MovePreviousItem = Nothing
        Me.bnPayment.Name = "bnPayment"
        Me.bnPayment.PositionItem = Nothing
        '
        'tlbPayAdd
        '
        resources.ApplyResources(Me.tlbPayAdd, "tlbPayAdd")
        Me.tlbPayAdd.Name = "tlbPayAdd"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'tlbPayEdit
        '
        resources.ApplyResources(Me.tlbPayEdit, "tlbPayEdit")
        Me.tlbPayEdit.Name = "tlbPayEdit"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        'tlbPayDel
        '
        resources.ApplyResources(Me.tlbPayDel, "tlbPayDel")
        Me.tlbPayDel.Name = "tlbPayDel"
        '
        'gridPayment
        '
        Me.gridPayment.AllowUserToAddRows = False
        Me.gridPayment.AutoGenerateColumns = False
        Me.gridPayment.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridPayment.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PaymentModeDataGridViewTextBoxColumn, Me.PaymentDateDataGridViewTextBoxColumn, Me.TotalPaymentDataGridViewTextBoxColumn, Me.PaidAmountDataGridViewTextBoxColumn, Me.BalanceDueDataGridViewTextBoxColumn})
        Me.gridPayment.DataSource = Me.InvoicePaymentBindingSource
        resources.ApplyResources(Me.gridPayment, "gridPayment")
        Me.gridPayment.MultiSelect = False
        Me.gridPayment.Name = "gridPayment"
        Me.gridPayment.ReadOnly = True
        Me.gridPayment.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'PaymentModeDataGridViewTextBoxColumn
        '
        Me.PaymentModeDataGridViewTextBoxColumn.DataPropertyName = "PaymentMode"
        resources.ApplyResources(Me.PaymentModeDataGridViewTextBoxColumn, "PaymentModeDataGridViewTextBoxColumn")
        Me.PaymentModeDataGridViewTextBoxColumn.Name = "PaymentModeDataGridViewTextBoxColumn"
        Me.PaymentModeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PaymentDateDataGridViewTextBoxColumn
        '
        Me.PaymentDateDataGridViewTextBoxColumn.DataPropertyName = "PaymentDate"
        resources.ApplyResources(Me.PaymentDateDataGridViewTextBoxColumn, "PaymentDateDataGridViewTextBoxColumn")
        Me.PaymentDateDataGridViewTextBoxColumn.Name = "PaymentDateDataGridViewTextBoxColumn"
        Me.PaymentDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TotalPaymentDataGridViewTextBoxColumn
        '
        Me.TotalPaymentDataGridViewTextBoxColumn.DataPropertyName = "TotalPayment"
        resources.ApplyResources(Me.TotalPaymentDataGridViewTextBoxColumn, "TotalPaymentDataGridViewTextBoxColumn")
        Me.TotalPaymentDataGridViewTextBoxColumn.Name = "TotalPaymentDataGridViewTextBoxColumn"
        Me.TotalPaymentDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PaidAmountDataGridViewTextBoxColumn
        '
        Me.PaidAmountDataGridViewTextBoxColumn.DataPropertyName = "PaidAmount"
        resources.ApplyResources(Me.PaidAmountDataGridViewTextBoxColumn, "PaidAmountDataGridViewTextBoxColumn")
        Me.PaidAmountDataGridViewTextBoxColumn.Name = "PaidAmountDataGridViewTextBoxColumn"
        Me.PaidAmountDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BalanceDueDataGridViewTextBoxColumn
        '
        Me.BalanceDueDataGridViewTextBoxColumn.DataPropertyName = "BalanceDue"
        resources.ApplyResources(Me.BalanceDueDataGridViewTextBoxColumn, "BalanceDueDataGridViewTextBoxColumn")
        Me.BalanceDueDataGridViewTextBoxColumn.Name = "BalanceDueDataGridViewTextBoxColumn"
        Me.BalanceDueDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblShippingCharge)
        Me.GroupBox4.Controls.Add(Me.lblDiscountAmount)
        Me.GroupBox4.Controls.Add(Me.lblTaxAmount)
        Me.GroupBox4.Controls.Add(Me.lblSubTotal)
        Me.GroupBox4.Controls.Add(Me.lblBalanceDue)
        Me.GroupBox4.Controls.Add(Me.lblPayTotal)
        Me.GroupBox4.Controls.Add(lblPayStatus)
        Me.GroupBox4.Controls.Add(Label10)
        Me.GroupBox4.Controls.Add(Label14)
        Me.GroupBox4.Controls.Add(Label11)
        Me.GroupBox4.Controls.Add(lblPaidAmount)
        Me.GroupBox4.Controls.Add(Label13)
        Me.GroupBox4.Controls.Add(Label16)
        Me.GroupBox4.Controls.Add(Label4)
        Me.GroupBox4.Controls.Add(Label12)
        Me.GroupBox4.Controls.Add(Label5)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.ForeColor = System.Drawing.Color.Firebrick
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'lblShippingCharge
        '
        resources.ApplyResources(Me.lblShippingCharge, "lblShippingCharge")
        Me.lblShippingCharge.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceMainBindingSource, "ShipmentAmount", True))
        Me.lblShippingCharge.Name = "lblShippingCharge"
        '
        'lblDiscountAmount
        '
        resources.ApplyResources(Me.lblDiscountAmount, "lblDiscountAmount")
        Me.lblDiscountAmount.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceMainBindingSource, "DiscountAmount", True))
        Me.lblDiscountAmount.Name = "lblDiscountAmount"
        '
        'lblTaxAmount
        '
        resources.ApplyResources(Me.lblTaxAmount, "lblTaxAmount")
        Me.lblTaxAmount.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceMainBindingSource, "TaxAmount", True))
        Me.lblTaxAmount.Name = "lblTaxAmount"
        '
        'lblSubTotal
        '
        resources.ApplyResources(Me.lblSubTotal, "lblSubTotal")
        Me.lblSubTotal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceMainBindingSource, "SubTotal", True))
        Me.lblSubTotal.Name = "lblSubTotal"
        '
        'lblBalanceDue
        '
        resources.ApplyResources(Me.lblBalanceDue, "lblBalanceDue")
        Me.lblBalanceDue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceMainBindingSource, "TotalBalanceDue", True))
        Me.lblBalanceDue.Name = "lblBalanceDue"
        '
        'lblPayTotal
        '
        resources.ApplyResources(Me.lblPayTotal, "lblPayTotal")
        Me.lblPayTotal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceMainBindingSource, "GrandTotal", True))
        Me.lblPayTotal.Name = "lblPayTotal"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage1)
        resources.ApplyResources(Me.TabControl2, "TabControl2")
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.panelClient)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'panelClient
        '
        Me.panelClient.Controls.Add(IDLabel2)
        Me.panelClient.Controls.Add(Me.txtClientID)
        Me.panelClient.Controls.Add(Me.txtClientCity)
        Me.panelClient.Controls.Add(Me.txtClientEmail)
        Me.panelClient.Controls.Add(StateLabel)
        Me.panelClient.Controls.Add(Label7)
        Me.panelClient.Controls.Add(CityLabel)
        Me.panelClient.Controls.Add(EmailLabel1)
        Me.panelClient.Controls.Add(Me.txtClientState)
        Me.panelClient.Controls.Add(NameLabel1)
        Me.panelClient.Controls.Add(Me.txtClientAddress)
        Me.panelClient.Controls.Add(Me.txtClientContact)
        Me.panelClient.Controls.Add(Zip_CodeLabel)
        Me.panelClient.Controls.Add(Me.txtContactPerson)
        Me.panelClient.Controls.Add(AddressLabel1)
        Me.panelClient.Controls.Add(ContactLabel1)
        Me.panelClient.Controls.Add(Me.txtClientZipCode)
        Me.panelClient.Controls.Add(Me.txtClientName)
        resources.ApplyResources(Me.panelClient, "panelClient")
        Me.panelClient.Name = "panelClient"
        '
        'txtClientID
        '
        Me.txtClientID.BackColor = System.Drawing.Color.AliceBlue
        Me.txtClientID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceMainBindingSource, "CustomerID", True))
        resources.ApplyResources(Me.txtClientID, "txtClientID")
        Me.txtClientID.Name = "txtClientID"
        '
        'txtClientCity
        '
        Me.txtClientCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceMainBindingSource, "City", True))
        resources.ApplyResources(Me.txtClientCity, "txtClientCity")
        Me.txtClientCity.Name = "txtClientCity"
        '
        'txtClientEmail
        '
        Me.txtClientEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceMainBindingSource, "Email", True))
        resources.ApplyResources(Me.txtClientEmail, "txtClientEmail")
        Me.txtClientEmail.Name = "txtClientEmail"
        '
        'txtClientState
        '
        Me.txtClientState.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceMainBindingSource, "Country", True))
        resources.ApplyResources(Me.txtClientState, "txtClientState")
        Me.txtClientState.Name = "txtClientState"
        '
        'txtClientAddress
        '
        Me.txtClientAddress.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceMainBindingSource, "CustomerStreeAddress", True))
        resources.ApplyResources(Me.txtClientAddress, "txtClientAddress")
        Me.txtClientAddress.Name = "txtClientAddress"
        '
        'txtClientContact
        '
        Me.txtClientContact.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceMainBindingSource, "Phone", True))
        resources.ApplyResources(Me.txtClientContact, "txtClientContact")
        Me.txtClientContact.Name = "txtClientContact"
        '
        'txtContactPerson
        '
        Me.txtContactPerson.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceMainBindingSource, "ContactPerson", True))
        resources.ApplyResources(Me.txtContactPerson, "txtContactPerson")
        Me.txtContactPerson.Name = "txtContactPerson"
        '
        'txtClientZipCode
        '
        Me.txtClientZipCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceMainBindingSource, "Zip", True))
        resources.ApplyResources(Me.txtClientZipCode, "txtClientZipCode")
        Me.txtClientZipCode.Name = "txtClientZipCode"
        '
        'txtClientName
        '
        Me.txtClientName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceMainBindingSource, "CustomerCompany", True))
        resources.ApplyResources(Me.txtClientName, "txtClientName")
        Me.txtClientName.Name = "txtClientName"
        '
        'btnCloseIt
        '
        Me.btnCloseIt.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.btnCloseIt, "btnCloseIt")
        Me.btnCloseIt.Name = "btnCloseIt"
        Me.btnCloseIt.UseVisualStyleBackColor = True
        '
        'ShipmentModeBindingSource
        '
        Me.ShipmentModeBindingSource.DataMember = "ShipmentMode"
        Me.ShipmentModeBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'PaymentModeBindingSource
        '
        Me.PaymentModeBindingSource.DataMember = "PaymentMode"
        Me.PaymentModeBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'SalesPersonalsBindingSource
        '
        Me.SalesPersonalsBindingSource.DataMember = "SalesPersonals"
        Me.SalesPersonalsBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'PaymentModeTableAdapter
        '
        Me.PaymentModeTableAdapter.ClearBeforeFill = True
        '
        'ShipmentModeTableAdapter
        '
        Me.ShipmentModeTableAdapter.ClearBeforeFill = True
        '
        'ClientsTableAdapter
        '
        Me.ClientsTableAdapter.ClearBeforeFill = True
        '
        'CompanyBindingSource
        '
        Me.CompanyBindingSource.DataMember = "Company"
        Me.CompanyBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'CompanyTableAdapter
        '
        Me.CompanyTableAdapter.ClearBeforeFill = True
        '
        'SalesPersonalsTableAdapter
        '
        Me.SalesPersonalsTableAdapter.ClearBeforeFill = True
        '
        'frmInvoice
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancelButton = Me.btnCloseIt
        Me.Controls.Add(Me.tabInvoice)
        Me.Controls.Add(Me.btnCloseIt)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInvoice"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        CType(Me.InvoiceMainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicePaymentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.panelOperator.ResumeLayout(False)
        Me.panelOperator.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.panelOperatorField.ResumeLayout(False)
        Me.panelContains.ResumeLayout(False)
        Me.panelBetween.ResumeLayout(False)
        Me.panelBetween.PerformLayout()
        Me.panelTo.ResumeLayout(False)
        Me.panelFrom.ResumeLayout(False)
        Me.panelSearchBy.ResumeLayout(False)
        Me.panelDate.ResumeLayout(False)
        Me.panelDate.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.panelDuration.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.tabInvoice.ResumeLayout(False)
        Me.search.ResumeLayout(False)
        Me.search.PerformLayout()
        Me.panelFilter.ResumeLayout(False)
        Me.panelFilter.PerformLayout()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.edit.ResumeLayout(False)
        Me.edit.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.panelInvoice.ResumeLayout(False)
        Me.panelInvoice.PerformLayout()
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        CType(Me.bnFields, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnFields.ResumeLayout(False)
        Me.bnFields.PerformLayout()
        CType(Me.gridFields, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceFieldsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        CType(Me.bnItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnItem.ResumeLayout(False)
        Me.bnItem.PerformLayout()
        CType(Me.gridItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceBodyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        CType(Me.bnShipment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnShipment.ResumeLayout(False)
        Me.bnShipment.PerformLayout()
        CType(Me.gridShipment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceShipmentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        CType(Me.bnPayment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnPayment.ResumeLayout(False)
        Me.bnPayment.PerformLayout()
        CType(Me.gridPayment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.panelClient.ResumeLayout(False)
        Me.panelClient.PerformLayout()
        CType(Me.ShipmentModeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentModeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalesPersonalsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents InvoiceMainBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Excel_Billing_Software_DB1DataSet As ExcelWorkbook6.Excel_Billing_Software_DB1DataSet
    Friend WithEvents InvoicePaymentBindingSource As System.Windows.Forms.BindingSource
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
    Friend WithEvents cmbRecordsBy As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents panelOperator As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents tlbSearch As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents panelOperatorField As System.Windows.Forms.Panel
    Friend WithEvents cmbOperator As System.Windows.Forms.ComboBox
    Friend WithEvents panelContains As System.Windows.Forms.Panel
    Friend WithEvents cmbContains As System.Windows.Forms.ComboBox
    Friend WithEvents panelBetween As System.Windows.Forms.Panel
    Friend WithEvents panelTo As System.Windows.Forms.Panel
    Friend WithEvents cmbTo As System.Windows.Forms.ComboBox
    Friend WithEvents panelFrom As System.Windows.Forms.Panel
    Friend WithEvents cmbFrom As System.Windows.Forms.ComboBox
    Friend WithEvents panelSearchBy As System.Windows.Forms.Panel
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents panelDate As System.Windows.Forms.Panel
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents cmbFilter As System.Windows.Forms.ComboBox
    Friend WithEvents panelDuration As System.Windows.Forms.Panel
    Friend WithEvents cmbDuration As System.Windows.Forms.ComboBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents dateTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents dateFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents InvoiceMainTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoiceMainTableAdapter
    Friend WithEvents TableAdapterManager As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents InvoiceBodyTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoiceBodyTableAdapter
    Friend WithEvents InvoiceFieldsTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoiceFieldsTableAdapter
    Friend WithEvents InvoicePaymentTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoicePaymentTableAdapter
    Friend WithEvents InvoiceShipmentTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoiceShipmentTableAdapter
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents tabInvoice As System.Windows.Forms.TabControl
    Friend WithEvents search As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents panelFilter As System.Windows.Forms.Panel
    Friend WithEvents chkClearFilter As System.Windows.Forms.CheckBox
    Friend WithEvents chkExclude As System.Windows.Forms.CheckBox
    Friend WithEvents NameListBox As System.Windows.Forms.ListBox
    Friend WithEvents ClientsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btnFilterList As System.Windows.Forms.Button
    Friend WithEvents btnModify As System.Windows.Forms.Button
    Friend WithEvents btnResetFilter As System.Windows.Forms.Button
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents edit As System.Windows.Forms.TabPage
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents btnUpdateInvoice As System.Windows.Forms.Button
    Friend WithEvents btnLoadInvoice As System.Windows.Forms.Button
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tlbInvoice As System.Windows.Forms.ToolStripButton
    Friend WithEvents panelInvoice As System.Windows.Forms.Panel
    Friend WithEvents txtInvoiceID As System.Windows.Forms.TextBox
    Friend WithEvents txtCompany As System.Windows.Forms.TextBox
    Friend WithEvents dateDue As System.Windows.Forms.DateTimePicker
    Friend WithEvents dateInvoice As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtRefNo As System.Windows.Forms.TextBox
    Friend WithEvents txtSalesRep As System.Windows.Forms.TextBox
    Friend WithEvents txtPO As System.Windows.Forms.TextBox
    Friend WithEvents TabControl4 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents bnFields As System.Windows.Forms.BindingNavigator
    Friend WithEvents tlbFieldAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tlbFieldEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tlbFieldDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents gridFields As System.Windows.Forms.DataGridView
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FixDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValueDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Plus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoiceFieldsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lstLanguagePri As System.Windows.Forms.ListBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lstLanguageSec As System.Windows.Forms.ListBox
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents bnItem As System.Windows.Forms.BindingNavigator
    Friend WithEvents tlbItemAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tlbItemEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tlbItemDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents gridItems As System.Windows.Forms.DataGridView
    Friend WithEvents ItemsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantitiesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPriceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoiceBodyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents bnShipment As System.Windows.Forms.BindingNavigator
    Friend WithEvents tlbShipAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tlbShipEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tlbShipDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents gridShipment As System.Windows.Forms.DataGridView
    Friend WithEvents ShipmentTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShipmentDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShippingChargeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShipmentStatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoiceShipmentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents bnPayment As System.Windows.Forms.BindingNavigator
    Friend WithEvents tlbPayAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tlbPayEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tlbPayDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents gridPayment As System.Windows.Forms.DataGridView
    Friend WithEvents PaymentModeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalPaymentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaidAmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BalanceDueDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblShippingCharge As System.Windows.Forms.Label
    Friend WithEvents lblDiscountAmount As System.Windows.Forms.Label
    Friend WithEvents lblTaxAmount As System.Windows.Forms.Label
    Friend WithEvents lblSubTotal As System.Windows.Forms.Label
    Friend WithEvents lblBalanceDue As System.Windows.Forms.Label
    Friend WithEvents lblPayTotal As System.Windows.Forms.Label
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents panelClient As System.Windows.Forms.Panel
    Friend WithEvents txtClientID As System.Windows.Forms.TextBox
    Friend WithEvents txtClientCity As System.Windows.Forms.TextBox
    Friend WithEvents txtClientEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtClientState As System.Windows.Forms.TextBox
    Friend WithEvents txtClientAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtClientContact As System.Windows.Forms.TextBox
    Friend WithEvents txtContactPerson As System.Windows.Forms.TextBox
    Friend WithEvents txtClientZipCode As System.Windows.Forms.TextBox
    Friend WithEvents txtClientName As System.Windows.Forms.TextBox
    Friend WithEvents btnCloseIt As System.Windows.Forms.Button
    Friend WithEvents ShipmentModeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PaymentModeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SalesPersonalsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PaymentModeTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.PaymentModeTableAdapter
    Friend WithEvents ShipmentModeTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ShipmentModeTableAdapter
    Friend WithEvents ClientsTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ClientsTableAdapter
    Friend WithEvents CompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompanyTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.CompanyTableAdapter
    Friend WithEvents SalesPersonalsTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.SalesPersonalsTableAdapter

End Class
