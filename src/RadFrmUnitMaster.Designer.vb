<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RadFrmUnitMaster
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RadFrmUnitMaster))
        Dim GridViewDecimalColumn1 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn1 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn2 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn3 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn4 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim TableViewDefinition1 As Telerik.WinControls.UI.TableViewDefinition = New Telerik.WinControls.UI.TableViewDefinition()
        Me.radPnlButtons = New Telerik.WinControls.UI.RadPanel()
        Me.RadLabel9 = New Telerik.WinControls.UI.RadLabel()
        Me.RadBtnPrint = New Telerik.WinControls.UI.RadButton()
        Me.RadBtnUndo = New Telerik.WinControls.UI.RadButton()
        Me.RadBtnSave = New Telerik.WinControls.UI.RadButton()
        Me.RadBtnDelete = New Telerik.WinControls.UI.RadButton()
        Me.RadBtnEdit = New Telerik.WinControls.UI.RadButton()
        Me.RadBtnNew = New Telerik.WinControls.UI.RadButton()
        Me.radPnlMain = New Telerik.WinControls.UI.RadPanel()
        Me.radGrpBaseUnits = New Telerik.WinControls.UI.RadGroupBox()
        Me.radDrpBaseUnit = New Telerik.WinControls.UI.RadDropDownList()
        Me.radTxtBU_Qty = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel5 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel3 = New Telerik.WinControls.UI.RadLabel()
        Me.radChkBaseUnit = New Telerik.WinControls.UI.RadCheckBox()
        Me.radTxtShortName = New Telerik.WinControls.UI.RadTextBox()
        Me.radTxtUnitName = New Telerik.WinControls.UI.RadTextBox()
        Me.radTxtUnitID = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel4 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel2 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel()
        Me.RadGrdDetails = New Telerik.WinControls.UI.RadGridView()
        Me.TblUnitMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_Masters = New GarvaVan.DS_Masters()
        Me.Tbl_UnitMasterTableAdapter = New GarvaVan.DS_MastersTableAdapters.tbl_UnitMasterTableAdapter()
        CType(Me.radPnlButtons, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.radPnlButtons.SuspendLayout()
        CType(Me.RadLabel9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadBtnPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadBtnUndo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadBtnSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadBtnDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadBtnEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadBtnNew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radPnlMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.radPnlMain.SuspendLayout()
        CType(Me.radGrpBaseUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.radGrpBaseUnits.SuspendLayout()
        CType(Me.radDrpBaseUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radTxtBU_Qty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radChkBaseUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radTxtShortName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radTxtUnitName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radTxtUnitID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGrdDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGrdDetails.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblUnitMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_Masters, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.radPnlButtons.Location = New System.Drawing.Point(5, 558)
        Me.radPnlButtons.Name = "radPnlButtons"
        Me.radPnlButtons.Padding = New System.Windows.Forms.Padding(1)
        Me.radPnlButtons.Size = New System.Drawing.Size(932, 45)
        Me.radPnlButtons.TabIndex = 2
        '
        'RadLabel9
        '
        Me.RadLabel9.AutoSize = False
        Me.RadLabel9.Dock = System.Windows.Forms.DockStyle.Right
        Me.RadLabel9.Font = New System.Drawing.Font("Segoe UI Light", 14.0!)
        Me.RadLabel9.Location = New System.Drawing.Point(726, 1)
        Me.RadLabel9.Name = "RadLabel9"
        Me.RadLabel9.Size = New System.Drawing.Size(205, 43)
        Me.RadLabel9.TabIndex = 6
        Me.RadLabel9.Text = "UNIT MASTER"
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
        'radPnlMain
        '
        Me.radPnlMain.Controls.Add(Me.radGrpBaseUnits)
        Me.radPnlMain.Controls.Add(Me.radChkBaseUnit)
        Me.radPnlMain.Controls.Add(Me.radTxtShortName)
        Me.radPnlMain.Controls.Add(Me.radTxtUnitName)
        Me.radPnlMain.Controls.Add(Me.radTxtUnitID)
        Me.radPnlMain.Controls.Add(Me.RadLabel4)
        Me.radPnlMain.Controls.Add(Me.RadLabel2)
        Me.radPnlMain.Controls.Add(Me.RadLabel1)
        Me.radPnlMain.Dock = System.Windows.Forms.DockStyle.Left
        Me.radPnlMain.Location = New System.Drawing.Point(5, 5)
        Me.radPnlMain.Name = "radPnlMain"
        Me.radPnlMain.Padding = New System.Windows.Forms.Padding(10)
        Me.radPnlMain.Size = New System.Drawing.Size(437, 553)
        Me.radPnlMain.TabIndex = 3
        '
        'radGrpBaseUnits
        '
        Me.radGrpBaseUnits.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.radGrpBaseUnits.Controls.Add(Me.radDrpBaseUnit)
        Me.radGrpBaseUnits.Controls.Add(Me.radTxtBU_Qty)
        Me.radGrpBaseUnits.Controls.Add(Me.RadLabel5)
        Me.radGrpBaseUnits.Controls.Add(Me.RadLabel3)
        Me.radGrpBaseUnits.HeaderText = ""
        Me.radGrpBaseUnits.Location = New System.Drawing.Point(13, 122)
        Me.radGrpBaseUnits.Name = "radGrpBaseUnits"
        Me.radGrpBaseUnits.Size = New System.Drawing.Size(407, 87)
        Me.radGrpBaseUnits.TabIndex = 7
        '
        'radDrpBaseUnit
        '
        Me.radDrpBaseUnit.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.radDrpBaseUnit.DropDownAnimationEnabled = True
        Me.radDrpBaseUnit.Location = New System.Drawing.Point(122, 47)
        Me.radDrpBaseUnit.Name = "radDrpBaseUnit"
        Me.radDrpBaseUnit.Size = New System.Drawing.Size(149, 20)
        Me.radDrpBaseUnit.TabIndex = 9
        '
        'radTxtBU_Qty
        '
        Me.radTxtBU_Qty.Location = New System.Drawing.Point(122, 21)
        Me.radTxtBU_Qty.Name = "radTxtBU_Qty"
        Me.radTxtBU_Qty.Size = New System.Drawing.Size(149, 20)
        Me.radTxtBU_Qty.TabIndex = 8
        '
        'RadLabel5
        '
        Me.RadLabel5.Location = New System.Drawing.Point(63, 48)
        Me.RadLabel5.Name = "RadLabel5"
        Me.RadLabel5.Size = New System.Drawing.Size(53, 18)
        Me.RadLabel5.TabIndex = 4
        Me.RadLabel5.Text = "Base Unit"
        '
        'RadLabel3
        '
        Me.RadLabel3.Location = New System.Drawing.Point(17, 22)
        Me.RadLabel3.Name = "RadLabel3"
        Me.RadLabel3.Size = New System.Drawing.Size(99, 18)
        Me.RadLabel3.TabIndex = 4
        Me.RadLabel3.Text = "Base Unit Quantity"
        '
        'radChkBaseUnit
        '
        Me.radChkBaseUnit.Location = New System.Drawing.Point(135, 98)
        Me.radChkBaseUnit.Name = "radChkBaseUnit"
        Me.radChkBaseUnit.Size = New System.Drawing.Size(110, 18)
        Me.radChkBaseUnit.TabIndex = 6
        Me.radChkBaseUnit.Text = "This is a Base Unit"
        '
        'radTxtShortName
        '
        Me.radTxtShortName.Location = New System.Drawing.Point(135, 67)
        Me.radTxtShortName.Name = "radTxtShortName"
        Me.radTxtShortName.Size = New System.Drawing.Size(149, 20)
        Me.radTxtShortName.TabIndex = 5
        '
        'radTxtUnitName
        '
        Me.radTxtUnitName.Location = New System.Drawing.Point(135, 41)
        Me.radTxtUnitName.Name = "radTxtUnitName"
        Me.radTxtUnitName.Size = New System.Drawing.Size(285, 20)
        Me.radTxtUnitName.TabIndex = 3
        '
        'radTxtUnitID
        '
        Me.radTxtUnitID.Enabled = False
        Me.radTxtUnitID.Location = New System.Drawing.Point(135, 15)
        Me.radTxtUnitID.Name = "radTxtUnitID"
        Me.radTxtUnitID.Size = New System.Drawing.Size(149, 20)
        Me.radTxtUnitID.TabIndex = 1
        '
        'RadLabel4
        '
        Me.RadLabel4.Location = New System.Drawing.Point(39, 68)
        Me.RadLabel4.Name = "RadLabel4"
        Me.RadLabel4.Size = New System.Drawing.Size(90, 18)
        Me.RadLabel4.TabIndex = 4
        Me.RadLabel4.Text = "Unit Short Name"
        '
        'RadLabel2
        '
        Me.RadLabel2.Location = New System.Drawing.Point(69, 42)
        Me.RadLabel2.Name = "RadLabel2"
        Me.RadLabel2.Size = New System.Drawing.Size(60, 18)
        Me.RadLabel2.TabIndex = 2
        Me.RadLabel2.Text = "Unit Name"
        '
        'RadLabel1
        '
        Me.RadLabel1.Location = New System.Drawing.Point(88, 16)
        Me.RadLabel1.Name = "RadLabel1"
        Me.RadLabel1.Size = New System.Drawing.Size(41, 18)
        Me.RadLabel1.TabIndex = 0
        Me.RadLabel1.Text = "Unit ID"
        '
        'RadGrdDetails
        '
        Me.RadGrdDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadGrdDetails.Location = New System.Drawing.Point(442, 5)
        '
        '
        '
        Me.RadGrdDetails.MasterTemplate.AllowAddNewRow = False
        Me.RadGrdDetails.MasterTemplate.AllowColumnReorder = False
        GridViewDecimalColumn1.DataType = GetType(Integer)
        GridViewDecimalColumn1.FieldName = "_UnitID"
        GridViewDecimalColumn1.HeaderText = "_UnitID"
        GridViewDecimalColumn1.IsAutoGenerated = True
        GridViewDecimalColumn1.IsVisible = False
        GridViewDecimalColumn1.Name = "_UnitID"
        GridViewDecimalColumn1.ReadOnly = True
        GridViewTextBoxColumn1.FieldName = "Unit Name"
        GridViewTextBoxColumn1.HeaderText = "Unit Name"
        GridViewTextBoxColumn1.IsAutoGenerated = True
        GridViewTextBoxColumn1.Name = "Unit Name"
        GridViewTextBoxColumn2.FieldName = "Short Code"
        GridViewTextBoxColumn2.HeaderText = "Short Code"
        GridViewTextBoxColumn2.IsAutoGenerated = True
        GridViewTextBoxColumn2.Name = "Short Code"
        GridViewTextBoxColumn3.FieldName = "Is Base Unit"
        GridViewTextBoxColumn3.HeaderText = "Is Base Unit"
        GridViewTextBoxColumn3.IsAutoGenerated = True
        GridViewTextBoxColumn3.Name = "Is Base Unit"
        GridViewTextBoxColumn4.FieldName = "Base Unit"
        GridViewTextBoxColumn4.HeaderText = "Base Unit"
        GridViewTextBoxColumn4.IsAutoGenerated = True
        GridViewTextBoxColumn4.Name = "Base Unit"
        GridViewTextBoxColumn4.ReadOnly = True
        Me.RadGrdDetails.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewDecimalColumn1, GridViewTextBoxColumn1, GridViewTextBoxColumn2, GridViewTextBoxColumn3, GridViewTextBoxColumn4})
        Me.RadGrdDetails.MasterTemplate.DataSource = Me.TblUnitMasterBindingSource
        Me.RadGrdDetails.MasterTemplate.ViewDefinition = TableViewDefinition1
        Me.RadGrdDetails.Name = "RadGrdDetails"
        Me.RadGrdDetails.ReadOnly = True
        Me.RadGrdDetails.Size = New System.Drawing.Size(495, 553)
        Me.RadGrdDetails.TabIndex = 4
        '
        'TblUnitMasterBindingSource
        '
        Me.TblUnitMasterBindingSource.DataMember = "tbl_UnitMaster"
        Me.TblUnitMasterBindingSource.DataSource = Me.DS_Masters
        '
        'DS_Masters
        '
        Me.DS_Masters.DataSetName = "DS_Masters"
        Me.DS_Masters.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tbl_UnitMasterTableAdapter
        '
        Me.Tbl_UnitMasterTableAdapter.ClearBeforeFill = True
        '
        'RadFrmUnitMaster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(942, 608)
        Me.Controls.Add(Me.RadGrdDetails)
        Me.Controls.Add(Me.radPnlMain)
        Me.Controls.Add(Me.radPnlButtons)
        Me.Name = "RadFrmUnitMaster"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.Text = "Unit Master"
        CType(Me.radPnlButtons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.radPnlButtons.ResumeLayout(False)
        CType(Me.RadLabel9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadBtnPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadBtnUndo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadBtnSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadBtnDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadBtnEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadBtnNew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radPnlMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.radPnlMain.ResumeLayout(False)
        Me.radPnlMain.PerformLayout()
        CType(Me.radGrpBaseUnits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.radGrpBaseUnits.ResumeLayout(False)
        Me.radGrpBaseUnits.PerformLayout()
        CType(Me.radDrpBaseUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radTxtBU_Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radChkBaseUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radTxtShortName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radTxtUnitName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radTxtUnitID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGrdDetails.MasterTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGrdDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblUnitMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_Masters, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents radPnlMain As Telerik.WinControls.UI.RadPanel
    Friend WithEvents radGrpBaseUnits As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents radDrpBaseUnit As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents radTxtBU_Qty As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel5 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel3 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents radChkBaseUnit As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents radTxtShortName As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents radTxtUnitName As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents radTxtUnitID As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel4 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel2 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel1 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadGrdDetails As Telerik.WinControls.UI.RadGridView
    Friend WithEvents DS_Masters As GarvaVan.DS_Masters
    Friend WithEvents TblUnitMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tbl_UnitMasterTableAdapter As GarvaVan.DS_MastersTableAdapters.tbl_UnitMasterTableAdapter
End Class
