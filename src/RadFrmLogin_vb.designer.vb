<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RadFrmLogin_vb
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RadFrmLogin_vb))
        Me.RadGrpLogin = New Telerik.WinControls.UI.RadGroupBox()
        Me.radlblmsg = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel()
        Me.radBtn_Cancel = New Telerik.WinControls.UI.RadButton()
        Me.RadLabel2 = New Telerik.WinControls.UI.RadLabel()
        Me.radBtn_Login = New Telerik.WinControls.UI.RadButton()
        Me.radDrpLst_Username = New Telerik.WinControls.UI.RadDropDownList()
        Me.radtxtPassword = New Telerik.WinControls.UI.RadTextBox()
        Me.Office2010BlueTheme1 = New Telerik.WinControls.Themes.Office2010BlueTheme()
        Me.RadPictureBox1 = New Telerik.WinControls.UI.RadPictureBox()
        CType(Me.RadGrpLogin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGrpLogin.SuspendLayout()
        CType(Me.radlblmsg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radBtn_Cancel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radBtn_Login, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radDrpLst_Username, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radtxtPassword, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadGrpLogin
        '
        Me.RadGrpLogin.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.RadGrpLogin.Controls.Add(Me.RadPictureBox1)
        Me.RadGrpLogin.Controls.Add(Me.radlblmsg)
        Me.RadGrpLogin.Controls.Add(Me.RadLabel1)
        Me.RadGrpLogin.Controls.Add(Me.radBtn_Cancel)
        Me.RadGrpLogin.Controls.Add(Me.RadLabel2)
        Me.RadGrpLogin.Controls.Add(Me.radBtn_Login)
        Me.RadGrpLogin.Controls.Add(Me.radDrpLst_Username)
        Me.RadGrpLogin.Controls.Add(Me.radtxtPassword)
        Me.RadGrpLogin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadGrpLogin.HeaderText = "Credentials"
        Me.RadGrpLogin.Location = New System.Drawing.Point(5, 5)
        Me.RadGrpLogin.Name = "RadGrpLogin"
        Me.RadGrpLogin.Size = New System.Drawing.Size(557, 193)
        Me.RadGrpLogin.TabIndex = 0
        Me.RadGrpLogin.Text = "Credentials"
        Me.RadGrpLogin.ThemeName = "Office2007Black"
        '
        'radlblmsg
        '
        Me.radlblmsg.ForeColor = System.Drawing.Color.Black
        Me.radlblmsg.Location = New System.Drawing.Point(223, 173)
        Me.radlblmsg.Name = "radlblmsg"
        Me.radlblmsg.Size = New System.Drawing.Size(53, 18)
        Me.radlblmsg.TabIndex = 6
        Me.radlblmsg.Text = "Password"
        Me.radlblmsg.Visible = False
        '
        'RadLabel1
        '
        Me.RadLabel1.Location = New System.Drawing.Point(240, 81)
        Me.RadLabel1.Name = "RadLabel1"
        Me.RadLabel1.Size = New System.Drawing.Size(56, 18)
        Me.RadLabel1.TabIndex = 3
        Me.RadLabel1.Text = "Username"
        '
        'radBtn_Cancel
        '
        Me.radBtn_Cancel.Location = New System.Drawing.Point(302, 141)
        Me.radBtn_Cancel.Name = "radBtn_Cancel"
        Me.radBtn_Cancel.Size = New System.Drawing.Size(107, 37)
        Me.radBtn_Cancel.TabIndex = 5
        Me.radBtn_Cancel.Text = "Cancel"
        '
        'RadLabel2
        '
        Me.RadLabel2.Location = New System.Drawing.Point(243, 112)
        Me.RadLabel2.Name = "RadLabel2"
        Me.RadLabel2.Size = New System.Drawing.Size(53, 18)
        Me.RadLabel2.TabIndex = 0
        Me.RadLabel2.Text = "Password"
        '
        'radBtn_Login
        '
        Me.radBtn_Login.Location = New System.Drawing.Point(436, 141)
        Me.radBtn_Login.Name = "radBtn_Login"
        Me.radBtn_Login.Size = New System.Drawing.Size(107, 37)
        Me.radBtn_Login.TabIndex = 2
        Me.radBtn_Login.Text = "Login"
        '
        'radDrpLst_Username
        '
        Me.radDrpLst_Username.DropDownAnimationEnabled = True
        Me.radDrpLst_Username.Location = New System.Drawing.Point(302, 81)
        Me.radDrpLst_Username.Name = "radDrpLst_Username"
        Me.radDrpLst_Username.Size = New System.Drawing.Size(241, 20)
        Me.radDrpLst_Username.TabIndex = 4
        '
        'radtxtPassword
        '
        Me.radtxtPassword.Location = New System.Drawing.Point(302, 111)
        Me.radtxtPassword.Name = "radtxtPassword"
        Me.radtxtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.radtxtPassword.Size = New System.Drawing.Size(241, 20)
        Me.radtxtPassword.TabIndex = 1
        '
        'RadPictureBox1
        '
        Me.RadPictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadPictureBox1.Image = CType(resources.GetObject("RadPictureBox1.Image"), System.Drawing.Image)
        Me.RadPictureBox1.Location = New System.Drawing.Point(2, 18)
        Me.RadPictureBox1.Name = "RadPictureBox1"
        Me.RadPictureBox1.Size = New System.Drawing.Size(215, 173)
        Me.RadPictureBox1.TabIndex = 7
        '
        'RadFrmLogin_vb
        '
        Me.AcceptButton = Me.radBtn_Login
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(567, 203)
        Me.Controls.Add(Me.RadGrpLogin)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "RadFrmLogin_vb"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GarvaVan Login"
        CType(Me.RadGrpLogin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGrpLogin.ResumeLayout(False)
        Me.RadGrpLogin.PerformLayout()
        CType(Me.radlblmsg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radBtn_Cancel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radBtn_Login, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radDrpLst_Username, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radtxtPassword, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RadGrpLogin As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents radlblmsg As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel1 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents radBtn_Cancel As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadLabel2 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents radBtn_Login As Telerik.WinControls.UI.RadButton
    Friend WithEvents radDrpLst_Username As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents radtxtPassword As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Office2010BlueTheme1 As Telerik.WinControls.Themes.Office2010BlueTheme
    Friend WithEvents RadPictureBox1 As Telerik.WinControls.UI.RadPictureBox
End Class
