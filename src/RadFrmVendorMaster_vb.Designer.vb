<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RadFrmVendorMaster_vb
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RadFrmVendorMaster_vb))
        Dim GridViewTextBoxColumn4 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn5 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn6 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim TableViewDefinition2 As Telerik.WinControls.UI.TableViewDefinition = New Telerik.WinControls.UI.TableViewDefinition()
        Me.radPnlButtons = New Telerik.WinControls.UI.RadPanel()
        Me.RadLabel9 = New Telerik.WinControls.UI.RadLabel()
        Me.RadBtnPrint = New Telerik.WinControls.UI.RadButton()
        Me.RadBtnUndo = New Telerik.WinControls.UI.RadButton()
        Me.RadBtnSave = New Telerik.WinControls.UI.RadButton()
        Me.RadBtnDelete = New Telerik.WinControls.UI.RadButton()
        Me.RadBtnEdit = New Telerik.WinControls.UI.RadButton()
        Me.RadBtnNew = New Telerik.WinControls.UI.RadButton()
        Me.RadGrpMain = New Telerik.WinControls.UI.RadGroupBox()
        Me.RadMskTxtEmail = New Telerik.WinControls.UI.RadMaskedEditBox()
        Me.RadDrpType = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadTxtAddress = New Telerik.WinControls.UI.RadTextBox()
        Me.RadTxtContPerson = New Telerik.WinControls.UI.RadTextBox()
        Me.RadTxtVAT = New Telerik.WinControls.UI.RadTextBox()
        Me.RadTxtPhone = New Telerik.WinControls.UI.RadTextBox()
        Me.RadTxtMobile = New Telerik.WinControls.UI.RadTextBox()
        Me.RadTxtVendorName = New Telerik.WinControls.UI.RadTextBox()
        Me.RadTxtID = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel10 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel8 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel7 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel6 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel5 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel4 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel3 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel2 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel()
        Me.RadGrpGrid = New Telerik.WinControls.UI.RadGroupBox()
        Me.RadGrdDetails = New Telerik.WinControls.UI.RadGridView()
        Me.DTTblVendorMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_VendorMaster = New GarvaVan.DS_VendorMaster()
        Me.TA_Tbl_VendorMasterTableAdapter = New GarvaVan.DS_VendorMasterTableAdapters.TA_Tbl_VendorMasterTableAdapter()
        CType(Me.radPnlButtons, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.radPnlButtons.SuspendLayout()
        CType(Me.RadLabel9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadBtnPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadBtnUndo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadBtnSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadBtnDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadBtnEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadBtnNew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGrpMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGrpMain.SuspendLayout()
        CType(Me.RadMskTxtEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadDrpType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTxtAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTxtContPerson, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTxtVAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTxtPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTxtMobile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTxtVendorName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTxtID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGrpGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGrpGrid.SuspendLayout()
        CType(Me.RadGrdDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGrdDetails.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DTTblVendorMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_VendorMaster, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.radPnlButtons.Location = New System.Drawing.Point(5, 591)
        Me.radPnlButtons.Name = "radPnlButtons"
        Me.radPnlButtons.Padding = New System.Windows.Forms.Padding(1)
        Me.radPnlButtons.Size = New System.Drawing.Size(922, 45)
        Me.radPnlButtons.TabIndex = 0
        '
        'RadLabel9
        '
        Me.RadLabel9.AutoSize = False
        Me.RadLabel9.Dock = System.Windows.Forms.DockStyle.Right
        Me.RadLabel9.Font = New System.Drawing.Font("Segoe UI Light", 14.0!)
        Me.RadLabel9.Location = New System.Drawing.Point(716, 1)
        Me.RadLabel9.Name = "RadLabel9"
        Me.RadLabel9.Size = New System.Drawing.Size(205, 43)
        Me.RadLabel9.TabIndex = 6
        Me.RadLabel9.Text = "VENDOR MASTER"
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
        'RadGrpMain
        '
        Me.RadGrpMain.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.RadGrpMain.Controls.Add(Me.RadMskTxtEmail)
        Me.RadGrpMain.Controls.Add(Me.RadDrpType)
        Me.RadGrpMain.Controls.Add(Me.RadTxtAddress)
        Me.RadGrpMain.Controls.Add(Me.RadTxtContPerson)
        Me.RadGrpMain.Controls.Add(Me.RadTxtVAT)
        Me.RadGrpMain.Controls.Add(Me.RadTxtPhone)
        Me.RadGrpMain.Controls.Add(Me.RadTxtMobile)
        Me.RadGrpMain.Controls.Add(Me.RadTxtVendorName)
        Me.RadGrpMain.Controls.Add(Me.RadTxtID)
        Me.RadGrpMain.Controls.Add(Me.RadLabel10)
        Me.RadGrpMain.Controls.Add(Me.RadLabel8)
        Me.RadGrpMain.Controls.Add(Me.RadLabel7)
        Me.RadGrpMain.Controls.Add(Me.RadLabel6)
        Me.RadGrpMain.Controls.Add(Me.RadLabel5)
        Me.RadGrpMain.Controls.Add(Me.RadLabel4)
        Me.RadGrpMain.Controls.Add(Me.RadLabel3)
        Me.RadGrpMain.Controls.Add(Me.RadLabel2)
        Me.RadGrpMain.Controls.Add(Me.RadLabel1)
        Me.RadGrpMain.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadGrpMain.HeaderAlignment = Telerik.WinControls.UI.HeaderAlignment.Center
        Me.RadGrpMain.HeaderMargin = New System.Windows.Forms.Padding(1)
        Me.RadGrpMain.HeaderText = "Data Entry"
        Me.RadGrpMain.Location = New System.Drawing.Point(5, 5)
        Me.RadGrpMain.Name = "RadGrpMain"
        Me.RadGrpMain.Padding = New System.Windows.Forms.Padding(10, 20, 10, 2)
        Me.RadGrpMain.Size = New System.Drawing.Size(548, 586)
        Me.RadGrpMain.TabIndex = 1
        Me.RadGrpMain.Text = "Data Entry"
        '
        'RadMskTxtEmail
        '
        Me.RadMskTxtEmail.Location = New System.Drawing.Point(120, 267)
        Me.RadMskTxtEmail.MaskType = Telerik.WinControls.UI.MaskType.EMail
        Me.RadMskTxtEmail.Name = "RadMskTxtEmail"
        Me.RadMskTxtEmail.Size = New System.Drawing.Size(226, 20)
        Me.RadMskTxtEmail.TabIndex = 11
        Me.RadMskTxtEmail.TabStop = False
        '
        'RadDrpType
        '
        Me.RadDrpType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.RadDrpType.DropDownAnimationEnabled = True
        Me.RadDrpType.Location = New System.Drawing.Point(120, 98)
        Me.RadDrpType.Name = "RadDrpType"
        Me.RadDrpType.Size = New System.Drawing.Size(226, 20)
        Me.RadDrpType.TabIndex = 5
        '
        'RadTxtAddress
        '
        Me.RadTxtAddress.Location = New System.Drawing.Point(120, 124)
        Me.RadTxtAddress.Multiline = True
        Me.RadTxtAddress.Name = "RadTxtAddress"
        Me.RadTxtAddress.RootElement.StretchVertically = True
        Me.RadTxtAddress.Size = New System.Drawing.Size(413, 111)
        Me.RadTxtAddress.TabIndex = 7
        '
        'RadTxtContPerson
        '
        Me.RadTxtContPerson.Location = New System.Drawing.Point(120, 345)
        Me.RadTxtContPerson.Name = "RadTxtContPerson"
        Me.RadTxtContPerson.Size = New System.Drawing.Size(226, 20)
        Me.RadTxtContPerson.TabIndex = 17
        '
        'RadTxtVAT
        '
        Me.RadTxtVAT.Location = New System.Drawing.Point(120, 319)
        Me.RadTxtVAT.Name = "RadTxtVAT"
        Me.RadTxtVAT.Size = New System.Drawing.Size(226, 20)
        Me.RadTxtVAT.TabIndex = 15
        '
        'RadTxtPhone
        '
        Me.RadTxtPhone.Location = New System.Drawing.Point(120, 293)
        Me.RadTxtPhone.Name = "RadTxtPhone"
        Me.RadTxtPhone.Size = New System.Drawing.Size(226, 20)
        Me.RadTxtPhone.TabIndex = 13
        '
        'RadTxtMobile
        '
        Me.RadTxtMobile.Location = New System.Drawing.Point(120, 241)
        Me.RadTxtMobile.Name = "RadTxtMobile"
        Me.RadTxtMobile.Size = New System.Drawing.Size(226, 20)
        Me.RadTxtMobile.TabIndex = 9
        '
        'RadTxtVendorName
        '
        Me.RadTxtVendorName.Location = New System.Drawing.Point(120, 72)
        Me.RadTxtVendorName.Name = "RadTxtVendorName"
        Me.RadTxtVendorName.Size = New System.Drawing.Size(413, 20)
        Me.RadTxtVendorName.TabIndex = 3
        '
        'RadTxtID
        '
        Me.RadTxtID.Enabled = False
        Me.RadTxtID.Location = New System.Drawing.Point(120, 46)
        Me.RadTxtID.Name = "RadTxtID"
        Me.RadTxtID.Size = New System.Drawing.Size(100, 20)
        Me.RadTxtID.TabIndex = 1
        '
        'RadLabel10
        '
        Me.RadLabel10.Location = New System.Drawing.Point(13, 346)
        Me.RadLabel10.Name = "RadLabel10"
        Me.RadLabel10.Size = New System.Drawing.Size(101, 18)
        Me.RadLabel10.TabIndex = 16
        Me.RadLabel10.Text = "CONTACT PERSON"
        '
        'RadLabel8
        '
        Me.RadLabel8.Location = New System.Drawing.Point(14, 320)
        Me.RadLabel8.Name = "RadLabel8"
        Me.RadLabel8.Size = New System.Drawing.Size(75, 18)
        Me.RadLabel8.TabIndex = 14
        Me.RadLabel8.Text = "VAT NUMBER"
        '
        'RadLabel7
        '
        Me.RadLabel7.Location = New System.Drawing.Point(14, 294)
        Me.RadLabel7.Name = "RadLabel7"
        Me.RadLabel7.Size = New System.Drawing.Size(43, 18)
        Me.RadLabel7.TabIndex = 12
        Me.RadLabel7.Text = "PHONE"
        '
        'RadLabel6
        '
        Me.RadLabel6.Location = New System.Drawing.Point(14, 268)
        Me.RadLabel6.Name = "RadLabel6"
        Me.RadLabel6.Size = New System.Drawing.Size(38, 18)
        Me.RadLabel6.TabIndex = 10
        Me.RadLabel6.Text = "EMAIL"
        '
        'RadLabel5
        '
        Me.RadLabel5.Location = New System.Drawing.Point(14, 242)
        Me.RadLabel5.Name = "RadLabel5"
        Me.RadLabel5.Size = New System.Drawing.Size(45, 18)
        Me.RadLabel5.TabIndex = 8
        Me.RadLabel5.Text = "MOBILE"
        '
        'RadLabel4
        '
        Me.RadLabel4.Location = New System.Drawing.Point(14, 170)
        Me.RadLabel4.Name = "RadLabel4"
        Me.RadLabel4.Size = New System.Drawing.Size(54, 18)
        Me.RadLabel4.TabIndex = 6
        Me.RadLabel4.Text = "ADDRESS"
        '
        'RadLabel3
        '
        Me.RadLabel3.Location = New System.Drawing.Point(14, 99)
        Me.RadLabel3.Name = "RadLabel3"
        Me.RadLabel3.Size = New System.Drawing.Size(30, 18)
        Me.RadLabel3.TabIndex = 4
        Me.RadLabel3.Text = "TYPE"
        '
        'RadLabel2
        '
        Me.RadLabel2.Location = New System.Drawing.Point(14, 73)
        Me.RadLabel2.Name = "RadLabel2"
        Me.RadLabel2.Size = New System.Drawing.Size(85, 18)
        Me.RadLabel2.TabIndex = 2
        Me.RadLabel2.Text = "VENDOR NAME"
        '
        'RadLabel1
        '
        Me.RadLabel1.Location = New System.Drawing.Point(14, 47)
        Me.RadLabel1.Name = "RadLabel1"
        Me.RadLabel1.Size = New System.Drawing.Size(17, 18)
        Me.RadLabel1.TabIndex = 0
        Me.RadLabel1.Text = "ID"
        '
        'RadGrpGrid
        '
        Me.RadGrpGrid.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.RadGrpGrid.Controls.Add(Me.RadGrdDetails)
        Me.RadGrpGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadGrpGrid.HeaderText = "List of Vendors"
        Me.RadGrpGrid.Location = New System.Drawing.Point(553, 5)
        Me.RadGrpGrid.Name = "RadGrpGrid"
        Me.RadGrpGrid.Size = New System.Drawing.Size(374, 586)
        Me.RadGrpGrid.TabIndex = 2
        Me.RadGrpGrid.Text = "List of Vendors"
        '
        'RadGrdDetails
        '
        Me.RadGrdDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadGrdDetails.Location = New System.Drawing.Point(2, 18)
        '
        'RadGrdDetails
        '
        Me.RadGrdDetails.MasterTemplate.AllowAddNewRow = False
        Me.RadGrdDetails.MasterTemplate.AllowColumnReorder = False
        GridViewTextBoxColumn4.FieldName = "Code"
        GridViewTextBoxColumn4.HeaderText = "Code"
        GridViewTextBoxColumn4.IsAutoGenerated = True
        GridViewTextBoxColumn4.IsVisible = False
        GridViewTextBoxColumn4.Name = "Code"
        GridViewTextBoxColumn4.Width = 116
        GridViewTextBoxColumn5.FieldName = "Vendor Name"
        GridViewTextBoxColumn5.HeaderText = "Vendor Name"
        GridViewTextBoxColumn5.IsAutoGenerated = True
        GridViewTextBoxColumn5.Name = "Vendor Name"
        GridViewTextBoxColumn5.Width = 174
        GridViewTextBoxColumn6.FieldName = "Vendor Type"
        GridViewTextBoxColumn6.HeaderText = "Vendor Type"
        GridViewTextBoxColumn6.IsAutoGenerated = True
        GridViewTextBoxColumn6.Name = "Vendor Type"
        GridViewTextBoxColumn6.Width = 174
        Me.RadGrdDetails.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewTextBoxColumn4, GridViewTextBoxColumn5, GridViewTextBoxColumn6})
        Me.RadGrdDetails.MasterTemplate.DataSource = Me.DTTblVendorMasterBindingSource
        Me.RadGrdDetails.MasterTemplate.ViewDefinition = TableViewDefinition2
        Me.RadGrdDetails.Name = "RadGrdDetails"
        Me.RadGrdDetails.ReadOnly = True
        Me.RadGrdDetails.ShowGroupPanel = False
        Me.RadGrdDetails.Size = New System.Drawing.Size(370, 566)
        Me.RadGrdDetails.TabIndex = 0
        '
        'DTTblVendorMasterBindingSource
        '
        Me.DTTblVendorMasterBindingSource.DataMember = "DT_Tbl_VendorMaster"
        Me.DTTblVendorMasterBindingSource.DataSource = Me.DS_VendorMaster
        '
        'DS_VendorMaster
        '
        Me.DS_VendorMaster.DataSetName = "DS_VendorMaster"
        Me.DS_VendorMaster.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TA_Tbl_VendorMasterTableAdapter
        '
        Me.TA_Tbl_VendorMasterTableAdapter.ClearBeforeFill = True
        '
        'RadFrmVendorMaster_vb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(932, 641)
        Me.Controls.Add(Me.RadGrpGrid)
        Me.Controls.Add(Me.RadGrpMain)
        Me.Controls.Add(Me.radPnlButtons)
        Me.Name = "RadFrmVendorMaster_vb"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.Text = "VENDOR MASTER"
        CType(Me.radPnlButtons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.radPnlButtons.ResumeLayout(False)
        CType(Me.RadLabel9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadBtnPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadBtnUndo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadBtnSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadBtnDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadBtnEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadBtnNew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGrpMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGrpMain.ResumeLayout(False)
        Me.RadGrpMain.PerformLayout()
        CType(Me.RadMskTxtEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadDrpType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTxtAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTxtContPerson, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTxtVAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTxtPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTxtMobile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTxtVendorName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTxtID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGrpGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGrpGrid.ResumeLayout(False)
        CType(Me.RadGrdDetails.MasterTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGrdDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DTTblVendorMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_VendorMaster, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents RadGrpMain As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents RadLabel1 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadTxtID As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel2 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel3 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel4 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel5 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel6 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel7 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel8 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel10 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadMskTxtEmail As Telerik.WinControls.UI.RadMaskedEditBox
    Friend WithEvents RadDrpType As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadTxtAddress As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTxtContPerson As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTxtVAT As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTxtPhone As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTxtMobile As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTxtVendorName As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadGrpGrid As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents RadGrdDetails As Telerik.WinControls.UI.RadGridView
    Friend WithEvents DS_VendorMaster As GarvaVan.DS_VendorMaster
    Friend WithEvents DTTblVendorMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TA_Tbl_VendorMasterTableAdapter As GarvaVan.DS_VendorMasterTableAdapters.TA_Tbl_VendorMasterTableAdapter
End Class
