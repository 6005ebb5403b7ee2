<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RadFrmHome_vb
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
        Dim RadTreeNode1 As Telerik.WinControls.UI.RadTreeNode = New Telerik.WinControls.UI.RadTreeNode()
        Dim RadTreeNode2 As Telerik.WinControls.UI.RadTreeNode = New Telerik.WinControls.UI.RadTreeNode()
        Dim RadTreeNode3 As Telerik.WinControls.UI.RadTreeNode = New Telerik.WinControls.UI.RadTreeNode()
        Dim RadTreeNode4 As Telerik.WinControls.UI.RadTreeNode = New Telerik.WinControls.UI.RadTreeNode()
        Dim RadTreeNode5 As Telerik.WinControls.UI.RadTreeNode = New Telerik.WinControls.UI.RadTreeNode()
        Dim RadTreeNode6 As Telerik.WinControls.UI.RadTreeNode = New Telerik.WinControls.UI.RadTreeNode()
        Dim RadTreeNode7 As Telerik.WinControls.UI.RadTreeNode = New Telerik.WinControls.UI.RadTreeNode()
        Dim RadTreeNode8 As Telerik.WinControls.UI.RadTreeNode = New Telerik.WinControls.UI.RadTreeNode()
        Dim RadTreeNode9 As Telerik.WinControls.UI.RadTreeNode = New Telerik.WinControls.UI.RadTreeNode()
        Dim RadTreeNode10 As Telerik.WinControls.UI.RadTreeNode = New Telerik.WinControls.UI.RadTreeNode()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RadFrmHome_vb))
        Me.RadDock1 = New Telerik.WinControls.UI.Docking.RadDock()
        Me.ToolWindow1 = New Telerik.WinControls.UI.Docking.ToolWindow()
        Me.RadTreeMenu = New Telerik.WinControls.UI.RadTreeView()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.RadTxtSearch = New Telerik.WinControls.UI.RadTextBox()
        Me.ToolTabStrip1 = New Telerik.WinControls.UI.Docking.ToolTabStrip()
        Me.DocumentContainer1 = New Telerik.WinControls.UI.Docking.DocumentContainer()
        CType(Me.RadDock1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadDock1.SuspendLayout()
        Me.ToolWindow1.SuspendLayout()
        CType(Me.RadTreeMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTxtSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToolTabStrip1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolTabStrip1.SuspendLayout()
        CType(Me.DocumentContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadDock1
        '
        Me.RadDock1.ActiveWindow = Me.ToolWindow1
        Me.RadDock1.AutoDetectMdiChildren = True
        Me.RadDock1.CausesValidation = False
        Me.RadDock1.Controls.Add(Me.ToolTabStrip1)
        Me.RadDock1.Controls.Add(Me.DocumentContainer1)
        Me.RadDock1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadDock1.IsCleanUpTarget = True
        Me.RadDock1.Location = New System.Drawing.Point(0, 0)
        Me.RadDock1.MainDocumentContainer = Me.DocumentContainer1
        Me.RadDock1.Name = "RadDock1"
        Me.RadDock1.Padding = New System.Windows.Forms.Padding(0)
        '
        '
        '
        Me.RadDock1.RootElement.MinSize = New System.Drawing.Size(25, 25)
        Me.RadDock1.Size = New System.Drawing.Size(784, 569)
        Me.RadDock1.SplitterWidth = 8
        Me.RadDock1.TabIndex = 1
        Me.RadDock1.TabStop = False
        '
        'ToolWindow1
        '
        Me.ToolWindow1.Caption = Nothing
        Me.ToolWindow1.Controls.Add(Me.RadTreeMenu)
        Me.ToolWindow1.Controls.Add(Me.RadTxtSearch)
        Me.ToolWindow1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ToolWindow1.Location = New System.Drawing.Point(1, 22)
        Me.ToolWindow1.Name = "ToolWindow1"
        Me.ToolWindow1.PreviousDockState = Telerik.WinControls.UI.Docking.DockState.Docked
        Me.ToolWindow1.Size = New System.Drawing.Size(198, 545)
        Me.ToolWindow1.Text = "toolWindow1"
        '
        'RadTreeMenu
        '
        Me.RadTreeMenu.BackColor = System.Drawing.Color.White
        Me.RadTreeMenu.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadTreeMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadTreeMenu.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.RadTreeMenu.ForeColor = System.Drawing.Color.Black
        Me.RadTreeMenu.ImageList = Me.ImageList1
        Me.RadTreeMenu.ItemHeight = 28
        Me.RadTreeMenu.LineColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.RadTreeMenu.LineStyle = Telerik.WinControls.UI.TreeLineStyle.Dash
        Me.RadTreeMenu.LineWidth = 2.0!
        Me.RadTreeMenu.Location = New System.Drawing.Point(0, 20)
        Me.RadTreeMenu.Name = "RadTreeMenu"
        RadTreeNode1.Image = CType(resources.GetObject("RadTreeNode1.Image"), System.Drawing.Image)
        RadTreeNode1.ImageKey = "dash24.png"
        RadTreeNode1.Name = "NodeDASHBOARD"
        RadTreeNode1.Text = "DASHBOARD"
        RadTreeNode2.Expanded = True
        RadTreeNode2.Image = CType(resources.GetObject("RadTreeNode2.Image"), System.Drawing.Image)
        RadTreeNode2.ImageKey = "app124.png"
        RadTreeNode2.Name = "NodeMASTERS"
        RadTreeNode3.Image = CType(resources.GetObject("RadTreeNode3.Image"), System.Drawing.Image)
        RadTreeNode3.ImageKey = "Supplier24.png"
        RadTreeNode3.Name = "NodeVENDORS"
        RadTreeNode3.Text = "VENDORS"
        RadTreeNode4.Image = CType(resources.GetObject("RadTreeNode4.Image"), System.Drawing.Image)
        RadTreeNode4.ImageKey = "Customer24.png"
        RadTreeNode4.Name = "NodeCUSTOMERS"
        RadTreeNode4.Text = "CUSTOMERS"
        RadTreeNode5.Image = CType(resources.GetObject("RadTreeNode5.Image"), System.Drawing.Image)
        RadTreeNode5.ImageKey = "ship24.png"
        RadTreeNode5.Name = "NodeCHARGES"
        RadTreeNode5.Text = "CHARGES"
        RadTreeNode6.Image = CType(resources.GetObject("RadTreeNode6.Image"), System.Drawing.Image)
        RadTreeNode6.ImageKey = "uom24.png"
        RadTreeNode6.Name = "NodeUOM"
        RadTreeNode6.Text = "UNITS MASTER"
        RadTreeNode2.Nodes.AddRange(New Telerik.WinControls.UI.RadTreeNode() {RadTreeNode3, RadTreeNode4, RadTreeNode5, RadTreeNode6})
        RadTreeNode2.Text = "MASTERS"
        RadTreeNode7.Expanded = True
        RadTreeNode7.Image = CType(resources.GetObject("RadTreeNode7.Image"), System.Drawing.Image)
        RadTreeNode7.ImageKey = "actions24.png"
        RadTreeNode7.Name = "NodeTRANSACTIONS"
        RadTreeNode8.Image = CType(resources.GetObject("RadTreeNode8.Image"), System.Drawing.Image)
        RadTreeNode8.ImageKey = "Inv24.png"
        RadTreeNode8.Name = "NodeSupplierInvoice"
        RadTreeNode8.Text = "SUPPLIER INVOICE"
        RadTreeNode9.Image = CType(resources.GetObject("RadTreeNode9.Image"), System.Drawing.Image)
        RadTreeNode9.ImageKey = "waybill24.png"
        RadTreeNode9.Name = "NodeWAYBILLENTRY"
        RadTreeNode9.Text = "WAY BILL ENTRY"
        RadTreeNode10.Image = CType(resources.GetObject("RadTreeNode10.Image"), System.Drawing.Image)
        RadTreeNode10.ImageKey = "Inv24.png"
        RadTreeNode10.Name = "NodeVendorInvoices"
        RadTreeNode10.Text = "VENDOR INVOICES"
        RadTreeNode7.Nodes.AddRange(New Telerik.WinControls.UI.RadTreeNode() {RadTreeNode8, RadTreeNode9, RadTreeNode10})
        RadTreeNode7.Text = "TRANSACTIONS"
        Me.RadTreeMenu.Nodes.AddRange(New Telerik.WinControls.UI.RadTreeNode() {RadTreeNode1, RadTreeNode2, RadTreeNode7})
        Me.RadTreeMenu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadTreeMenu.ShowLines = True
        Me.RadTreeMenu.Size = New System.Drawing.Size(198, 525)
        Me.RadTreeMenu.SpacingBetweenNodes = -1
        Me.RadTreeMenu.TabIndex = 0
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "app124.png")
        Me.ImageList1.Images.SetKeyName(1, "dash24.png")
        Me.ImageList1.Images.SetKeyName(2, "Customer24.png")
        Me.ImageList1.Images.SetKeyName(3, "ship24.png")
        Me.ImageList1.Images.SetKeyName(4, "Supplier24.png")
        Me.ImageList1.Images.SetKeyName(5, "actions24.png")
        Me.ImageList1.Images.SetKeyName(6, "Inv24.png")
        Me.ImageList1.Images.SetKeyName(7, "uom24.png")
        Me.ImageList1.Images.SetKeyName(8, "waybill24.png")
        '
        'RadTxtSearch
        '
        Me.RadTxtSearch.Dock = System.Windows.Forms.DockStyle.Top
        Me.RadTxtSearch.Location = New System.Drawing.Point(0, 0)
        Me.RadTxtSearch.Name = "RadTxtSearch"
        Me.RadTxtSearch.Size = New System.Drawing.Size(198, 20)
        Me.RadTxtSearch.TabIndex = 1
        '
        'ToolTabStrip1
        '
        Me.ToolTabStrip1.CausesValidation = False
        Me.ToolTabStrip1.Controls.Add(Me.ToolWindow1)
        Me.ToolTabStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolTabStrip1.Name = "ToolTabStrip1"
        '
        '
        '
        Me.ToolTabStrip1.RootElement.MinSize = New System.Drawing.Size(25, 25)
        Me.ToolTabStrip1.SelectedIndex = 0
        Me.ToolTabStrip1.Size = New System.Drawing.Size(200, 569)
        Me.ToolTabStrip1.TabIndex = 1
        Me.ToolTabStrip1.TabStop = False
        '
        'DocumentContainer1
        '
        Me.DocumentContainer1.Name = "DocumentContainer1"
        Me.DocumentContainer1.Padding = New System.Windows.Forms.Padding(0)
        '
        '
        '
        Me.DocumentContainer1.RootElement.MinSize = New System.Drawing.Size(25, 25)
        Me.DocumentContainer1.SizeInfo.SizeMode = CType((Telerik.WinControls.UI.Docking.SplitPanelSizeMode.Fill Or Telerik.WinControls.UI.Docking.SplitPanelSizeMode.Absolute), Telerik.WinControls.UI.Docking.SplitPanelSizeMode)
        Me.DocumentContainer1.SplitterWidth = 8
        Me.DocumentContainer1.TabIndex = 2
        '
        'RadFrmHome_vb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 569)
        Me.Controls.Add(Me.RadDock1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "RadFrmHome_vb"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GarvaVan"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RadDock1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadDock1.ResumeLayout(False)
        Me.ToolWindow1.ResumeLayout(False)
        Me.ToolWindow1.PerformLayout()
        CType(Me.RadTreeMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTxtSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToolTabStrip1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolTabStrip1.ResumeLayout(False)
        CType(Me.DocumentContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RadDock1 As Telerik.WinControls.UI.Docking.RadDock
    Friend WithEvents ToolWindow1 As Telerik.WinControls.UI.Docking.ToolWindow
    Friend WithEvents RadTreeMenu As Telerik.WinControls.UI.RadTreeView
    Friend WithEvents RadTxtSearch As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents ToolTabStrip1 As Telerik.WinControls.UI.Docking.ToolTabStrip
    Friend WithEvents DocumentContainer1 As Telerik.WinControls.UI.Docking.DocumentContainer
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
End Class
