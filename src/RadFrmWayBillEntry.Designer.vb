<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class RadFrmWayBillEntry
    Inherits Telerik.WinControls.UI.RadForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RadFrmWayBillEntry))
        Dim GridViewTextBoxColumn1 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn2 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn3 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn4 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn5 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn6 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn7 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn8 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim TableViewDefinition1 As Telerik.WinControls.UI.TableViewDefinition = New Telerik.WinControls.UI.TableViewDefinition()
        Dim GridViewTextBoxColumn9 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn10 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn11 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn12 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn13 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn14 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn15 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn16 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn17 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim TableViewDefinition2 As Telerik.WinControls.UI.TableViewDefinition = New Telerik.WinControls.UI.TableViewDefinition()
        Me.radPnlButtons = New Telerik.WinControls.UI.RadPanel()
        Me.RadLabel9 = New Telerik.WinControls.UI.RadLabel()
        Me.RadBtnPrint = New Telerik.WinControls.UI.RadButton()
        Me.RadBtnUndo = New Telerik.WinControls.UI.RadButton()
        Me.RadBtnSave = New Telerik.WinControls.UI.RadButton()
        Me.RadBtnDelete = New Telerik.WinControls.UI.RadButton()
        Me.RadBtnEdit = New Telerik.WinControls.UI.RadButton()
        Me.RadBtnNew = New Telerik.WinControls.UI.RadButton()
        Me.RadPnlTop = New Telerik.WinControls.UI.RadPanel()
        Me.RadDrpSupInvNumber = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel21 = New Telerik.WinControls.UI.RadLabel()
        Me.RadDrpSupplier = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel2 = New Telerik.WinControls.UI.RadLabel()
        Me.RadDtpWayBillDt = New Telerik.WinControls.UI.RadDateTimePicker()
        Me.RadLabel4 = New Telerik.WinControls.UI.RadLabel()
        Me.RadDtpShippedDt = New Telerik.WinControls.UI.RadDateTimePicker()
        Me.RadLabel3 = New Telerik.WinControls.UI.RadLabel()
        Me.RadTxtBLNumber = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel()
        Me.RadPnlTop1 = New Telerik.WinControls.UI.RadPanel()
        Me.RadBtnAddItem = New Telerik.WinControls.UI.RadButton()
        Me.RadTxtMeasurement = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel11 = New Telerik.WinControls.UI.RadLabel()
        Me.RadTxtContainerNo = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel10 = New Telerik.WinControls.UI.RadLabel()
        Me.RadTxtTotWeight = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel8 = New Telerik.WinControls.UI.RadLabel()
        Me.RadTxtQtyProduct = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel6 = New Telerik.WinControls.UI.RadLabel()
        Me.RadDrpUOMProduct = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel7 = New Telerik.WinControls.UI.RadLabel()
        Me.RadDrpProduct = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel5 = New Telerik.WinControls.UI.RadLabel()
        Me.RadGrdDetails = New Telerik.WinControls.UI.RadGridView()
        Me.RadPnlSummary = New Telerik.WinControls.UI.RadPanel()
        Me.RadPanel1 = New Telerik.WinControls.UI.RadPanel()
        Me.RadTxtID = New Telerik.WinControls.UI.RadTextBox()
        Me.RadTxtTotalAmount_Summary = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel22 = New Telerik.WinControls.UI.RadLabel()
        Me.RadPnlSummaryInside = New Telerik.WinControls.UI.RadPanel()
        Me.RadLabel14 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel13 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel12 = New Telerik.WinControls.UI.RadLabel()
        Me.RadTxtTotalCBM_Summary = New Telerik.WinControls.UI.RadTextBox()
        Me.RadTxtTotalWeight_Summary = New Telerik.WinControls.UI.RadTextBox()
        Me.RadTxtTotalQty_Summary = New Telerik.WinControls.UI.RadTextBox()
        Me.RadGrpItems = New Telerik.WinControls.UI.RadGroupBox()
        Me.RadGrpInvoice = New Telerik.WinControls.UI.RadGroupBox()
        Me.RadGrdInvoice = New Telerik.WinControls.UI.RadGridView()
        Me.RadPnlInvoiceEntry = New Telerik.WinControls.UI.RadPanel()
        Me.RadBtnAddInvoice = New Telerik.WinControls.UI.RadButton()
        Me.RadTxtAmount = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel19 = New Telerik.WinControls.UI.RadLabel()
        Me.RadTxtQtyInv = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel20 = New Telerik.WinControls.UI.RadLabel()
        Me.RadDrpCurrency = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel18 = New Telerik.WinControls.UI.RadLabel()
        Me.RadDrpUOMInvoice = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel17 = New Telerik.WinControls.UI.RadLabel()
        Me.RadTxtRate = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel16 = New Telerik.WinControls.UI.RadLabel()
        Me.RadDrpCharges = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel15 = New Telerik.WinControls.UI.RadLabel()
        Me.RadPnlMain = New Telerik.WinControls.UI.RadPanel()
        Me.RadChkWayBillPaid = New Telerik.WinControls.UI.RadCheckBox()
        CType(Me.radPnlButtons, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.radPnlButtons.SuspendLayout()
        CType(Me.RadLabel9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadBtnPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadBtnUndo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadBtnSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadBtnDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadBtnEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadBtnNew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPnlTop.SuspendLayout()
        CType(Me.RadDrpSupInvNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadDrpSupplier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadDtpWayBillDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadDtpShippedDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTxtBLNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPnlTop1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPnlTop1.SuspendLayout()
        CType(Me.RadBtnAddItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTxtMeasurement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTxtContainerNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTxtTotWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTxtQtyProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadDrpUOMProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadDrpProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGrdDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGrdDetails.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPnlSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPnlSummary.SuspendLayout()
        CType(Me.RadPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanel1.SuspendLayout()
        CType(Me.RadTxtID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTxtTotalAmount_Summary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPnlSummaryInside, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPnlSummaryInside.SuspendLayout()
        CType(Me.RadLabel14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTxtTotalCBM_Summary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTxtTotalWeight_Summary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTxtTotalQty_Summary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGrpItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGrpItems.SuspendLayout()
        CType(Me.RadGrpInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGrpInvoice.SuspendLayout()
        CType(Me.RadGrdInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGrdInvoice.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPnlInvoiceEntry, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPnlInvoiceEntry.SuspendLayout()
        CType(Me.RadBtnAddInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTxtAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTxtQtyInv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadDrpCurrency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadDrpUOMInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTxtRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadDrpCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPnlMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPnlMain.SuspendLayout()
        CType(Me.RadChkWayBillPaid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.radPnlButtons.Location = New System.Drawing.Point(0, 737)
        Me.radPnlButtons.Name = "radPnlButtons"
        Me.radPnlButtons.Padding = New System.Windows.Forms.Padding(1)
        Me.radPnlButtons.Size = New System.Drawing.Size(1069, 45)
        Me.radPnlButtons.TabIndex = 0
        '
        'RadLabel9
        '
        Me.RadLabel9.AutoSize = False
        Me.RadLabel9.Dock = System.Windows.Forms.DockStyle.Right
        Me.RadLabel9.Font = New System.Drawing.Font("Segoe UI Light", 14.0!)
        Me.RadLabel9.Location = New System.Drawing.Point(863, 1)
        Me.RadLabel9.Name = "RadLabel9"
        Me.RadLabel9.Size = New System.Drawing.Size(205, 43)
        Me.RadLabel9.TabIndex = 6
        Me.RadLabel9.Text = "WAY BILL ENTRY"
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
        'RadPnlTop
        '
        Me.RadPnlTop.Controls.Add(Me.RadDrpSupInvNumber)
        Me.RadPnlTop.Controls.Add(Me.RadLabel21)
        Me.RadPnlTop.Controls.Add(Me.RadDrpSupplier)
        Me.RadPnlTop.Controls.Add(Me.RadLabel2)
        Me.RadPnlTop.Controls.Add(Me.RadDtpWayBillDt)
        Me.RadPnlTop.Controls.Add(Me.RadLabel4)
        Me.RadPnlTop.Controls.Add(Me.RadDtpShippedDt)
        Me.RadPnlTop.Controls.Add(Me.RadLabel3)
        Me.RadPnlTop.Controls.Add(Me.RadTxtBLNumber)
        Me.RadPnlTop.Controls.Add(Me.RadLabel1)
        Me.RadPnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.RadPnlTop.Location = New System.Drawing.Point(10, 5)
        Me.RadPnlTop.Name = "RadPnlTop"
        Me.RadPnlTop.Padding = New System.Windows.Forms.Padding(10)
        Me.RadPnlTop.Size = New System.Drawing.Size(1049, 40)
        Me.RadPnlTop.TabIndex = 1
        '
        'RadDrpSupInvNumber
        '
        Me.RadDrpSupInvNumber.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.RadDrpSupInvNumber.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadDrpSupInvNumber.DropDownAnimationEnabled = True
        Me.RadDrpSupInvNumber.Location = New System.Drawing.Point(845, 10)
        Me.RadDrpSupInvNumber.Name = "RadDrpSupInvNumber"
        Me.RadDrpSupInvNumber.Size = New System.Drawing.Size(194, 20)
        Me.RadDrpSupInvNumber.TabIndex = 9
        '
        'RadLabel21
        '
        Me.RadLabel21.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadLabel21.Location = New System.Drawing.Point(783, 10)
        Me.RadLabel21.Name = "RadLabel21"
        Me.RadLabel21.Size = New System.Drawing.Size(62, 20)
        Me.RadLabel21.TabIndex = 8
        Me.RadLabel21.Text = "Invoice No."
        '
        'RadDrpSupplier
        '
        Me.RadDrpSupplier.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.RadDrpSupplier.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadDrpSupplier.DropDownAnimationEnabled = True
        Me.RadDrpSupplier.Location = New System.Drawing.Point(621, 10)
        Me.RadDrpSupplier.Name = "RadDrpSupplier"
        Me.RadDrpSupplier.Size = New System.Drawing.Size(162, 20)
        Me.RadDrpSupplier.TabIndex = 7
        '
        'RadLabel2
        '
        Me.RadLabel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadLabel2.Location = New System.Drawing.Point(574, 10)
        Me.RadLabel2.Name = "RadLabel2"
        Me.RadLabel2.Size = New System.Drawing.Size(47, 20)
        Me.RadLabel2.TabIndex = 6
        Me.RadLabel2.Text = "Supplier"
        '
        'RadDtpWayBillDt
        '
        Me.RadDtpWayBillDt.CustomFormat = "dd-MMM-yyyy"
        Me.RadDtpWayBillDt.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadDtpWayBillDt.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.RadDtpWayBillDt.Location = New System.Drawing.Point(456, 10)
        Me.RadDtpWayBillDt.Name = "RadDtpWayBillDt"
        Me.RadDtpWayBillDt.Size = New System.Drawing.Size(118, 20)
        Me.RadDtpWayBillDt.TabIndex = 5
        Me.RadDtpWayBillDt.TabStop = False
        Me.RadDtpWayBillDt.Text = "07-Jan-2025"
        Me.RadDtpWayBillDt.Value = New Date(2025, 1, 7, 14, 52, 50, 424)
        '
        'RadLabel4
        '
        Me.RadLabel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadLabel4.Location = New System.Drawing.Point(384, 10)
        Me.RadLabel4.Name = "RadLabel4"
        Me.RadLabel4.Size = New System.Drawing.Size(72, 20)
        Me.RadLabel4.TabIndex = 4
        Me.RadLabel4.Text = "Way Bill Date"
        '
        'RadDtpShippedDt
        '
        Me.RadDtpShippedDt.CustomFormat = "dd-MMM-yyyy"
        Me.RadDtpShippedDt.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadDtpShippedDt.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.RadDtpShippedDt.Location = New System.Drawing.Point(266, 10)
        Me.RadDtpShippedDt.Name = "RadDtpShippedDt"
        Me.RadDtpShippedDt.Size = New System.Drawing.Size(118, 20)
        Me.RadDtpShippedDt.TabIndex = 3
        Me.RadDtpShippedDt.TabStop = False
        Me.RadDtpShippedDt.Text = "07-Jan-2025"
        Me.RadDtpShippedDt.Value = New Date(2025, 1, 7, 14, 52, 50, 424)
        '
        'RadLabel3
        '
        Me.RadLabel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadLabel3.Location = New System.Drawing.Point(211, 10)
        Me.RadLabel3.Name = "RadLabel3"
        Me.RadLabel3.Size = New System.Drawing.Size(55, 20)
        Me.RadLabel3.TabIndex = 2
        Me.RadLabel3.Text = "Ship Date"
        '
        'RadTxtBLNumber
        '
        Me.RadTxtBLNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.RadTxtBLNumber.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadTxtBLNumber.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadTxtBLNumber.Location = New System.Drawing.Point(38, 10)
        Me.RadTxtBLNumber.Name = "RadTxtBLNumber"
        Me.RadTxtBLNumber.Size = New System.Drawing.Size(173, 20)
        Me.RadTxtBLNumber.TabIndex = 1
        '
        'RadLabel1
        '
        Me.RadLabel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadLabel1.Location = New System.Drawing.Point(10, 10)
        Me.RadLabel1.Name = "RadLabel1"
        Me.RadLabel1.Size = New System.Drawing.Size(28, 20)
        Me.RadLabel1.TabIndex = 0
        Me.RadLabel1.Text = "BL #"
        '
        'RadPnlTop1
        '
        Me.RadPnlTop1.Controls.Add(Me.RadBtnAddItem)
        Me.RadPnlTop1.Controls.Add(Me.RadTxtMeasurement)
        Me.RadPnlTop1.Controls.Add(Me.RadLabel11)
        Me.RadPnlTop1.Controls.Add(Me.RadTxtContainerNo)
        Me.RadPnlTop1.Controls.Add(Me.RadLabel10)
        Me.RadPnlTop1.Controls.Add(Me.RadTxtTotWeight)
        Me.RadPnlTop1.Controls.Add(Me.RadLabel8)
        Me.RadPnlTop1.Controls.Add(Me.RadTxtQtyProduct)
        Me.RadPnlTop1.Controls.Add(Me.RadLabel6)
        Me.RadPnlTop1.Controls.Add(Me.RadDrpUOMProduct)
        Me.RadPnlTop1.Controls.Add(Me.RadLabel7)
        Me.RadPnlTop1.Controls.Add(Me.RadDrpProduct)
        Me.RadPnlTop1.Controls.Add(Me.RadLabel5)
        Me.RadPnlTop1.Dock = System.Windows.Forms.DockStyle.Top
        Me.RadPnlTop1.Location = New System.Drawing.Point(10, 45)
        Me.RadPnlTop1.Name = "RadPnlTop1"
        Me.RadPnlTop1.Padding = New System.Windows.Forms.Padding(10)
        Me.RadPnlTop1.Size = New System.Drawing.Size(1049, 47)
        Me.RadPnlTop1.TabIndex = 2
        '
        'RadBtnAddItem
        '
        Me.RadBtnAddItem.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadBtnAddItem.Location = New System.Drawing.Point(962, 10)
        Me.RadBtnAddItem.Name = "RadBtnAddItem"
        Me.RadBtnAddItem.Size = New System.Drawing.Size(77, 27)
        Me.RadBtnAddItem.TabIndex = 12
        Me.RadBtnAddItem.Text = "Add"
        '
        'RadTxtMeasurement
        '
        Me.RadTxtMeasurement.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.RadTxtMeasurement.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadTxtMeasurement.Location = New System.Drawing.Point(909, 10)
        Me.RadTxtMeasurement.Name = "RadTxtMeasurement"
        Me.RadTxtMeasurement.Size = New System.Drawing.Size(53, 27)
        Me.RadTxtMeasurement.TabIndex = 11
        '
        'RadLabel11
        '
        Me.RadLabel11.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadLabel11.Location = New System.Drawing.Point(800, 10)
        Me.RadLabel11.Name = "RadLabel11"
        Me.RadLabel11.Size = New System.Drawing.Size(109, 27)
        Me.RadLabel11.TabIndex = 10
        Me.RadLabel11.Text = "Measurement (CBM)"
        '
        'RadTxtContainerNo
        '
        Me.RadTxtContainerNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.RadTxtContainerNo.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadTxtContainerNo.Location = New System.Drawing.Point(670, 10)
        Me.RadTxtContainerNo.Name = "RadTxtContainerNo"
        Me.RadTxtContainerNo.Size = New System.Drawing.Size(130, 27)
        Me.RadTxtContainerNo.TabIndex = 9
        '
        'RadLabel10
        '
        Me.RadLabel10.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadLabel10.Location = New System.Drawing.Point(608, 10)
        Me.RadLabel10.Name = "RadLabel10"
        Me.RadLabel10.Size = New System.Drawing.Size(62, 27)
        Me.RadLabel10.TabIndex = 8
        Me.RadLabel10.Text = "Container#"
        '
        'RadTxtTotWeight
        '
        Me.RadTxtTotWeight.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.RadTxtTotWeight.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadTxtTotWeight.Location = New System.Drawing.Point(524, 10)
        Me.RadTxtTotWeight.Name = "RadTxtTotWeight"
        Me.RadTxtTotWeight.Size = New System.Drawing.Size(84, 27)
        Me.RadTxtTotWeight.TabIndex = 7
        '
        'RadLabel8
        '
        Me.RadLabel8.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadLabel8.Location = New System.Drawing.Point(429, 10)
        Me.RadLabel8.Name = "RadLabel8"
        Me.RadLabel8.Size = New System.Drawing.Size(95, 27)
        Me.RadLabel8.TabIndex = 6
        Me.RadLabel8.Text = "Total Weight (KG)"
        '
        'RadTxtQtyProduct
        '
        Me.RadTxtQtyProduct.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.RadTxtQtyProduct.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadTxtQtyProduct.Location = New System.Drawing.Point(365, 10)
        Me.RadTxtQtyProduct.Name = "RadTxtQtyProduct"
        Me.RadTxtQtyProduct.Size = New System.Drawing.Size(64, 27)
        Me.RadTxtQtyProduct.TabIndex = 5
        '
        'RadLabel6
        '
        Me.RadLabel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadLabel6.Location = New System.Drawing.Point(341, 10)
        Me.RadLabel6.Name = "RadLabel6"
        Me.RadLabel6.Size = New System.Drawing.Size(24, 27)
        Me.RadLabel6.TabIndex = 4
        Me.RadLabel6.Text = "Qty"
        '
        'RadDrpUOMProduct
        '
        Me.RadDrpUOMProduct.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.RadDrpUOMProduct.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadDrpUOMProduct.DropDownAnimationEnabled = True
        Me.RadDrpUOMProduct.Location = New System.Drawing.Point(222, 10)
        Me.RadDrpUOMProduct.Name = "RadDrpUOMProduct"
        Me.RadDrpUOMProduct.Size = New System.Drawing.Size(119, 27)
        Me.RadDrpUOMProduct.TabIndex = 3
        '
        'RadLabel7
        '
        Me.RadLabel7.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadLabel7.Location = New System.Drawing.Point(189, 10)
        Me.RadLabel7.Name = "RadLabel7"
        Me.RadLabel7.Size = New System.Drawing.Size(33, 27)
        Me.RadLabel7.TabIndex = 2
        Me.RadLabel7.Text = "UOM"
        '
        'RadDrpProduct
        '
        Me.RadDrpProduct.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.RadDrpProduct.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadDrpProduct.DropDownAnimationEnabled = True
        Me.RadDrpProduct.Location = New System.Drawing.Point(55, 10)
        Me.RadDrpProduct.Name = "RadDrpProduct"
        Me.RadDrpProduct.ReadOnly = True
        Me.RadDrpProduct.Size = New System.Drawing.Size(134, 27)
        Me.RadDrpProduct.TabIndex = 1
        '
        'RadLabel5
        '
        Me.RadLabel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadLabel5.Location = New System.Drawing.Point(10, 10)
        Me.RadLabel5.Name = "RadLabel5"
        Me.RadLabel5.Size = New System.Drawing.Size(45, 27)
        Me.RadLabel5.TabIndex = 0
        Me.RadLabel5.Text = "Product"
        '
        'RadGrdDetails
        '
        Me.RadGrdDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadGrdDetails.Location = New System.Drawing.Point(0, 25)
        '
        '
        '
        Me.RadGrdDetails.MasterTemplate.AllowAddNewRow = False
        Me.RadGrdDetails.MasterTemplate.AllowColumnReorder = False
        GridViewTextBoxColumn1.HeaderText = "ItemID"
        GridViewTextBoxColumn1.IsVisible = False
        GridViewTextBoxColumn1.Name = "colItemID"
        GridViewTextBoxColumn2.HeaderText = "Item Name"
        GridViewTextBoxColumn2.Name = "colItemName"
        GridViewTextBoxColumn3.HeaderText = "UOMID"
        GridViewTextBoxColumn3.IsVisible = False
        GridViewTextBoxColumn3.Name = "colUOMID"
        GridViewTextBoxColumn4.HeaderText = "UOM"
        GridViewTextBoxColumn4.Name = "colUOM"
        GridViewTextBoxColumn5.HeaderText = "Qty"
        GridViewTextBoxColumn5.Name = "colQty"
        GridViewTextBoxColumn6.HeaderText = "Total Weight"
        GridViewTextBoxColumn6.Name = "colTotWeight"
        GridViewTextBoxColumn7.HeaderText = "Container Number"
        GridViewTextBoxColumn7.Name = "colContNumber"
        GridViewTextBoxColumn8.HeaderText = "Measurement (CBM)"
        GridViewTextBoxColumn8.Name = "colMeasurement"
        Me.RadGrdDetails.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewTextBoxColumn1, GridViewTextBoxColumn2, GridViewTextBoxColumn3, GridViewTextBoxColumn4, GridViewTextBoxColumn5, GridViewTextBoxColumn6, GridViewTextBoxColumn7, GridViewTextBoxColumn8})
        Me.RadGrdDetails.MasterTemplate.ViewDefinition = TableViewDefinition1
        Me.RadGrdDetails.Name = "RadGrdDetails"
        Me.RadGrdDetails.ShowGroupPanel = False
        Me.RadGrdDetails.Size = New System.Drawing.Size(1049, 197)
        Me.RadGrdDetails.TabIndex = 0
        '
        'RadPnlSummary
        '
        Me.RadPnlSummary.Controls.Add(Me.RadPanel1)
        Me.RadPnlSummary.Controls.Add(Me.RadPnlSummaryInside)
        Me.RadPnlSummary.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPnlSummary.Location = New System.Drawing.Point(10, 622)
        Me.RadPnlSummary.Name = "RadPnlSummary"
        Me.RadPnlSummary.Size = New System.Drawing.Size(1049, 105)
        Me.RadPnlSummary.TabIndex = 6
        '
        'RadPanel1
        '
        Me.RadPanel1.Controls.Add(Me.RadTxtID)
        Me.RadPanel1.Controls.Add(Me.RadTxtTotalAmount_Summary)
        Me.RadPanel1.Controls.Add(Me.RadLabel22)
        Me.RadPanel1.Controls.Add(Me.RadChkWayBillPaid)
        Me.RadPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadPanel1.Location = New System.Drawing.Point(0, 0)
        Me.RadPanel1.Name = "RadPanel1"
        Me.RadPanel1.Padding = New System.Windows.Forms.Padding(20)
        Me.RadPanel1.Size = New System.Drawing.Size(644, 105)
        Me.RadPanel1.TabIndex = 0
        '
        'RadTxtID
        '
        Me.RadTxtID.Location = New System.Drawing.Point(524, 62)
        Me.RadTxtID.Name = "RadTxtID"
        Me.RadTxtID.NullText = "TransID"
        Me.RadTxtID.Size = New System.Drawing.Size(100, 20)
        Me.RadTxtID.TabIndex = 2
        Me.RadTxtID.Visible = False
        '
        'RadTxtTotalAmount_Summary
        '
        Me.RadTxtTotalAmount_Summary.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadTxtTotalAmount_Summary.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadTxtTotalAmount_Summary.Location = New System.Drawing.Point(258, 20)
        Me.RadTxtTotalAmount_Summary.Name = "RadTxtTotalAmount_Summary"
        Me.RadTxtTotalAmount_Summary.ReadOnly = True
        Me.RadTxtTotalAmount_Summary.Size = New System.Drawing.Size(366, 20)
        Me.RadTxtTotalAmount_Summary.TabIndex = 1
        '
        'RadLabel22
        '
        Me.RadLabel22.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadLabel22.Location = New System.Drawing.Point(160, 20)
        Me.RadLabel22.Name = "RadLabel22"
        Me.RadLabel22.Size = New System.Drawing.Size(98, 18)
        Me.RadLabel22.TabIndex = 0
        Me.RadLabel22.Text = "Total Amount Due"
        '
        'RadPnlSummaryInside
        '
        Me.RadPnlSummaryInside.Controls.Add(Me.RadLabel14)
        Me.RadPnlSummaryInside.Controls.Add(Me.RadLabel13)
        Me.RadPnlSummaryInside.Controls.Add(Me.RadLabel12)
        Me.RadPnlSummaryInside.Controls.Add(Me.RadTxtTotalCBM_Summary)
        Me.RadPnlSummaryInside.Controls.Add(Me.RadTxtTotalWeight_Summary)
        Me.RadPnlSummaryInside.Controls.Add(Me.RadTxtTotalQty_Summary)
        Me.RadPnlSummaryInside.Dock = System.Windows.Forms.DockStyle.Right
        Me.RadPnlSummaryInside.Location = New System.Drawing.Point(644, 0)
        Me.RadPnlSummaryInside.Name = "RadPnlSummaryInside"
        Me.RadPnlSummaryInside.Padding = New System.Windows.Forms.Padding(10)
        Me.RadPnlSummaryInside.Size = New System.Drawing.Size(405, 105)
        Me.RadPnlSummaryInside.TabIndex = 1
        '
        'RadLabel14
        '
        Me.RadLabel14.Location = New System.Drawing.Point(59, 66)
        Me.RadLabel14.Name = "RadLabel14"
        Me.RadLabel14.Size = New System.Drawing.Size(137, 18)
        Me.RadLabel14.TabIndex = 4
        Me.RadLabel14.Text = "Total Measurement (CBM)"
        '
        'RadLabel13
        '
        Me.RadLabel13.Location = New System.Drawing.Point(108, 40)
        Me.RadLabel13.Name = "RadLabel13"
        Me.RadLabel13.Size = New System.Drawing.Size(88, 18)
        Me.RadLabel13.TabIndex = 2
        Me.RadLabel13.Text = "Total Weight KG"
        '
        'RadLabel12
        '
        Me.RadLabel12.Location = New System.Drawing.Point(144, 14)
        Me.RadLabel12.Name = "RadLabel12"
        Me.RadLabel12.Size = New System.Drawing.Size(52, 18)
        Me.RadLabel12.TabIndex = 0
        Me.RadLabel12.Text = "Total Qty"
        '
        'RadTxtTotalCBM_Summary
        '
        Me.RadTxtTotalCBM_Summary.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadTxtTotalCBM_Summary.Location = New System.Drawing.Point(202, 65)
        Me.RadTxtTotalCBM_Summary.Name = "RadTxtTotalCBM_Summary"
        Me.RadTxtTotalCBM_Summary.ReadOnly = True
        Me.RadTxtTotalCBM_Summary.Size = New System.Drawing.Size(190, 20)
        Me.RadTxtTotalCBM_Summary.TabIndex = 5
        '
        'RadTxtTotalWeight_Summary
        '
        Me.RadTxtTotalWeight_Summary.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadTxtTotalWeight_Summary.Location = New System.Drawing.Point(202, 39)
        Me.RadTxtTotalWeight_Summary.Name = "RadTxtTotalWeight_Summary"
        Me.RadTxtTotalWeight_Summary.ReadOnly = True
        Me.RadTxtTotalWeight_Summary.Size = New System.Drawing.Size(190, 20)
        Me.RadTxtTotalWeight_Summary.TabIndex = 3
        '
        'RadTxtTotalQty_Summary
        '
        Me.RadTxtTotalQty_Summary.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadTxtTotalQty_Summary.Location = New System.Drawing.Point(202, 13)
        Me.RadTxtTotalQty_Summary.Name = "RadTxtTotalQty_Summary"
        Me.RadTxtTotalQty_Summary.ReadOnly = True
        Me.RadTxtTotalQty_Summary.Size = New System.Drawing.Size(190, 20)
        Me.RadTxtTotalQty_Summary.TabIndex = 1
        '
        'RadGrpItems
        '
        Me.RadGrpItems.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.RadGrpItems.Controls.Add(Me.RadGrdDetails)
        Me.RadGrpItems.Dock = System.Windows.Forms.DockStyle.Top
        Me.RadGrpItems.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadGrpItems.HeaderAlignment = Telerik.WinControls.UI.HeaderAlignment.Center
        Me.RadGrpItems.HeaderText = "Particulars Furnished By Supplier"
        Me.RadGrpItems.Location = New System.Drawing.Point(10, 92)
        Me.RadGrpItems.Name = "RadGrpItems"
        Me.RadGrpItems.Padding = New System.Windows.Forms.Padding(0, 25, 0, 0)
        Me.RadGrpItems.Size = New System.Drawing.Size(1049, 222)
        Me.RadGrpItems.TabIndex = 3
        Me.RadGrpItems.Text = "Particulars Furnished By Supplier"
        '
        'RadGrpInvoice
        '
        Me.RadGrpInvoice.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.RadGrpInvoice.Controls.Add(Me.RadGrdInvoice)
        Me.RadGrpInvoice.Controls.Add(Me.RadPnlInvoiceEntry)
        Me.RadGrpInvoice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadGrpInvoice.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadGrpInvoice.HeaderAlignment = Telerik.WinControls.UI.HeaderAlignment.Center
        Me.RadGrpInvoice.HeaderText = "Way Bill Invoice (Freight && Charges)"
        Me.RadGrpInvoice.Location = New System.Drawing.Point(10, 314)
        Me.RadGrpInvoice.Name = "RadGrpInvoice"
        Me.RadGrpInvoice.Padding = New System.Windows.Forms.Padding(0, 25, 0, 0)
        Me.RadGrpInvoice.Size = New System.Drawing.Size(1049, 308)
        Me.RadGrpInvoice.TabIndex = 4
        Me.RadGrpInvoice.Text = "Way Bill Invoice (Freight && Charges)"
        '
        'RadGrdInvoice
        '
        Me.RadGrdInvoice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadGrdInvoice.Location = New System.Drawing.Point(0, 72)
        '
        '
        '
        Me.RadGrdInvoice.MasterTemplate.AllowAddNewRow = False
        Me.RadGrdInvoice.MasterTemplate.AllowColumnReorder = False
        GridViewTextBoxColumn9.HeaderText = "ChargeID"
        GridViewTextBoxColumn9.IsVisible = False
        GridViewTextBoxColumn9.Name = "colChargeID"
        GridViewTextBoxColumn10.HeaderText = "Charges"
        GridViewTextBoxColumn10.Name = "colCharges"
        GridViewTextBoxColumn11.HeaderText = "Rate"
        GridViewTextBoxColumn11.Name = "colRate"
        GridViewTextBoxColumn12.HeaderText = "UOMID"
        GridViewTextBoxColumn12.IsVisible = False
        GridViewTextBoxColumn12.Name = "colUOMID"
        GridViewTextBoxColumn13.HeaderText = "UOM"
        GridViewTextBoxColumn13.Name = "colUOM"
        GridViewTextBoxColumn14.HeaderText = "CurrencyID"
        GridViewTextBoxColumn14.IsVisible = False
        GridViewTextBoxColumn14.Name = "colCurrencyID"
        GridViewTextBoxColumn15.HeaderText = "Currency"
        GridViewTextBoxColumn15.Name = "colCurrency"
        GridViewTextBoxColumn16.HeaderText = "Qty"
        GridViewTextBoxColumn16.Name = "colQtyInv"
        GridViewTextBoxColumn17.HeaderText = "Total Aount"
        GridViewTextBoxColumn17.Name = "colTotAmount"
        Me.RadGrdInvoice.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewTextBoxColumn9, GridViewTextBoxColumn10, GridViewTextBoxColumn11, GridViewTextBoxColumn12, GridViewTextBoxColumn13, GridViewTextBoxColumn14, GridViewTextBoxColumn15, GridViewTextBoxColumn16, GridViewTextBoxColumn17})
        Me.RadGrdInvoice.MasterTemplate.ViewDefinition = TableViewDefinition2
        Me.RadGrdInvoice.Name = "RadGrdInvoice"
        Me.RadGrdInvoice.ShowGroupPanel = False
        Me.RadGrdInvoice.Size = New System.Drawing.Size(1049, 236)
        Me.RadGrdInvoice.TabIndex = 1
        '
        'RadPnlInvoiceEntry
        '
        Me.RadPnlInvoiceEntry.Controls.Add(Me.RadBtnAddInvoice)
        Me.RadPnlInvoiceEntry.Controls.Add(Me.RadTxtAmount)
        Me.RadPnlInvoiceEntry.Controls.Add(Me.RadLabel19)
        Me.RadPnlInvoiceEntry.Controls.Add(Me.RadTxtQtyInv)
        Me.RadPnlInvoiceEntry.Controls.Add(Me.RadLabel20)
        Me.RadPnlInvoiceEntry.Controls.Add(Me.RadDrpCurrency)
        Me.RadPnlInvoiceEntry.Controls.Add(Me.RadLabel18)
        Me.RadPnlInvoiceEntry.Controls.Add(Me.RadDrpUOMInvoice)
        Me.RadPnlInvoiceEntry.Controls.Add(Me.RadLabel17)
        Me.RadPnlInvoiceEntry.Controls.Add(Me.RadTxtRate)
        Me.RadPnlInvoiceEntry.Controls.Add(Me.RadLabel16)
        Me.RadPnlInvoiceEntry.Controls.Add(Me.RadDrpCharges)
        Me.RadPnlInvoiceEntry.Controls.Add(Me.RadLabel15)
        Me.RadPnlInvoiceEntry.Dock = System.Windows.Forms.DockStyle.Top
        Me.RadPnlInvoiceEntry.Location = New System.Drawing.Point(0, 25)
        Me.RadPnlInvoiceEntry.Name = "RadPnlInvoiceEntry"
        Me.RadPnlInvoiceEntry.Padding = New System.Windows.Forms.Padding(10)
        Me.RadPnlInvoiceEntry.Size = New System.Drawing.Size(1049, 47)
        Me.RadPnlInvoiceEntry.TabIndex = 0
        '
        'RadBtnAddInvoice
        '
        Me.RadBtnAddInvoice.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadBtnAddInvoice.Location = New System.Drawing.Point(850, 10)
        Me.RadBtnAddInvoice.Name = "RadBtnAddInvoice"
        Me.RadBtnAddInvoice.Size = New System.Drawing.Size(73, 27)
        Me.RadBtnAddInvoice.TabIndex = 12
        Me.RadBtnAddInvoice.Text = "Add"
        '
        'RadTxtAmount
        '
        Me.RadTxtAmount.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadTxtAmount.Location = New System.Drawing.Point(723, 10)
        Me.RadTxtAmount.Name = "RadTxtAmount"
        Me.RadTxtAmount.ReadOnly = True
        Me.RadTxtAmount.Size = New System.Drawing.Size(127, 27)
        Me.RadTxtAmount.TabIndex = 11
        '
        'RadLabel19
        '
        Me.RadLabel19.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadLabel19.Location = New System.Drawing.Point(676, 10)
        Me.RadLabel19.Name = "RadLabel19"
        Me.RadLabel19.Size = New System.Drawing.Size(47, 27)
        Me.RadLabel19.TabIndex = 10
        Me.RadLabel19.Text = "Amount"
        '
        'RadTxtQtyInv
        '
        Me.RadTxtQtyInv.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadTxtQtyInv.Location = New System.Drawing.Point(625, 10)
        Me.RadTxtQtyInv.Name = "RadTxtQtyInv"
        Me.RadTxtQtyInv.Size = New System.Drawing.Size(51, 27)
        Me.RadTxtQtyInv.TabIndex = 9
        '
        'RadLabel20
        '
        Me.RadLabel20.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadLabel20.Location = New System.Drawing.Point(601, 10)
        Me.RadLabel20.Name = "RadLabel20"
        Me.RadLabel20.Size = New System.Drawing.Size(24, 27)
        Me.RadLabel20.TabIndex = 8
        Me.RadLabel20.Text = "Qty"
        '
        'RadDrpCurrency
        '
        Me.RadDrpCurrency.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.RadDrpCurrency.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadDrpCurrency.DropDownAnimationEnabled = True
        Me.RadDrpCurrency.Location = New System.Drawing.Point(532, 10)
        Me.RadDrpCurrency.Name = "RadDrpCurrency"
        Me.RadDrpCurrency.Size = New System.Drawing.Size(69, 27)
        Me.RadDrpCurrency.TabIndex = 7
        '
        'RadLabel18
        '
        Me.RadLabel18.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadLabel18.Location = New System.Drawing.Point(481, 10)
        Me.RadLabel18.Name = "RadLabel18"
        Me.RadLabel18.Size = New System.Drawing.Size(51, 27)
        Me.RadLabel18.TabIndex = 6
        Me.RadLabel18.Text = "Currency"
        '
        'RadDrpUOMInvoice
        '
        Me.RadDrpUOMInvoice.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.RadDrpUOMInvoice.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadDrpUOMInvoice.DropDownAnimationEnabled = True
        Me.RadDrpUOMInvoice.Location = New System.Drawing.Point(410, 10)
        Me.RadDrpUOMInvoice.Name = "RadDrpUOMInvoice"
        Me.RadDrpUOMInvoice.Size = New System.Drawing.Size(71, 27)
        Me.RadDrpUOMInvoice.TabIndex = 5
        '
        'RadLabel17
        '
        Me.RadLabel17.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadLabel17.Location = New System.Drawing.Point(377, 10)
        Me.RadLabel17.Name = "RadLabel17"
        Me.RadLabel17.Size = New System.Drawing.Size(33, 27)
        Me.RadLabel17.TabIndex = 4
        Me.RadLabel17.Text = "UOM"
        '
        'RadTxtRate
        '
        Me.RadTxtRate.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadTxtRate.Location = New System.Drawing.Point(323, 10)
        Me.RadTxtRate.Name = "RadTxtRate"
        Me.RadTxtRate.Size = New System.Drawing.Size(54, 27)
        Me.RadTxtRate.TabIndex = 3
        '
        'RadLabel16
        '
        Me.RadLabel16.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadLabel16.Location = New System.Drawing.Point(295, 10)
        Me.RadLabel16.Name = "RadLabel16"
        Me.RadLabel16.Size = New System.Drawing.Size(28, 27)
        Me.RadLabel16.TabIndex = 2
        Me.RadLabel16.Text = "Rate"
        '
        'RadDrpCharges
        '
        Me.RadDrpCharges.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.RadDrpCharges.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadDrpCharges.DropDownAnimationEnabled = True
        Me.RadDrpCharges.Location = New System.Drawing.Point(57, 10)
        Me.RadDrpCharges.Name = "RadDrpCharges"
        Me.RadDrpCharges.Size = New System.Drawing.Size(238, 27)
        Me.RadDrpCharges.TabIndex = 1
        '
        'RadLabel15
        '
        Me.RadLabel15.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadLabel15.Location = New System.Drawing.Point(10, 10)
        Me.RadLabel15.Name = "RadLabel15"
        Me.RadLabel15.Size = New System.Drawing.Size(47, 27)
        Me.RadLabel15.TabIndex = 0
        Me.RadLabel15.Text = "Charges"
        '
        'RadPnlMain
        '
        Me.RadPnlMain.Controls.Add(Me.RadGrpInvoice)
        Me.RadPnlMain.Controls.Add(Me.RadGrpItems)
        Me.RadPnlMain.Controls.Add(Me.RadPnlSummary)
        Me.RadPnlMain.Controls.Add(Me.RadPnlTop1)
        Me.RadPnlMain.Controls.Add(Me.RadPnlTop)
        Me.RadPnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadPnlMain.Location = New System.Drawing.Point(0, 0)
        Me.RadPnlMain.Name = "RadPnlMain"
        Me.RadPnlMain.Padding = New System.Windows.Forms.Padding(10, 5, 10, 10)
        Me.RadPnlMain.Size = New System.Drawing.Size(1069, 737)
        Me.RadPnlMain.TabIndex = 7
        '
        'RadChkWayBillPaid
        '
        Me.RadChkWayBillPaid.CheckState = System.Windows.Forms.CheckState.Checked
        Me.RadChkWayBillPaid.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadChkWayBillPaid.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadChkWayBillPaid.Location = New System.Drawing.Point(20, 20)
        Me.RadChkWayBillPaid.Name = "RadChkWayBillPaid"
        Me.RadChkWayBillPaid.Size = New System.Drawing.Size(140, 18)
        Me.RadChkWayBillPaid.TabIndex = 3
        Me.RadChkWayBillPaid.Text = "Way Bill Amount PAID"
        Me.RadChkWayBillPaid.ToggleState = Telerik.WinControls.Enumerations.ToggleState.[On]
        '
        'RadFrmWayBillEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1069, 782)
        Me.Controls.Add(Me.RadPnlMain)
        Me.Controls.Add(Me.radPnlButtons)
        Me.Name = "RadFrmWayBillEntry"
        Me.Text = "Way Bill Entry"
        CType(Me.radPnlButtons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.radPnlButtons.ResumeLayout(False)
        CType(Me.RadLabel9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadBtnPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadBtnUndo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadBtnSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadBtnDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadBtnEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadBtnNew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPnlTop.ResumeLayout(False)
        Me.RadPnlTop.PerformLayout()
        CType(Me.RadDrpSupInvNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadDrpSupplier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadDtpWayBillDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadDtpShippedDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTxtBLNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPnlTop1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPnlTop1.ResumeLayout(False)
        Me.RadPnlTop1.PerformLayout()
        CType(Me.RadBtnAddItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTxtMeasurement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTxtContainerNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTxtTotWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTxtQtyProduct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadDrpUOMProduct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadDrpProduct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGrdDetails.MasterTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGrdDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPnlSummary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPnlSummary.ResumeLayout(False)
        CType(Me.RadPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanel1.ResumeLayout(False)
        Me.RadPanel1.PerformLayout()
        CType(Me.RadTxtID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTxtTotalAmount_Summary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPnlSummaryInside, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPnlSummaryInside.ResumeLayout(False)
        Me.RadPnlSummaryInside.PerformLayout()
        CType(Me.RadLabel14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTxtTotalCBM_Summary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTxtTotalWeight_Summary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTxtTotalQty_Summary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGrpItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGrpItems.ResumeLayout(False)
        CType(Me.RadGrpInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGrpInvoice.ResumeLayout(False)
        CType(Me.RadGrdInvoice.MasterTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGrdInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPnlInvoiceEntry, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPnlInvoiceEntry.ResumeLayout(False)
        Me.RadPnlInvoiceEntry.PerformLayout()
        CType(Me.RadBtnAddInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTxtAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTxtQtyInv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadDrpCurrency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadDrpUOMInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTxtRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadDrpCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPnlMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPnlMain.ResumeLayout(False)
        CType(Me.RadChkWayBillPaid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents radPnlButtons As Telerik.WinControls.UI.RadPanel
    Friend WithEvents RadLabel9 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadBtnPrint As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadBtnUndo As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadBtnSave As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadBtnDelete As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadBtnEdit As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadBtnNew As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPnlTop As Telerik.WinControls.UI.RadPanel
    Friend WithEvents RadTxtBLNumber As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel1 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel2 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadDtpWayBillDt As Telerik.WinControls.UI.RadDateTimePicker
    Friend WithEvents RadLabel4 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadDtpShippedDt As Telerik.WinControls.UI.RadDateTimePicker
    Friend WithEvents RadLabel3 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadDrpSupplier As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadDrpProduct As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadPnlTop1 As Telerik.WinControls.UI.RadPanel
    Friend WithEvents RadLabel5 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadTxtQtyProduct As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel6 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadDrpUOMProduct As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel7 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadTxtContainerNo As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel10 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadTxtTotWeight As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel8 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadBtnAddItem As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadTxtMeasurement As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel11 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadGrdDetails As Telerik.WinControls.UI.RadGridView
    Friend WithEvents RadPnlSummary As Telerik.WinControls.UI.RadPanel
    Friend WithEvents RadPnlSummaryInside As Telerik.WinControls.UI.RadPanel
    Friend WithEvents RadTxtTotalCBM_Summary As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTxtTotalWeight_Summary As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTxtTotalQty_Summary As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel14 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel13 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel12 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadGrpItems As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents RadDrpCharges As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadGrpInvoice As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents RadPnlInvoiceEntry As Telerik.WinControls.UI.RadPanel
    Friend WithEvents RadDrpUOMInvoice As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel17 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel16 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel15 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadBtnAddInvoice As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadGrdInvoice As Telerik.WinControls.UI.RadGridView
    Friend WithEvents RadTxtAmount As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel19 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadDrpCurrency As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel18 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadTxtRate As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadPanel1 As Telerik.WinControls.UI.RadPanel
    Friend WithEvents RadLabel22 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadTxtTotalAmount_Summary As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTxtID As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTxtQtyInv As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel20 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadPnlMain As Telerik.WinControls.UI.RadPanel
    Friend WithEvents RadLabel21 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadDrpSupInvNumber As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadChkWayBillPaid As Telerik.WinControls.UI.RadCheckBox
End Class
