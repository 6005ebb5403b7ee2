<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RadFrmSupplierInvoiceEntry
    Inherits Telerik.WinControls.UI.RadForm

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
        Dim GridViewTextBoxColumn1 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn2 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn3 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn4 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn5 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn6 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn7 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn8 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn9 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn10 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim TableViewDefinition2 As Telerik.WinControls.UI.TableViewDefinition = New Telerik.WinControls.UI.TableViewDefinition()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RadFrmSupplierInvoiceEntry))
        Dim GridViewTextBoxColumn11 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn12 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDateTimeColumn1 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
        Dim GridViewTextBoxColumn13 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim TableViewDefinition3 As Telerik.WinControls.UI.TableViewDefinition = New Telerik.WinControls.UI.TableViewDefinition()
        Me.RadPnlMain = New Telerik.WinControls.UI.RadPanel()
        Me.RadPanel2 = New Telerik.WinControls.UI.RadPanel()
        Me.RadGrdDetails = New Telerik.WinControls.UI.RadGridView()
        Me.RadPanel1 = New Telerik.WinControls.UI.RadPanel()
        Me.RadBtnAddToGrid = New Telerik.WinControls.UI.RadButton()
        Me.RadDrpCurrency = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadDrpUOM = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadDrpProduct = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel10 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel9 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel8 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel7 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel6 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel5 = New Telerik.WinControls.UI.RadLabel()
        Me.RadTxtAmount = New Telerik.WinControls.UI.RadTextBox()
        Me.RadTxtRate = New Telerik.WinControls.UI.RadTextBox()
        Me.RadTxtQuantity = New Telerik.WinControls.UI.RadTextBox()
        Me.RadPnlHeader = New Telerik.WinControls.UI.RadPanel()
        Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel()
        Me.RadDrpSupplier = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel2 = New Telerik.WinControls.UI.RadLabel()
        Me.RadDtpInvoiceDate = New Telerik.WinControls.UI.RadDateTimePicker()
        Me.RadLabel3 = New Telerik.WinControls.UI.RadLabel()
        Me.RadTxtID = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel4 = New Telerik.WinControls.UI.RadLabel()
        Me.RadTxtInvoiceNumber = New Telerik.WinControls.UI.RadTextBox()
        Me.radPnlButtons = New Telerik.WinControls.UI.RadPanel()
        Me.RadLabel11 = New Telerik.WinControls.UI.RadLabel()
        Me.RadBtnPrint = New Telerik.WinControls.UI.RadButton()
        Me.RadBtnUndo = New Telerik.WinControls.UI.RadButton()
        Me.RadBtnSave = New Telerik.WinControls.UI.RadButton()
        Me.RadBtnDelete = New Telerik.WinControls.UI.RadButton()
        Me.RadBtnEdit = New Telerik.WinControls.UI.RadButton()
        Me.RadBtnNew = New Telerik.WinControls.UI.RadButton()
        Me.RadGrdInvoices = New Telerik.WinControls.UI.RadGridView()
        Me.DS_SupplierINV = New GarvaVan.DS_SupplierINV()
        Me.DTSupplierInvoicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TA_SupplierInvoices = New GarvaVan.DS_SupplierINVTableAdapters.TA_SupplierInvoices()
        CType(Me.RadPnlMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPnlMain.SuspendLayout()
        CType(Me.RadPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanel2.SuspendLayout()
        CType(Me.RadGrdDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGrdDetails.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanel1.SuspendLayout()
        CType(Me.RadBtnAddToGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadDrpCurrency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadDrpUOM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadDrpProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTxtAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTxtRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTxtQuantity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPnlHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPnlHeader.SuspendLayout()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadDrpSupplier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadDtpInvoiceDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTxtID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTxtInvoiceNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radPnlButtons, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.radPnlButtons.SuspendLayout()
        CType(Me.RadLabel11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadBtnPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadBtnUndo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadBtnSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadBtnDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadBtnEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadBtnNew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGrdInvoices, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGrdInvoices.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_SupplierINV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DTSupplierInvoicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPnlMain
        '
        Me.RadPnlMain.Controls.Add(Me.RadPanel2)
        Me.RadPnlMain.Controls.Add(Me.RadPanel1)
        Me.RadPnlMain.Controls.Add(Me.RadPnlHeader)
        Me.RadPnlMain.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadPnlMain.Location = New System.Drawing.Point(0, 0)
        Me.RadPnlMain.Name = "RadPnlMain"
        Me.RadPnlMain.Padding = New System.Windows.Forms.Padding(5)
        Me.RadPnlMain.Size = New System.Drawing.Size(754, 659)
        Me.RadPnlMain.TabIndex = 1
        '
        'RadPanel2
        '
        Me.RadPanel2.Controls.Add(Me.RadGrdDetails)
        Me.RadPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadPanel2.Location = New System.Drawing.Point(5, 196)
        Me.RadPanel2.Name = "RadPanel2"
        Me.RadPanel2.Padding = New System.Windows.Forms.Padding(5)
        Me.RadPanel2.Size = New System.Drawing.Size(744, 458)
        Me.RadPanel2.TabIndex = 2
        '
        'RadGrdDetails
        '
        Me.RadGrdDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadGrdDetails.Location = New System.Drawing.Point(5, 5)
        '
        'RadGrdDetails
        '
        Me.RadGrdDetails.MasterTemplate.AllowAddNewRow = False
        Me.RadGrdDetails.MasterTemplate.AllowColumnReorder = False
        GridViewTextBoxColumn1.HeaderText = "ProductID"
        GridViewTextBoxColumn1.IsVisible = False
        GridViewTextBoxColumn1.Name = "colProductID"
        GridViewTextBoxColumn2.HeaderText = "Product Name"
        GridViewTextBoxColumn2.Name = "colProductName"
        GridViewTextBoxColumn3.HeaderText = "UOMID"
        GridViewTextBoxColumn3.IsVisible = False
        GridViewTextBoxColumn3.Name = "colUOMID"
        GridViewTextBoxColumn4.HeaderText = "UOM"
        GridViewTextBoxColumn4.Name = "colUOM"
        GridViewTextBoxColumn5.HeaderText = "Quantity"
        GridViewTextBoxColumn5.Name = "colQuantity"
        GridViewTextBoxColumn6.HeaderText = "Qty (TON)"
        GridViewTextBoxColumn6.Name = "colTotQtyTON"
        GridViewTextBoxColumn7.HeaderText = "CurrencyID"
        GridViewTextBoxColumn7.IsVisible = False
        GridViewTextBoxColumn7.Name = "colCurrencyID"
        GridViewTextBoxColumn8.HeaderText = "Currency"
        GridViewTextBoxColumn8.Name = "colCurrencyName"
        GridViewTextBoxColumn9.HeaderText = "Rate"
        GridViewTextBoxColumn9.Name = "colRate"
        GridViewTextBoxColumn10.HeaderText = "Amount"
        GridViewTextBoxColumn10.Name = "colAmount"
        Me.RadGrdDetails.MasterTemplate.Columns.Add(GridViewTextBoxColumn1)
        Me.RadGrdDetails.MasterTemplate.Columns.Add(GridViewTextBoxColumn2)
        Me.RadGrdDetails.MasterTemplate.Columns.Add(GridViewTextBoxColumn3)
        Me.RadGrdDetails.MasterTemplate.Columns.Add(GridViewTextBoxColumn4)
        Me.RadGrdDetails.MasterTemplate.Columns.Add(GridViewTextBoxColumn5)
        Me.RadGrdDetails.MasterTemplate.Columns.Add(GridViewTextBoxColumn6)
        Me.RadGrdDetails.MasterTemplate.Columns.Add(GridViewTextBoxColumn7)
        Me.RadGrdDetails.MasterTemplate.Columns.Add(GridViewTextBoxColumn8)
        Me.RadGrdDetails.MasterTemplate.Columns.Add(GridViewTextBoxColumn9)
        Me.RadGrdDetails.MasterTemplate.Columns.Add(GridViewTextBoxColumn10)
        Me.RadGrdDetails.MasterTemplate.ViewDefinition = TableViewDefinition2
        Me.RadGrdDetails.Name = "RadGrdDetails"
        Me.RadGrdDetails.ReadOnly = True
        Me.RadGrdDetails.ShowGroupPanel = False
        Me.RadGrdDetails.Size = New System.Drawing.Size(734, 448)
        Me.RadGrdDetails.TabIndex = 0
        '
        'RadPanel1
        '
        Me.RadPanel1.Controls.Add(Me.RadBtnAddToGrid)
        Me.RadPanel1.Controls.Add(Me.RadDrpCurrency)
        Me.RadPanel1.Controls.Add(Me.RadDrpUOM)
        Me.RadPanel1.Controls.Add(Me.RadDrpProduct)
        Me.RadPanel1.Controls.Add(Me.RadLabel10)
        Me.RadPanel1.Controls.Add(Me.RadLabel9)
        Me.RadPanel1.Controls.Add(Me.RadLabel8)
        Me.RadPanel1.Controls.Add(Me.RadLabel7)
        Me.RadPanel1.Controls.Add(Me.RadLabel6)
        Me.RadPanel1.Controls.Add(Me.RadLabel5)
        Me.RadPanel1.Controls.Add(Me.RadTxtAmount)
        Me.RadPanel1.Controls.Add(Me.RadTxtRate)
        Me.RadPanel1.Controls.Add(Me.RadTxtQuantity)
        Me.RadPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.RadPanel1.Location = New System.Drawing.Point(5, 121)
        Me.RadPanel1.Name = "RadPanel1"
        Me.RadPanel1.Padding = New System.Windows.Forms.Padding(5)
        Me.RadPanel1.Size = New System.Drawing.Size(744, 75)
        Me.RadPanel1.TabIndex = 1
        '
        'RadBtnAddToGrid
        '
        Me.RadBtnAddToGrid.Location = New System.Drawing.Point(655, 30)
        Me.RadBtnAddToGrid.Name = "RadBtnAddToGrid"
        Me.RadBtnAddToGrid.Size = New System.Drawing.Size(73, 24)
        Me.RadBtnAddToGrid.TabIndex = 12
        Me.RadBtnAddToGrid.Text = "&Add"
        '
        'RadDrpCurrency
        '
        Me.RadDrpCurrency.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.RadDrpCurrency.DropDownAnimationEnabled = True
        Me.RadDrpCurrency.Location = New System.Drawing.Point(341, 32)
        Me.RadDrpCurrency.Name = "RadDrpCurrency"
        Me.RadDrpCurrency.Size = New System.Drawing.Size(94, 20)
        Me.RadDrpCurrency.TabIndex = 7
        '
        'RadDrpUOM
        '
        Me.RadDrpUOM.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.RadDrpUOM.DropDownAnimationEnabled = True
        Me.RadDrpUOM.Location = New System.Drawing.Point(156, 32)
        Me.RadDrpUOM.Name = "RadDrpUOM"
        Me.RadDrpUOM.Size = New System.Drawing.Size(94, 20)
        Me.RadDrpUOM.TabIndex = 3
        '
        'RadDrpProduct
        '
        Me.RadDrpProduct.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.RadDrpProduct.DropDownAnimationEnabled = True
        Me.RadDrpProduct.Location = New System.Drawing.Point(16, 32)
        Me.RadDrpProduct.Name = "RadDrpProduct"
        Me.RadDrpProduct.Size = New System.Drawing.Size(134, 20)
        Me.RadDrpProduct.TabIndex = 1
        '
        'RadLabel10
        '
        Me.RadLabel10.Location = New System.Drawing.Point(526, 8)
        Me.RadLabel10.Name = "RadLabel10"
        Me.RadLabel10.Size = New System.Drawing.Size(47, 18)
        Me.RadLabel10.TabIndex = 10
        Me.RadLabel10.Text = "Amount"
        '
        'RadLabel9
        '
        Me.RadLabel9.Location = New System.Drawing.Point(441, 8)
        Me.RadLabel9.Name = "RadLabel9"
        Me.RadLabel9.Size = New System.Drawing.Size(56, 18)
        Me.RadLabel9.TabIndex = 8
        Me.RadLabel9.Text = "Rate/TON"
        '
        'RadLabel8
        '
        Me.RadLabel8.Location = New System.Drawing.Point(341, 8)
        Me.RadLabel8.Name = "RadLabel8"
        Me.RadLabel8.Size = New System.Drawing.Size(51, 18)
        Me.RadLabel8.TabIndex = 6
        Me.RadLabel8.Text = "Currency"
        '
        'RadLabel7
        '
        Me.RadLabel7.Location = New System.Drawing.Point(256, 8)
        Me.RadLabel7.Name = "RadLabel7"
        Me.RadLabel7.Size = New System.Drawing.Size(49, 18)
        Me.RadLabel7.TabIndex = 4
        Me.RadLabel7.Text = "Quantity"
        '
        'RadLabel6
        '
        Me.RadLabel6.Location = New System.Drawing.Point(156, 8)
        Me.RadLabel6.Name = "RadLabel6"
        Me.RadLabel6.Size = New System.Drawing.Size(33, 18)
        Me.RadLabel6.TabIndex = 2
        Me.RadLabel6.Text = "UOM"
        '
        'RadLabel5
        '
        Me.RadLabel5.Location = New System.Drawing.Point(16, 8)
        Me.RadLabel5.Name = "RadLabel5"
        Me.RadLabel5.Size = New System.Drawing.Size(45, 18)
        Me.RadLabel5.TabIndex = 0
        Me.RadLabel5.Text = "Product"
        '
        'RadTxtAmount
        '
        Me.RadTxtAmount.Enabled = False
        Me.RadTxtAmount.Location = New System.Drawing.Point(526, 32)
        Me.RadTxtAmount.Name = "RadTxtAmount"
        Me.RadTxtAmount.Size = New System.Drawing.Size(123, 20)
        Me.RadTxtAmount.TabIndex = 11
        '
        'RadTxtRate
        '
        Me.RadTxtRate.Location = New System.Drawing.Point(441, 32)
        Me.RadTxtRate.Name = "RadTxtRate"
        Me.RadTxtRate.Size = New System.Drawing.Size(79, 20)
        Me.RadTxtRate.TabIndex = 9
        '
        'RadTxtQuantity
        '
        Me.RadTxtQuantity.Location = New System.Drawing.Point(256, 32)
        Me.RadTxtQuantity.Name = "RadTxtQuantity"
        Me.RadTxtQuantity.Size = New System.Drawing.Size(79, 20)
        Me.RadTxtQuantity.TabIndex = 5
        '
        'RadPnlHeader
        '
        Me.RadPnlHeader.Controls.Add(Me.RadLabel1)
        Me.RadPnlHeader.Controls.Add(Me.RadDrpSupplier)
        Me.RadPnlHeader.Controls.Add(Me.RadLabel2)
        Me.RadPnlHeader.Controls.Add(Me.RadDtpInvoiceDate)
        Me.RadPnlHeader.Controls.Add(Me.RadLabel3)
        Me.RadPnlHeader.Controls.Add(Me.RadTxtID)
        Me.RadPnlHeader.Controls.Add(Me.RadLabel4)
        Me.RadPnlHeader.Controls.Add(Me.RadTxtInvoiceNumber)
        Me.RadPnlHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.RadPnlHeader.Location = New System.Drawing.Point(5, 5)
        Me.RadPnlHeader.Name = "RadPnlHeader"
        Me.RadPnlHeader.Padding = New System.Windows.Forms.Padding(5)
        Me.RadPnlHeader.Size = New System.Drawing.Size(744, 116)
        Me.RadPnlHeader.TabIndex = 0
        '
        'RadLabel1
        '
        Me.RadLabel1.Location = New System.Drawing.Point(14, 12)
        Me.RadLabel1.Name = "RadLabel1"
        Me.RadLabel1.Size = New System.Drawing.Size(17, 18)
        Me.RadLabel1.TabIndex = 0
        Me.RadLabel1.Text = "ID"
        '
        'RadDrpSupplier
        '
        Me.RadDrpSupplier.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.RadDrpSupplier.DropDownAnimationEnabled = True
        Me.RadDrpSupplier.Location = New System.Drawing.Point(106, 86)
        Me.RadDrpSupplier.Name = "RadDrpSupplier"
        Me.RadDrpSupplier.Size = New System.Drawing.Size(341, 20)
        Me.RadDrpSupplier.TabIndex = 7
        '
        'RadLabel2
        '
        Me.RadLabel2.Location = New System.Drawing.Point(14, 36)
        Me.RadLabel2.Name = "RadLabel2"
        Me.RadLabel2.Size = New System.Drawing.Size(86, 18)
        Me.RadLabel2.TabIndex = 2
        Me.RadLabel2.Text = "Invoice Number"
        '
        'RadDtpInvoiceDate
        '
        Me.RadDtpInvoiceDate.CustomFormat = "dd-MMM-yyyy"
        Me.RadDtpInvoiceDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.RadDtpInvoiceDate.Location = New System.Drawing.Point(106, 60)
        Me.RadDtpInvoiceDate.Name = "RadDtpInvoiceDate"
        Me.RadDtpInvoiceDate.Size = New System.Drawing.Size(165, 20)
        Me.RadDtpInvoiceDate.TabIndex = 5
        Me.RadDtpInvoiceDate.TabStop = False
        Me.RadDtpInvoiceDate.Text = "07-Jan-2025"
        Me.RadDtpInvoiceDate.Value = New Date(2025, 1, 7, 14, 52, 50, 424)
        '
        'RadLabel3
        '
        Me.RadLabel3.Location = New System.Drawing.Point(14, 60)
        Me.RadLabel3.Name = "RadLabel3"
        Me.RadLabel3.Size = New System.Drawing.Size(68, 18)
        Me.RadLabel3.TabIndex = 4
        Me.RadLabel3.Text = "Invoice Date"
        '
        'RadTxtID
        '
        Me.RadTxtID.Enabled = False
        Me.RadTxtID.Location = New System.Drawing.Point(106, 8)
        Me.RadTxtID.Name = "RadTxtID"
        Me.RadTxtID.Size = New System.Drawing.Size(165, 20)
        Me.RadTxtID.TabIndex = 1
        '
        'RadLabel4
        '
        Me.RadLabel4.Location = New System.Drawing.Point(14, 84)
        Me.RadLabel4.Name = "RadLabel4"
        Me.RadLabel4.Size = New System.Drawing.Size(47, 18)
        Me.RadLabel4.TabIndex = 6
        Me.RadLabel4.Text = "Supplier"
        '
        'RadTxtInvoiceNumber
        '
        Me.RadTxtInvoiceNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.RadTxtInvoiceNumber.Location = New System.Drawing.Point(106, 34)
        Me.RadTxtInvoiceNumber.Name = "RadTxtInvoiceNumber"
        Me.RadTxtInvoiceNumber.Size = New System.Drawing.Size(165, 20)
        Me.RadTxtInvoiceNumber.TabIndex = 3
        '
        'radPnlButtons
        '
        Me.radPnlButtons.Controls.Add(Me.RadLabel11)
        Me.radPnlButtons.Controls.Add(Me.RadBtnPrint)
        Me.radPnlButtons.Controls.Add(Me.RadBtnUndo)
        Me.radPnlButtons.Controls.Add(Me.RadBtnSave)
        Me.radPnlButtons.Controls.Add(Me.RadBtnDelete)
        Me.radPnlButtons.Controls.Add(Me.RadBtnEdit)
        Me.radPnlButtons.Controls.Add(Me.RadBtnNew)
        Me.radPnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.radPnlButtons.Location = New System.Drawing.Point(0, 659)
        Me.radPnlButtons.Name = "radPnlButtons"
        Me.radPnlButtons.Padding = New System.Windows.Forms.Padding(1)
        Me.radPnlButtons.Size = New System.Drawing.Size(975, 45)
        Me.radPnlButtons.TabIndex = 0
        '
        'RadLabel11
        '
        Me.RadLabel11.AutoSize = False
        Me.RadLabel11.Dock = System.Windows.Forms.DockStyle.Right
        Me.RadLabel11.Font = New System.Drawing.Font("Segoe UI Light", 14.0!)
        Me.RadLabel11.Location = New System.Drawing.Point(592, 1)
        Me.RadLabel11.Name = "RadLabel11"
        Me.RadLabel11.Size = New System.Drawing.Size(382, 43)
        Me.RadLabel11.TabIndex = 6
        Me.RadLabel11.Text = "INDIAN SUPPLIER INVOICE ENTRY"
        Me.RadLabel11.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadBtnPrint
        '
        Me.RadBtnPrint.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadBtnPrint.Image = CType(resources.GetObject("RadBtnPrint.Image"), System.Drawing.Image)
        Me.RadBtnPrint.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadBtnPrint.Location = New System.Drawing.Point(431, 1)
        Me.RadBtnPrint.Name = "RadBtnPrint"
        Me.RadBtnPrint.Size = New System.Drawing.Size(86, 43)
        Me.RadBtnPrint.TabIndex = 5
        Me.RadBtnPrint.Text = "&Print"
        Me.RadBtnPrint.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadBtnPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'RadBtnUndo
        '
        Me.RadBtnUndo.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadBtnUndo.Image = CType(resources.GetObject("RadBtnUndo.Image"), System.Drawing.Image)
        Me.RadBtnUndo.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadBtnUndo.Location = New System.Drawing.Point(345, 1)
        Me.RadBtnUndo.Name = "RadBtnUndo"
        Me.RadBtnUndo.Size = New System.Drawing.Size(86, 43)
        Me.RadBtnUndo.TabIndex = 4
        Me.RadBtnUndo.Text = "&Undo"
        Me.RadBtnUndo.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadBtnUndo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'RadBtnSave
        '
        Me.RadBtnSave.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadBtnSave.Image = CType(resources.GetObject("RadBtnSave.Image"), System.Drawing.Image)
        Me.RadBtnSave.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadBtnSave.Location = New System.Drawing.Point(259, 1)
        Me.RadBtnSave.Name = "RadBtnSave"
        Me.RadBtnSave.Size = New System.Drawing.Size(86, 43)
        Me.RadBtnSave.TabIndex = 3
        Me.RadBtnSave.Text = "&Save"
        Me.RadBtnSave.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadBtnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'RadBtnDelete
        '
        Me.RadBtnDelete.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadBtnDelete.Image = CType(resources.GetObject("RadBtnDelete.Image"), System.Drawing.Image)
        Me.RadBtnDelete.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadBtnDelete.Location = New System.Drawing.Point(173, 1)
        Me.RadBtnDelete.Name = "RadBtnDelete"
        Me.RadBtnDelete.Size = New System.Drawing.Size(86, 43)
        Me.RadBtnDelete.TabIndex = 2
        Me.RadBtnDelete.Text = "&Delete"
        Me.RadBtnDelete.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadBtnDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'RadBtnEdit
        '
        Me.RadBtnEdit.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadBtnEdit.Image = CType(resources.GetObject("RadBtnEdit.Image"), System.Drawing.Image)
        Me.RadBtnEdit.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadBtnEdit.Location = New System.Drawing.Point(87, 1)
        Me.RadBtnEdit.Name = "RadBtnEdit"
        Me.RadBtnEdit.Size = New System.Drawing.Size(86, 43)
        Me.RadBtnEdit.TabIndex = 1
        Me.RadBtnEdit.Text = "&Edit"
        Me.RadBtnEdit.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadBtnEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'RadBtnNew
        '
        Me.RadBtnNew.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadBtnNew.Image = CType(resources.GetObject("RadBtnNew.Image"), System.Drawing.Image)
        Me.RadBtnNew.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadBtnNew.Location = New System.Drawing.Point(1, 1)
        Me.RadBtnNew.Name = "RadBtnNew"
        Me.RadBtnNew.Size = New System.Drawing.Size(86, 43)
        Me.RadBtnNew.TabIndex = 0
        Me.RadBtnNew.Text = "&New"
        Me.RadBtnNew.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadBtnNew.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'RadGrdInvoices
        '
        Me.RadGrdInvoices.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadGrdInvoices.Location = New System.Drawing.Point(754, 0)
        '
        'RadGrdInvoices
        '
        Me.RadGrdInvoices.MasterTemplate.AllowAddNewRow = False
        Me.RadGrdInvoices.MasterTemplate.AllowColumnReorder = False
        GridViewTextBoxColumn11.FieldName = "SI_ID"
        GridViewTextBoxColumn11.HeaderText = "SI_ID"
        GridViewTextBoxColumn11.IsAutoGenerated = True
        GridViewTextBoxColumn11.IsVisible = False
        GridViewTextBoxColumn11.Name = "SI_ID"
        GridViewTextBoxColumn12.FieldName = "Invoice No"
        GridViewTextBoxColumn12.HeaderText = "Invoice No"
        GridViewTextBoxColumn12.IsAutoGenerated = True
        GridViewTextBoxColumn12.Name = "Invoice No"
        GridViewDateTimeColumn1.FieldName = "Inv Date"
        GridViewDateTimeColumn1.HeaderText = "Inv Date"
        GridViewDateTimeColumn1.IsAutoGenerated = True
        GridViewDateTimeColumn1.Name = "Inv Date"
        GridViewTextBoxColumn13.FieldName = "Supplier Name"
        GridViewTextBoxColumn13.HeaderText = "Supplier Name"
        GridViewTextBoxColumn13.IsAutoGenerated = True
        GridViewTextBoxColumn13.Name = "Supplier Name"
        Me.RadGrdInvoices.MasterTemplate.Columns.Add(GridViewTextBoxColumn11)
        Me.RadGrdInvoices.MasterTemplate.Columns.Add(GridViewTextBoxColumn12)
        Me.RadGrdInvoices.MasterTemplate.Columns.Add(GridViewDateTimeColumn1)
        Me.RadGrdInvoices.MasterTemplate.Columns.Add(GridViewTextBoxColumn13)
        Me.RadGrdInvoices.MasterTemplate.DataSource = Me.DTSupplierInvoicesBindingSource
        Me.RadGrdInvoices.MasterTemplate.EnableFiltering = True
        Me.RadGrdInvoices.MasterTemplate.ViewDefinition = TableViewDefinition3
        Me.RadGrdInvoices.Name = "RadGrdInvoices"
        Me.RadGrdInvoices.ReadOnly = True
        Me.RadGrdInvoices.ShowGroupPanel = False
        Me.RadGrdInvoices.Size = New System.Drawing.Size(221, 659)
        Me.RadGrdInvoices.TabIndex = 2
        '
        'DS_SupplierINV
        '
        Me.DS_SupplierINV.DataSetName = "DS_SupplierINV"
        Me.DS_SupplierINV.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DTSupplierInvoicesBindingSource
        '
        Me.DTSupplierInvoicesBindingSource.DataMember = "DT_SupplierInvoices"
        Me.DTSupplierInvoicesBindingSource.DataSource = Me.DS_SupplierINV
        '
        'TA_SupplierInvoices
        '
        Me.TA_SupplierInvoices.ClearBeforeFill = True
        '
        'RadFrmSupplierInvoiceEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(975, 704)
        Me.Controls.Add(Me.RadGrdInvoices)
        Me.Controls.Add(Me.RadPnlMain)
        Me.Controls.Add(Me.radPnlButtons)
        Me.Name = "RadFrmSupplierInvoiceEntry"
        Me.Text = "RadFrmSupplierInvoiceEntry"
        CType(Me.RadPnlMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPnlMain.ResumeLayout(False)
        CType(Me.RadPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanel2.ResumeLayout(False)
        CType(Me.RadGrdDetails.MasterTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGrdDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanel1.ResumeLayout(False)
        Me.RadPanel1.PerformLayout()
        CType(Me.RadBtnAddToGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadDrpCurrency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadDrpUOM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadDrpProduct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTxtAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTxtRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTxtQuantity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPnlHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPnlHeader.ResumeLayout(False)
        Me.RadPnlHeader.PerformLayout()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadDrpSupplier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadDtpInvoiceDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTxtID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTxtInvoiceNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radPnlButtons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.radPnlButtons.ResumeLayout(False)
        CType(Me.RadLabel11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadBtnPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadBtnUndo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadBtnSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadBtnDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadBtnEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadBtnNew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGrdInvoices.MasterTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGrdInvoices, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_SupplierINV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DTSupplierInvoicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RadPnlMain As Telerik.WinControls.UI.RadPanel
    Friend WithEvents RadLabel3 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel2 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel1 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadTxtID As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTxtInvoiceNumber As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel4 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadDrpSupplier As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadDtpInvoiceDate As Telerik.WinControls.UI.RadDateTimePicker
    Friend WithEvents RadPanel1 As Telerik.WinControls.UI.RadPanel
    Friend WithEvents RadLabel5 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadPnlHeader As Telerik.WinControls.UI.RadPanel
    Friend WithEvents RadDrpProduct As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadBtnAddToGrid As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadDrpCurrency As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadDrpUOM As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel10 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel9 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel8 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel7 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel6 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadTxtAmount As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTxtRate As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTxtQuantity As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadPanel2 As Telerik.WinControls.UI.RadPanel
    Friend WithEvents RadGrdDetails As Telerik.WinControls.UI.RadGridView
    Friend WithEvents radPnlButtons As Telerik.WinControls.UI.RadPanel
    Friend WithEvents RadLabel11 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadBtnPrint As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadBtnUndo As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadBtnSave As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadBtnDelete As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadBtnEdit As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadBtnNew As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadGrdInvoices As Telerik.WinControls.UI.RadGridView
    Friend WithEvents DS_SupplierINV As GarvaVan.DS_SupplierINV
    Friend WithEvents DTSupplierInvoicesBindingSource As BindingSource
    Friend WithEvents TA_SupplierInvoices As GarvaVan.DS_SupplierINVTableAdapters.TA_SupplierInvoices
End Class
