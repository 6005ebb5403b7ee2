<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RadFrmChargesMaster_vb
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RadFrmChargesMaster_vb))
        Dim GridViewTextBoxColumn1 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn2 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim TableViewDefinition1 As Telerik.WinControls.UI.TableViewDefinition = New Telerik.WinControls.UI.TableViewDefinition()
        Me.radPnlButtons = New Telerik.WinControls.UI.RadPanel()
        Me.RadLabel9 = New Telerik.WinControls.UI.RadLabel()
        Me.RadBtnPrint = New Telerik.WinControls.UI.RadButton()
        Me.RadBtnUndo = New Telerik.WinControls.UI.RadButton()
        Me.RadBtnSave = New Telerik.WinControls.UI.RadButton()
        Me.RadBtnDelete = New Telerik.WinControls.UI.RadButton()
        Me.RadBtnEdit = New Telerik.WinControls.UI.RadButton()
        Me.RadBtnNew = New Telerik.WinControls.UI.RadButton()
        Me.RadGrpMain = New Telerik.WinControls.UI.RadGroupBox()
        Me.RadTxtChargeName = New Telerik.WinControls.UI.RadTextBox()
        Me.RadTxtID = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel2 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel()
        Me.RadGroupBox1 = New Telerik.WinControls.UI.RadGroupBox()
        Me.RadGrdDetails = New Telerik.WinControls.UI.RadGridView()
        Me.DS_VendorMaster = New GarvaVan.DS_VendorMaster()
        Me.DSTblChargesMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TA_Tbl_ChargesMasterTableAdapter = New GarvaVan.DS_VendorMasterTableAdapters.TA_Tbl_ChargesMasterTableAdapter()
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
        CType(Me.RadTxtChargeName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTxtID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox1.SuspendLayout()
        CType(Me.RadGrdDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGrdDetails.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_VendorMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSTblChargesMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.radPnlButtons.Location = New System.Drawing.Point(5, 590)
        Me.radPnlButtons.Name = "radPnlButtons"
        Me.radPnlButtons.Padding = New System.Windows.Forms.Padding(1)
        Me.radPnlButtons.Size = New System.Drawing.Size(1035, 45)
        Me.radPnlButtons.TabIndex = 0
        '
        'RadLabel9
        '
        Me.RadLabel9.AutoSize = False
        Me.RadLabel9.Dock = System.Windows.Forms.DockStyle.Right
        Me.RadLabel9.Font = New System.Drawing.Font("Segoe UI Light", 14.0!)
        Me.RadLabel9.Location = New System.Drawing.Point(829, 1)
        Me.RadLabel9.Name = "RadLabel9"
        Me.RadLabel9.Size = New System.Drawing.Size(205, 43)
        Me.RadLabel9.TabIndex = 6
        Me.RadLabel9.Text = "CHARGES MASTER"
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
        Me.RadGrpMain.Controls.Add(Me.RadTxtChargeName)
        Me.RadGrpMain.Controls.Add(Me.RadTxtID)
        Me.RadGrpMain.Controls.Add(Me.RadLabel2)
        Me.RadGrpMain.Controls.Add(Me.RadLabel1)
        Me.RadGrpMain.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadGrpMain.HeaderAlignment = Telerik.WinControls.UI.HeaderAlignment.Center
        Me.RadGrpMain.HeaderMargin = New System.Windows.Forms.Padding(1)
        Me.RadGrpMain.HeaderText = "Data Entry"
        Me.RadGrpMain.Location = New System.Drawing.Point(5, 5)
        Me.RadGrpMain.Name = "RadGrpMain"
        Me.RadGrpMain.Padding = New System.Windows.Forms.Padding(10, 20, 10, 2)
        Me.RadGrpMain.Size = New System.Drawing.Size(548, 585)
        Me.RadGrpMain.TabIndex = 1
        Me.RadGrpMain.Text = "Data Entry"
        '
        'RadTxtChargeName
        '
        Me.RadTxtChargeName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.RadTxtChargeName.Location = New System.Drawing.Point(120, 72)
        Me.RadTxtChargeName.Name = "RadTxtChargeName"
        Me.RadTxtChargeName.Size = New System.Drawing.Size(413, 20)
        Me.RadTxtChargeName.TabIndex = 3
        '
        'RadTxtID
        '
        Me.RadTxtID.Enabled = False
        Me.RadTxtID.Location = New System.Drawing.Point(120, 46)
        Me.RadTxtID.Name = "RadTxtID"
        Me.RadTxtID.Size = New System.Drawing.Size(100, 20)
        Me.RadTxtID.TabIndex = 1
        '
        'RadLabel2
        '
        Me.RadLabel2.Location = New System.Drawing.Point(14, 73)
        Me.RadLabel2.Name = "RadLabel2"
        Me.RadLabel2.Size = New System.Drawing.Size(84, 18)
        Me.RadLabel2.TabIndex = 2
        Me.RadLabel2.Text = "CHARGE NAME"
        '
        'RadLabel1
        '
        Me.RadLabel1.Location = New System.Drawing.Point(14, 47)
        Me.RadLabel1.Name = "RadLabel1"
        Me.RadLabel1.Size = New System.Drawing.Size(17, 18)
        Me.RadLabel1.TabIndex = 0
        Me.RadLabel1.Text = "ID"
        '
        'RadGroupBox1
        '
        Me.RadGroupBox1.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.RadGroupBox1.Controls.Add(Me.RadGrdDetails)
        Me.RadGroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadGroupBox1.HeaderText = "Charges List"
        Me.RadGroupBox1.Location = New System.Drawing.Point(553, 5)
        Me.RadGroupBox1.Name = "RadGroupBox1"
        Me.RadGroupBox1.Size = New System.Drawing.Size(487, 585)
        Me.RadGroupBox1.TabIndex = 2
        Me.RadGroupBox1.Text = "Charges List"
        '
        'RadGrdDetails
        '
        Me.RadGrdDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadGrdDetails.Location = New System.Drawing.Point(2, 18)
        '
        'RadGrdDetails.MasterTemplate
        '
        Me.RadGrdDetails.MasterTemplate.AllowAddNewRow = False
        Me.RadGrdDetails.MasterTemplate.AllowColumnReorder = False
        GridViewTextBoxColumn1.FieldName = "Ch_ID"
        GridViewTextBoxColumn1.HeaderText = "Ch_ID"
        GridViewTextBoxColumn1.IsAutoGenerated = True
        GridViewTextBoxColumn1.Name = "Ch_ID"
        GridViewTextBoxColumn2.FieldName = "Ch_Name"
        GridViewTextBoxColumn2.HeaderText = "Ch_Name"
        GridViewTextBoxColumn2.IsAutoGenerated = True
        GridViewTextBoxColumn2.Name = "Ch_Name"
        Me.RadGrdDetails.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewTextBoxColumn1, GridViewTextBoxColumn2})
        Me.RadGrdDetails.MasterTemplate.DataSource = Me.DSTblChargesMasterBindingSource
        TableViewDefinition1.IsPinnedRowFromBottom = False
        Me.RadGrdDetails.MasterTemplate.ViewDefinition = TableViewDefinition1
        Me.RadGrdDetails.Name = "RadGrdDetails"
        Me.RadGrdDetails.ReadOnly = True
        Me.RadGrdDetails.Size = New System.Drawing.Size(483, 565)
        Me.RadGrdDetails.TabIndex = 0
        '
        'DS_VendorMaster
        '
        Me.DS_VendorMaster.DataSetName = "DS_VendorMaster"
        Me.DS_VendorMaster.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DSTblChargesMasterBindingSource
        '
        Me.DSTblChargesMasterBindingSource.DataMember = "DS_Tbl_ChargesMaster"
        Me.DSTblChargesMasterBindingSource.DataSource = Me.DS_VendorMaster
        '
        'TA_Tbl_ChargesMasterTableAdapter
        '
        Me.TA_Tbl_ChargesMasterTableAdapter.ClearBeforeFill = True
        '
        'RadFrmChargesMaster_vb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1045, 640)
        Me.Controls.Add(Me.RadGroupBox1)
        Me.Controls.Add(Me.RadGrpMain)
        Me.Controls.Add(Me.radPnlButtons)
        Me.Name = "RadFrmChargesMaster_vb"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.Text = "Charges Master"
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
        CType(Me.RadTxtChargeName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTxtID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox1.ResumeLayout(False)
        CType(Me.RadGrdDetails.MasterTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGrdDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_VendorMaster, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSTblChargesMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents RadTxtChargeName As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTxtID As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel2 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel1 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadGroupBox1 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents RadGrdDetails As Telerik.WinControls.UI.RadGridView
    Friend WithEvents DS_VendorMaster As GarvaVan.DS_VendorMaster
    Friend WithEvents DSTblChargesMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TA_Tbl_ChargesMasterTableAdapter As GarvaVan.DS_VendorMasterTableAdapters.TA_Tbl_ChargesMasterTableAdapter
End Class
