<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RadFrmVendorInvoices_vb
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
        Dim TableViewDefinition1 As Telerik.WinControls.UI.TableViewDefinition = New Telerik.WinControls.UI.TableViewDefinition()
        Dim RadListDataItem1 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem2 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem3 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem4 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RadFrmVendorInvoices_vb))
        Dim GridViewTextBoxColumn10 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn11 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn12 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim TableViewDefinition2 As Telerik.WinControls.UI.TableViewDefinition = New Telerik.WinControls.UI.TableViewDefinition()
        Me.RadPnlMain = New Telerik.WinControls.UI.RadPanel()
        Me.radPnlGrid = New Telerik.WinControls.UI.RadPanel()
        Me.radGrdDetails = New Telerik.WinControls.UI.RadGridView()
        Me.radPnlSummary = New Telerik.WinControls.UI.RadPanel()
        Me.radTxtSelectedRow = New Telerik.WinControls.UI.RadTextBox()
        Me.radLblAmtInWords = New Telerik.WinControls.UI.RadLabel()
        Me.RadPanel1 = New Telerik.WinControls.UI.RadPanel()
        Me.RadLabel14 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel16 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel17 = New Telerik.WinControls.UI.RadLabel()
        Me.radTxtNetAmt = New Telerik.WinControls.UI.RadTextBox()
        Me.radTxtTotalVAT_Amt = New Telerik.WinControls.UI.RadTextBox()
        Me.radTxtTotalDiscount = New Telerik.WinControls.UI.RadTextBox()
        Me.radTxtSubTotal = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel18 = New Telerik.WinControls.UI.RadLabel()
        Me.radPnlEntries = New Telerik.WinControls.UI.RadPanel()
        Me.radDrpDesc = New Telerik.WinControls.UI.RadDropDownList()
        Me.radTxtTaxable = New Telerik.WinControls.UI.RadTextBox()
        Me.radTxtTotal = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel10 = New Telerik.WinControls.UI.RadLabel()
        Me.radTxtVAT_Amount = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel6 = New Telerik.WinControls.UI.RadLabel()
        Me.radBtnAdd = New Telerik.WinControls.UI.RadButton()
        Me.radTxtVATPerc = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel15 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel7 = New Telerik.WinControls.UI.RadLabel()
        Me.radTxtRate = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel8 = New Telerik.WinControls.UI.RadLabel()
        Me.radTxtQty = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel11 = New Telerik.WinControls.UI.RadLabel()
        Me.radDrpUOM = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel12 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel13 = New Telerik.WinControls.UI.RadLabel()
        Me.radPnlTop = New Telerik.WinControls.UI.RadPanel()
        Me.RadDrpDeclaration = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadTextBox1 = New Telerik.WinControls.UI.RadTextBox()
        Me.radTxtSupInvNo = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel3 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel5 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel4 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel2 = New Telerik.WinControls.UI.RadLabel()
        Me.radTxtGeniusID = New Telerik.WinControls.UI.RadTextBox()
        Me.radDtpInvDate = New Telerik.WinControls.UI.RadDateTimePicker()
        Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel()
        Me.radPnlButtons = New Telerik.WinControls.UI.RadPanel()
        Me.RadLabel9 = New Telerik.WinControls.UI.RadLabel()
        Me.RadBtnPrint = New Telerik.WinControls.UI.RadButton()
        Me.RadBtnUndo = New Telerik.WinControls.UI.RadButton()
        Me.RadBtnSave = New Telerik.WinControls.UI.RadButton()
        Me.RadBtnDelete = New Telerik.WinControls.UI.RadButton()
        Me.RadBtnEdit = New Telerik.WinControls.UI.RadButton()
        Me.RadBtnNew = New Telerik.WinControls.UI.RadButton()
        Me.RadMultiDrpVendor = New Telerik.WinControls.UI.RadMultiColumnComboBox()
        Me.DS_VendorMaster = New GarvaVan.DS_VendorMaster()
        Me.DTTblVendorMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TA_Tbl_VendorMasterTableAdapter = New GarvaVan.DS_VendorMasterTableAdapters.TA_Tbl_VendorMasterTableAdapter()
        CType(Me.RadPnlMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPnlMain.SuspendLayout()
        CType(Me.radPnlGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.radPnlGrid.SuspendLayout()
        CType(Me.radGrdDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radGrdDetails.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radPnlSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.radPnlSummary.SuspendLayout()
        CType(Me.radTxtSelectedRow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radLblAmtInWords, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanel1.SuspendLayout()
        CType(Me.RadLabel14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radTxtNetAmt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radTxtTotalVAT_Amt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radTxtTotalDiscount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radTxtSubTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radPnlEntries, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.radPnlEntries.SuspendLayout()
        CType(Me.radDrpDesc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radTxtTaxable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radTxtTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radTxtVAT_Amount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radBtnAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radTxtVATPerc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radTxtRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radTxtQty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radDrpUOM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radPnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.radPnlTop.SuspendLayout()
        CType(Me.RadDrpDeclaration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radTxtSupInvNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radTxtGeniusID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radDtpInvDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radPnlButtons, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.radPnlButtons.SuspendLayout()
        CType(Me.RadLabel9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadBtnPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadBtnUndo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadBtnSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadBtnDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadBtnEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadBtnNew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadMultiDrpVendor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadMultiDrpVendor.EditorControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadMultiDrpVendor.EditorControl.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_VendorMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DTTblVendorMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPnlMain
        '
        Me.RadPnlMain.Controls.Add(Me.radPnlGrid)
        Me.RadPnlMain.Controls.Add(Me.radPnlSummary)
        Me.RadPnlMain.Controls.Add(Me.radPnlEntries)
        Me.RadPnlMain.Controls.Add(Me.radPnlTop)
        Me.RadPnlMain.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadPnlMain.Location = New System.Drawing.Point(5, 5)
        Me.RadPnlMain.Name = "RadPnlMain"
        Me.RadPnlMain.Padding = New System.Windows.Forms.Padding(5)
        Me.RadPnlMain.Size = New System.Drawing.Size(799, 663)
        Me.RadPnlMain.TabIndex = 0
        '
        'radPnlGrid
        '
        Me.radPnlGrid.Controls.Add(Me.radGrdDetails)
        Me.radPnlGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.radPnlGrid.Location = New System.Drawing.Point(5, 219)
        Me.radPnlGrid.Name = "radPnlGrid"
        Me.radPnlGrid.Padding = New System.Windows.Forms.Padding(10)
        Me.radPnlGrid.Size = New System.Drawing.Size(789, 297)
        Me.radPnlGrid.TabIndex = 5
        '
        'radGrdDetails
        '
        Me.radGrdDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.radGrdDetails.Location = New System.Drawing.Point(10, 10)
        '
        '
        '
        Me.radGrdDetails.MasterTemplate.AllowAddNewRow = False
        Me.radGrdDetails.MasterTemplate.AllowColumnReorder = False
        GridViewTextBoxColumn1.HeaderText = "Description"
        GridViewTextBoxColumn1.Name = "colDesc"
        GridViewTextBoxColumn2.HeaderText = "UOM"
        GridViewTextBoxColumn2.Name = "colUOM"
        GridViewTextBoxColumn2.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn3.HeaderText = "QTY"
        GridViewTextBoxColumn3.Name = "colQTY"
        GridViewTextBoxColumn3.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn4.HeaderText = "Rate"
        GridViewTextBoxColumn4.Name = "colRate"
        GridViewTextBoxColumn4.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        GridViewTextBoxColumn5.HeaderText = "Taxable Amount"
        GridViewTextBoxColumn5.Name = "colTaxable"
        GridViewTextBoxColumn5.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        GridViewTextBoxColumn6.HeaderText = "VAT %"
        GridViewTextBoxColumn6.Name = "colVATPer"
        GridViewTextBoxColumn6.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn7.HeaderText = "VAT Amount"
        GridViewTextBoxColumn7.Name = "colVAT_Amt"
        GridViewTextBoxColumn7.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        GridViewTextBoxColumn8.HeaderText = "Total Amount"
        GridViewTextBoxColumn8.Name = "colTotAmt"
        GridViewTextBoxColumn8.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        GridViewTextBoxColumn9.HeaderText = "Inv_Det_ID"
        GridViewTextBoxColumn9.Name = "colInvDetID"
        Me.radGrdDetails.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewTextBoxColumn1, GridViewTextBoxColumn2, GridViewTextBoxColumn3, GridViewTextBoxColumn4, GridViewTextBoxColumn5, GridViewTextBoxColumn6, GridViewTextBoxColumn7, GridViewTextBoxColumn8, GridViewTextBoxColumn9})
        Me.radGrdDetails.MasterTemplate.ViewDefinition = TableViewDefinition1
        Me.radGrdDetails.Name = "radGrdDetails"
        Me.radGrdDetails.ReadOnly = True
        Me.radGrdDetails.ShowGroupPanel = False
        Me.radGrdDetails.Size = New System.Drawing.Size(769, 277)
        Me.radGrdDetails.TabIndex = 0
        '
        'radPnlSummary
        '
        Me.radPnlSummary.Controls.Add(Me.radTxtSelectedRow)
        Me.radPnlSummary.Controls.Add(Me.radLblAmtInWords)
        Me.radPnlSummary.Controls.Add(Me.RadPanel1)
        Me.radPnlSummary.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.radPnlSummary.Location = New System.Drawing.Point(5, 516)
        Me.radPnlSummary.Name = "radPnlSummary"
        Me.radPnlSummary.Padding = New System.Windows.Forms.Padding(10)
        Me.radPnlSummary.Size = New System.Drawing.Size(789, 142)
        Me.radPnlSummary.TabIndex = 4
        '
        'radTxtSelectedRow
        '
        Me.radTxtSelectedRow.Location = New System.Drawing.Point(4, 7)
        Me.radTxtSelectedRow.Name = "radTxtSelectedRow"
        Me.radTxtSelectedRow.Size = New System.Drawing.Size(21, 20)
        Me.radTxtSelectedRow.TabIndex = 2
        Me.radTxtSelectedRow.Visible = False
        '
        'radLblAmtInWords
        '
        Me.radLblAmtInWords.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.radLblAmtInWords.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.radLblAmtInWords.ForeColor = System.Drawing.Color.Purple
        Me.radLblAmtInWords.Location = New System.Drawing.Point(10, 114)
        Me.radLblAmtInWords.Name = "radLblAmtInWords"
        Me.radLblAmtInWords.Size = New System.Drawing.Size(15, 18)
        Me.radLblAmtInWords.TabIndex = 1
        Me.radLblAmtInWords.Text = "..."
        '
        'RadPanel1
        '
        Me.RadPanel1.Controls.Add(Me.RadLabel14)
        Me.RadPanel1.Controls.Add(Me.RadLabel16)
        Me.RadPanel1.Controls.Add(Me.RadLabel17)
        Me.RadPanel1.Controls.Add(Me.radTxtNetAmt)
        Me.RadPanel1.Controls.Add(Me.radTxtTotalVAT_Amt)
        Me.RadPanel1.Controls.Add(Me.radTxtTotalDiscount)
        Me.RadPanel1.Controls.Add(Me.radTxtSubTotal)
        Me.RadPanel1.Controls.Add(Me.RadLabel18)
        Me.RadPanel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.RadPanel1.Location = New System.Drawing.Point(544, 10)
        Me.RadPanel1.Name = "RadPanel1"
        Me.RadPanel1.Padding = New System.Windows.Forms.Padding(10)
        Me.RadPanel1.Size = New System.Drawing.Size(235, 122)
        Me.RadPanel1.TabIndex = 0
        '
        'RadLabel14
        '
        Me.RadLabel14.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadLabel14.Location = New System.Drawing.Point(8, 90)
        Me.RadLabel14.Name = "RadLabel14"
        Me.RadLabel14.Size = New System.Drawing.Size(72, 18)
        Me.RadLabel14.TabIndex = 6
        Me.RadLabel14.Text = "Net Amount"
        '
        'RadLabel16
        '
        Me.RadLabel16.Location = New System.Drawing.Point(10, 61)
        Me.RadLabel16.Name = "RadLabel16"
        Me.RadLabel16.Size = New System.Drawing.Size(70, 18)
        Me.RadLabel16.TabIndex = 4
        Me.RadLabel16.Text = "VAT Amount"
        '
        'RadLabel17
        '
        Me.RadLabel17.Location = New System.Drawing.Point(30, 35)
        Me.RadLabel17.Name = "RadLabel17"
        Me.RadLabel17.Size = New System.Drawing.Size(50, 18)
        Me.RadLabel17.TabIndex = 2
        Me.RadLabel17.Text = "Discount"
        '
        'radTxtNetAmt
        '
        Me.radTxtNetAmt.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.radTxtNetAmt.Location = New System.Drawing.Point(86, 86)
        Me.radTxtNetAmt.Name = "radTxtNetAmt"
        Me.radTxtNetAmt.ReadOnly = True
        Me.radTxtNetAmt.Size = New System.Drawing.Size(141, 27)
        Me.radTxtNetAmt.TabIndex = 7
        '
        'radTxtTotalVAT_Amt
        '
        Me.radTxtTotalVAT_Amt.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.radTxtTotalVAT_Amt.Location = New System.Drawing.Point(86, 60)
        Me.radTxtTotalVAT_Amt.Name = "radTxtTotalVAT_Amt"
        Me.radTxtTotalVAT_Amt.Size = New System.Drawing.Size(141, 20)
        Me.radTxtTotalVAT_Amt.TabIndex = 5
        '
        'radTxtTotalDiscount
        '
        Me.radTxtTotalDiscount.Enabled = False
        Me.radTxtTotalDiscount.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.radTxtTotalDiscount.Location = New System.Drawing.Point(86, 34)
        Me.radTxtTotalDiscount.Name = "radTxtTotalDiscount"
        Me.radTxtTotalDiscount.Size = New System.Drawing.Size(141, 20)
        Me.radTxtTotalDiscount.TabIndex = 3
        '
        'radTxtSubTotal
        '
        Me.radTxtSubTotal.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.radTxtSubTotal.Location = New System.Drawing.Point(86, 8)
        Me.radTxtSubTotal.Name = "radTxtSubTotal"
        Me.radTxtSubTotal.ReadOnly = True
        Me.radTxtSubTotal.Size = New System.Drawing.Size(141, 20)
        Me.radTxtSubTotal.TabIndex = 1
        '
        'RadLabel18
        '
        Me.RadLabel18.Location = New System.Drawing.Point(27, 9)
        Me.RadLabel18.Name = "RadLabel18"
        Me.RadLabel18.Size = New System.Drawing.Size(53, 18)
        Me.RadLabel18.TabIndex = 0
        Me.RadLabel18.Text = "Sub Total"
        '
        'radPnlEntries
        '
        Me.radPnlEntries.Controls.Add(Me.radDrpDesc)
        Me.radPnlEntries.Controls.Add(Me.radTxtTaxable)
        Me.radPnlEntries.Controls.Add(Me.radTxtTotal)
        Me.radPnlEntries.Controls.Add(Me.RadLabel10)
        Me.radPnlEntries.Controls.Add(Me.radTxtVAT_Amount)
        Me.radPnlEntries.Controls.Add(Me.RadLabel6)
        Me.radPnlEntries.Controls.Add(Me.radBtnAdd)
        Me.radPnlEntries.Controls.Add(Me.radTxtVATPerc)
        Me.radPnlEntries.Controls.Add(Me.RadLabel15)
        Me.radPnlEntries.Controls.Add(Me.RadLabel7)
        Me.radPnlEntries.Controls.Add(Me.radTxtRate)
        Me.radPnlEntries.Controls.Add(Me.RadLabel8)
        Me.radPnlEntries.Controls.Add(Me.radTxtQty)
        Me.radPnlEntries.Controls.Add(Me.RadLabel11)
        Me.radPnlEntries.Controls.Add(Me.radDrpUOM)
        Me.radPnlEntries.Controls.Add(Me.RadLabel12)
        Me.radPnlEntries.Controls.Add(Me.RadLabel13)
        Me.radPnlEntries.Dock = System.Windows.Forms.DockStyle.Top
        Me.radPnlEntries.Location = New System.Drawing.Point(5, 129)
        Me.radPnlEntries.Name = "radPnlEntries"
        Me.radPnlEntries.Padding = New System.Windows.Forms.Padding(10)
        Me.radPnlEntries.Size = New System.Drawing.Size(789, 90)
        Me.radPnlEntries.TabIndex = 2
        '
        'radDrpDesc
        '
        Me.radDrpDesc.DropDownAnimationEnabled = True
        Me.radDrpDesc.Location = New System.Drawing.Point(58, 9)
        Me.radDrpDesc.Name = "radDrpDesc"
        Me.radDrpDesc.Size = New System.Drawing.Size(293, 20)
        Me.radDrpDesc.TabIndex = 17
        '
        'radTxtTaxable
        '
        Me.radTxtTaxable.Enabled = False
        Me.radTxtTaxable.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.radTxtTaxable.Location = New System.Drawing.Point(209, 60)
        Me.radTxtTaxable.Name = "radTxtTaxable"
        Me.radTxtTaxable.Size = New System.Drawing.Size(85, 20)
        Me.radTxtTaxable.TabIndex = 9
        Me.radTxtTaxable.Text = "0"
        Me.radTxtTaxable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'radTxtTotal
        '
        Me.radTxtTotal.Enabled = False
        Me.radTxtTotal.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.radTxtTotal.Location = New System.Drawing.Point(418, 59)
        Me.radTxtTotal.Name = "radTxtTotal"
        Me.radTxtTotal.Size = New System.Drawing.Size(115, 20)
        Me.radTxtTotal.TabIndex = 15
        Me.radTxtTotal.Text = "0"
        Me.radTxtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadLabel10
        '
        Me.RadLabel10.Location = New System.Drawing.Point(458, 37)
        Me.RadLabel10.Name = "RadLabel10"
        Me.RadLabel10.Size = New System.Drawing.Size(75, 18)
        Me.RadLabel10.TabIndex = 14
        Me.RadLabel10.Text = "Total Amount"
        '
        'radTxtVAT_Amount
        '
        Me.radTxtVAT_Amount.Enabled = False
        Me.radTxtVAT_Amount.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.radTxtVAT_Amount.Location = New System.Drawing.Point(341, 59)
        Me.radTxtVAT_Amount.Name = "radTxtVAT_Amount"
        Me.radTxtVAT_Amount.Size = New System.Drawing.Size(71, 20)
        Me.radTxtVAT_Amount.TabIndex = 13
        Me.radTxtVAT_Amount.Text = "0"
        Me.radTxtVAT_Amount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadLabel6
        '
        Me.RadLabel6.Location = New System.Drawing.Point(342, 37)
        Me.RadLabel6.Name = "RadLabel6"
        Me.RadLabel6.Size = New System.Drawing.Size(70, 18)
        Me.RadLabel6.TabIndex = 12
        Me.RadLabel6.Text = "VAT Amount"
        '
        'radBtnAdd
        '
        Me.radBtnAdd.Dock = System.Windows.Forms.DockStyle.Right
        Me.radBtnAdd.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.radBtnAdd.Location = New System.Drawing.Point(699, 10)
        Me.radBtnAdd.Name = "radBtnAdd"
        Me.radBtnAdd.Size = New System.Drawing.Size(80, 70)
        Me.radBtnAdd.TabIndex = 16
        Me.radBtnAdd.Text = "&Add"
        '
        'radTxtVATPerc
        '
        Me.radTxtVATPerc.Enabled = False
        Me.radTxtVATPerc.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.radTxtVATPerc.Location = New System.Drawing.Point(300, 59)
        Me.radTxtVATPerc.Name = "radTxtVATPerc"
        Me.radTxtVATPerc.Size = New System.Drawing.Size(35, 20)
        Me.radTxtVATPerc.TabIndex = 11
        Me.radTxtVATPerc.Text = "0"
        Me.radTxtVATPerc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RadLabel15
        '
        Me.RadLabel15.Location = New System.Drawing.Point(299, 37)
        Me.RadLabel15.Name = "RadLabel15"
        Me.RadLabel15.Size = New System.Drawing.Size(36, 18)
        Me.RadLabel15.TabIndex = 10
        Me.RadLabel15.Text = "VAT%"
        '
        'RadLabel7
        '
        Me.RadLabel7.Location = New System.Drawing.Point(250, 37)
        Me.RadLabel7.Name = "RadLabel7"
        Me.RadLabel7.Size = New System.Drawing.Size(44, 18)
        Me.RadLabel7.TabIndex = 8
        Me.RadLabel7.Text = "Taxable"
        '
        'radTxtRate
        '
        Me.radTxtRate.Location = New System.Drawing.Point(130, 60)
        Me.radTxtRate.Name = "radTxtRate"
        Me.radTxtRate.Size = New System.Drawing.Size(73, 20)
        Me.radTxtRate.TabIndex = 7
        Me.radTxtRate.Text = "0"
        Me.radTxtRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadLabel8
        '
        Me.RadLabel8.Location = New System.Drawing.Point(175, 37)
        Me.RadLabel8.Name = "RadLabel8"
        Me.RadLabel8.Size = New System.Drawing.Size(28, 18)
        Me.RadLabel8.TabIndex = 6
        Me.RadLabel8.Text = "Rate"
        '
        'radTxtQty
        '
        Me.radTxtQty.Location = New System.Drawing.Point(78, 60)
        Me.radTxtQty.Name = "radTxtQty"
        Me.radTxtQty.Size = New System.Drawing.Size(46, 20)
        Me.radTxtQty.TabIndex = 5
        Me.radTxtQty.Text = "0"
        Me.radTxtQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RadLabel11
        '
        Me.RadLabel11.Location = New System.Drawing.Point(89, 37)
        Me.RadLabel11.Name = "RadLabel11"
        Me.RadLabel11.Size = New System.Drawing.Size(24, 18)
        Me.RadLabel11.TabIndex = 4
        Me.RadLabel11.Text = "Qty"
        '
        'radDrpUOM
        '
        Me.radDrpUOM.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.radDrpUOM.DropDownAnimationEnabled = True
        RadListDataItem1.Text = "NOS"
        RadListDataItem2.Text = "KG"
        RadListDataItem3.Text = "CTN"
        RadListDataItem4.Text = "DOC"
        Me.radDrpUOM.Items.Add(RadListDataItem1)
        Me.radDrpUOM.Items.Add(RadListDataItem2)
        Me.radDrpUOM.Items.Add(RadListDataItem3)
        Me.radDrpUOM.Items.Add(RadListDataItem4)
        Me.radDrpUOM.Location = New System.Drawing.Point(10, 61)
        Me.radDrpUOM.Name = "radDrpUOM"
        Me.radDrpUOM.Size = New System.Drawing.Size(62, 20)
        Me.radDrpUOM.TabIndex = 3
        '
        'RadLabel12
        '
        Me.RadLabel12.Location = New System.Drawing.Point(10, 38)
        Me.RadLabel12.Name = "RadLabel12"
        Me.RadLabel12.Size = New System.Drawing.Size(33, 18)
        Me.RadLabel12.TabIndex = 2
        Me.RadLabel12.Text = "UOM"
        '
        'RadLabel13
        '
        Me.RadLabel13.Location = New System.Drawing.Point(10, 9)
        Me.RadLabel13.Name = "RadLabel13"
        Me.RadLabel13.Size = New System.Drawing.Size(42, 18)
        Me.RadLabel13.TabIndex = 0
        Me.RadLabel13.Text = "Charge"
        '
        'radPnlTop
        '
        Me.radPnlTop.Controls.Add(Me.RadMultiDrpVendor)
        Me.radPnlTop.Controls.Add(Me.RadDrpDeclaration)
        Me.radPnlTop.Controls.Add(Me.RadTextBox1)
        Me.radPnlTop.Controls.Add(Me.radTxtSupInvNo)
        Me.radPnlTop.Controls.Add(Me.RadLabel3)
        Me.radPnlTop.Controls.Add(Me.RadLabel5)
        Me.radPnlTop.Controls.Add(Me.RadLabel4)
        Me.radPnlTop.Controls.Add(Me.RadLabel2)
        Me.radPnlTop.Controls.Add(Me.radTxtGeniusID)
        Me.radPnlTop.Controls.Add(Me.radDtpInvDate)
        Me.radPnlTop.Controls.Add(Me.RadLabel1)
        Me.radPnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.radPnlTop.Location = New System.Drawing.Point(5, 5)
        Me.radPnlTop.Name = "radPnlTop"
        Me.radPnlTop.Padding = New System.Windows.Forms.Padding(10)
        Me.radPnlTop.Size = New System.Drawing.Size(789, 124)
        Me.radPnlTop.TabIndex = 1
        '
        'RadDrpDeclaration
        '
        Me.RadDrpDeclaration.DropDownAnimationEnabled = True
        Me.RadDrpDeclaration.Location = New System.Drawing.Point(360, 87)
        Me.RadDrpDeclaration.Name = "RadDrpDeclaration"
        Me.RadDrpDeclaration.Size = New System.Drawing.Size(279, 20)
        Me.RadDrpDeclaration.TabIndex = 7
        '
        'RadTextBox1
        '
        Me.RadTextBox1.Location = New System.Drawing.Point(13, 87)
        Me.RadTextBox1.Name = "RadTextBox1"
        Me.RadTextBox1.Size = New System.Drawing.Size(338, 20)
        Me.RadTextBox1.TabIndex = 5
        '
        'radTxtSupInvNo
        '
        Me.radTxtSupInvNo.Location = New System.Drawing.Point(357, 37)
        Me.radTxtSupInvNo.Name = "radTxtSupInvNo"
        Me.radTxtSupInvNo.Size = New System.Drawing.Size(115, 20)
        Me.radTxtSupInvNo.TabIndex = 5
        '
        'RadLabel3
        '
        Me.RadLabel3.Location = New System.Drawing.Point(360, 13)
        Me.RadLabel3.Name = "RadLabel3"
        Me.RadLabel3.Size = New System.Drawing.Size(100, 18)
        Me.RadLabel3.TabIndex = 4
        Me.RadLabel3.Text = "Vendor Invoice No"
        '
        'RadLabel5
        '
        Me.RadLabel5.Location = New System.Drawing.Point(360, 63)
        Me.RadLabel5.Name = "RadLabel5"
        Me.RadLabel5.Size = New System.Drawing.Size(71, 18)
        Me.RadLabel5.TabIndex = 2
        Me.RadLabel5.Text = "DEC Number"
        '
        'RadLabel4
        '
        Me.RadLabel4.Location = New System.Drawing.Point(13, 63)
        Me.RadLabel4.Name = "RadLabel4"
        Me.RadLabel4.Size = New System.Drawing.Size(67, 18)
        Me.RadLabel4.TabIndex = 2
        Me.RadLabel4.Text = "B/L Number"
        '
        'RadLabel2
        '
        Me.RadLabel2.Location = New System.Drawing.Point(119, 13)
        Me.RadLabel2.Name = "RadLabel2"
        Me.RadLabel2.Size = New System.Drawing.Size(43, 18)
        Me.RadLabel2.TabIndex = 2
        Me.RadLabel2.Text = "Vendor"
        '
        'radTxtGeniusID
        '
        Me.radTxtGeniusID.Location = New System.Drawing.Point(250, 11)
        Me.radTxtGeniusID.Name = "radTxtGeniusID"
        Me.radTxtGeniusID.Size = New System.Drawing.Size(15, 20)
        Me.radTxtGeniusID.TabIndex = 6
        Me.radTxtGeniusID.Visible = False
        '
        'radDtpInvDate
        '
        Me.radDtpInvDate.CustomFormat = "dd-MMM-yyyy"
        Me.radDtpInvDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.radDtpInvDate.Location = New System.Drawing.Point(13, 37)
        Me.radDtpInvDate.Name = "radDtpInvDate"
        Me.radDtpInvDate.Size = New System.Drawing.Size(100, 20)
        Me.radDtpInvDate.TabIndex = 1
        Me.radDtpInvDate.TabStop = False
        Me.radDtpInvDate.Text = "30-Nov-2021"
        Me.radDtpInvDate.Value = New Date(2021, 11, 30, 14, 13, 3, 999)
        '
        'RadLabel1
        '
        Me.RadLabel1.Location = New System.Drawing.Point(13, 13)
        Me.RadLabel1.Name = "RadLabel1"
        Me.RadLabel1.Size = New System.Drawing.Size(68, 18)
        Me.RadLabel1.TabIndex = 0
        Me.RadLabel1.Text = "Invoice Date"
        '
        'radPnlButtons
        '
        Me.radPnlButtons.Controls.Add(Me.RadLabel9)
        Me.radPnlButtons.Controls.Add(Me.RadBtnPrint)
        Me.radPnlButtons.Controls.Add(Me.RadBtnUndo)
        Me.radPnlButtons.Controls.Add(Me.RadBtnSave)
        Me.radPnlButtons.Controls.Add(Me.RadBtnDelete)
        Me.radPnlButtons.Controls.Add(Me.RadBtnEdit)
        Me.radPnlButtons.Controls.Add(Me.RadBtnNew)
        Me.radPnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.radPnlButtons.Location = New System.Drawing.Point(5, 668)
        Me.radPnlButtons.Name = "radPnlButtons"
        Me.radPnlButtons.Padding = New System.Windows.Forms.Padding(1)
        Me.radPnlButtons.Size = New System.Drawing.Size(1036, 45)
        Me.radPnlButtons.TabIndex = 1
        '
        'RadLabel9
        '
        Me.RadLabel9.AutoSize = False
        Me.RadLabel9.Dock = System.Windows.Forms.DockStyle.Right
        Me.RadLabel9.Font = New System.Drawing.Font("Segoe UI Light", 14.0!)
        Me.RadLabel9.Location = New System.Drawing.Point(830, 1)
        Me.RadLabel9.Name = "RadLabel9"
        Me.RadLabel9.Size = New System.Drawing.Size(205, 43)
        Me.RadLabel9.TabIndex = 6
        Me.RadLabel9.Text = "VENDOR INVOICES"
        Me.RadLabel9.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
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
        'RadMultiDrpVendor
        '
        Me.RadMultiDrpVendor.DataSource = Me.DTTblVendorMasterBindingSource
        '
        '
        '
        Me.RadMultiDrpVendor.EditorControl.BackColor = System.Drawing.SystemColors.Window
        Me.RadMultiDrpVendor.EditorControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadMultiDrpVendor.EditorControl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadMultiDrpVendor.EditorControl.Location = New System.Drawing.Point(0, 0)
        '
        '
        '
        Me.RadMultiDrpVendor.EditorControl.MasterTemplate.AllowAddNewRow = False
        Me.RadMultiDrpVendor.EditorControl.MasterTemplate.AllowCellContextMenu = False
        Me.RadMultiDrpVendor.EditorControl.MasterTemplate.AllowColumnChooser = False
        GridViewTextBoxColumn10.FieldName = "Code"
        GridViewTextBoxColumn10.HeaderText = "Code"
        GridViewTextBoxColumn10.IsAutoGenerated = True
        GridViewTextBoxColumn10.Name = "Code"
        GridViewTextBoxColumn11.FieldName = "Vendor Name"
        GridViewTextBoxColumn11.HeaderText = "Vendor Name"
        GridViewTextBoxColumn11.IsAutoGenerated = True
        GridViewTextBoxColumn11.Name = "Vendor Name"
        GridViewTextBoxColumn12.FieldName = "Vendor Type"
        GridViewTextBoxColumn12.HeaderText = "Vendor Type"
        GridViewTextBoxColumn12.IsAutoGenerated = True
        GridViewTextBoxColumn12.Name = "Vendor Type"
        Me.RadMultiDrpVendor.EditorControl.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewTextBoxColumn10, GridViewTextBoxColumn11, GridViewTextBoxColumn12})
        Me.RadMultiDrpVendor.EditorControl.MasterTemplate.DataSource = Me.DTTblVendorMasterBindingSource
        Me.RadMultiDrpVendor.EditorControl.MasterTemplate.EnableGrouping = False
        Me.RadMultiDrpVendor.EditorControl.MasterTemplate.ShowFilteringRow = False
        Me.RadMultiDrpVendor.EditorControl.MasterTemplate.ViewDefinition = TableViewDefinition2
        Me.RadMultiDrpVendor.EditorControl.Name = "NestedRadGridView"
        Me.RadMultiDrpVendor.EditorControl.ReadOnly = True
        Me.RadMultiDrpVendor.EditorControl.ShowGroupPanel = False
        Me.RadMultiDrpVendor.EditorControl.Size = New System.Drawing.Size(240, 150)
        Me.RadMultiDrpVendor.EditorControl.TabIndex = 0
        Me.RadMultiDrpVendor.Location = New System.Drawing.Point(119, 37)
        Me.RadMultiDrpVendor.Name = "RadMultiDrpVendor"
        Me.RadMultiDrpVendor.Size = New System.Drawing.Size(232, 22)
        Me.RadMultiDrpVendor.TabIndex = 8
        Me.RadMultiDrpVendor.TabStop = False
        '
        'DS_VendorMaster
        '
        Me.DS_VendorMaster.DataSetName = "DS_VendorMaster"
        Me.DS_VendorMaster.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DTTblVendorMasterBindingSource
        '
        Me.DTTblVendorMasterBindingSource.DataMember = "DT_Tbl_VendorMaster"
        Me.DTTblVendorMasterBindingSource.DataSource = Me.DS_VendorMaster
        '
        'TA_Tbl_VendorMasterTableAdapter
        '
        Me.TA_Tbl_VendorMasterTableAdapter.ClearBeforeFill = True
        '
        'RadFrmVendorInvoices_vb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1046, 718)
        Me.Controls.Add(Me.RadPnlMain)
        Me.Controls.Add(Me.radPnlButtons)
        Me.Name = "RadFrmVendorInvoices_vb"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.Text = "RadFrmVendorInvoices_vb"
        CType(Me.RadPnlMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPnlMain.ResumeLayout(False)
        CType(Me.radPnlGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.radPnlGrid.ResumeLayout(False)
        CType(Me.radGrdDetails.MasterTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radGrdDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radPnlSummary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.radPnlSummary.ResumeLayout(False)
        Me.radPnlSummary.PerformLayout()
        CType(Me.radTxtSelectedRow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radLblAmtInWords, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanel1.ResumeLayout(False)
        Me.RadPanel1.PerformLayout()
        CType(Me.RadLabel14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radTxtNetAmt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radTxtTotalVAT_Amt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radTxtTotalDiscount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radTxtSubTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radPnlEntries, System.ComponentModel.ISupportInitialize).EndInit()
        Me.radPnlEntries.ResumeLayout(False)
        Me.radPnlEntries.PerformLayout()
        CType(Me.radDrpDesc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radTxtTaxable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radTxtTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radTxtVAT_Amount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radBtnAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radTxtVATPerc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radTxtRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radTxtQty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radDrpUOM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radPnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.radPnlTop.ResumeLayout(False)
        Me.radPnlTop.PerformLayout()
        CType(Me.RadDrpDeclaration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radTxtSupInvNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radTxtGeniusID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radDtpInvDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radPnlButtons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.radPnlButtons.ResumeLayout(False)
        CType(Me.RadLabel9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadBtnPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadBtnUndo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadBtnSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadBtnDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadBtnEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadBtnNew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadMultiDrpVendor.EditorControl.MasterTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadMultiDrpVendor.EditorControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadMultiDrpVendor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_VendorMaster, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DTTblVendorMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents RadPnlMain As Telerik.WinControls.UI.RadPanel
    Friend WithEvents radPnlButtons As Telerik.WinControls.UI.RadPanel
    Friend WithEvents RadLabel9 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadBtnPrint As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadBtnUndo As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadBtnSave As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadBtnDelete As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadBtnEdit As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadBtnNew As Telerik.WinControls.UI.RadButton
    Friend WithEvents radPnlTop As Telerik.WinControls.UI.RadPanel
    Friend WithEvents radTxtSupInvNo As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel3 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel2 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents radTxtGeniusID As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents radDtpInvDate As Telerik.WinControls.UI.RadDateTimePicker
    Friend WithEvents RadLabel1 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadTextBox1 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel4 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel5 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadDrpDeclaration As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents radPnlEntries As Telerik.WinControls.UI.RadPanel
    Friend WithEvents radDrpDesc As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents radTxtTaxable As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents radTxtTotal As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel10 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents radTxtVAT_Amount As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel6 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents radBtnAdd As Telerik.WinControls.UI.RadButton
    Friend WithEvents radTxtVATPerc As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel15 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel7 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents radTxtRate As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel8 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents radTxtQty As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel11 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents radDrpUOM As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel12 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel13 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents radPnlSummary As Telerik.WinControls.UI.RadPanel
    Friend WithEvents radTxtSelectedRow As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents radLblAmtInWords As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadPanel1 As Telerik.WinControls.UI.RadPanel
    Friend WithEvents RadLabel14 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel16 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel17 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents radTxtNetAmt As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents radTxtTotalVAT_Amt As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents radTxtTotalDiscount As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents radTxtSubTotal As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel18 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents radPnlGrid As Telerik.WinControls.UI.RadPanel
    Friend WithEvents radGrdDetails As Telerik.WinControls.UI.RadGridView
    Friend WithEvents RadMultiDrpVendor As Telerik.WinControls.UI.RadMultiColumnComboBox
    Friend WithEvents DS_VendorMaster As DS_VendorMaster
    Friend WithEvents DTTblVendorMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TA_Tbl_VendorMasterTableAdapter As DS_VendorMasterTableAdapters.TA_Tbl_VendorMasterTableAdapter
End Class
