Imports Telerik.WinControls.UI
Module TUBERModule
    Public ConnStr, Current_UserID, Current_CompanyID, Current_companyName, Current_UserName As String
    Public EditOn As Boolean
    ''' <summary>
    ''' Docks the child borderless to fill its parent. It attaches RadFrmHome_vb as the MDI parent
    ''' only when no MDI form name is passed.
    ''' </summary>
    Public Sub Load_ChildForms(ChildForm As Form, Optional _ControlName As String = "", Optional _ControlValue As String = "", Optional _MDIFormName As String = "")

        With ChildForm
            If _MDIFormName = "" Then
                .MdiParent = RadFrmHome_vb
            End If
            .FormBorderStyle = FormBorderStyle.None
            .Dock = DockStyle.Fill
            .StartPosition = FormStartPosition.Manual
            .WindowState = FormWindowState.Normal
            .BringToFront()
            .Show()
            .Focus()
            .Activate()
        End With

    End Sub
    ''' <summary>
    ''' Binds the first table of the query's DataSet. The combo is late-bound, so any control that
    ''' exposes DataSource, DisplayMember and ValueMember works.
    ''' </summary>
    Public Sub Load_Combo(combo As Object, Query As String, displaymember As String, valuemember As String)

        Dim _connection As SQLSERVER = New SQLSERVER

        Dim _Ds As DataSet = _connection.GetDataSet(Query)
        With combo
            .DataSource = _Ds.Tables(0)
            .DisplayMember = displaymember
            .ValueMember = valuemember

        End With

    End Sub
    ''' <summary>
    ''' Trims the text, then Base64-encodes its UTF-8 bytes. DecryptPasswordUser reverses this, but
    ''' it does not restore the trimmed spaces.
    ''' </summary>
    Public Function EncryptedPwd(ByVal StrText As String) As String
        Dim _Buffer() As Byte = System.Text.Encoding.UTF8.GetBytes(Trim(StrText))
        Dim EncryptedText As String
        EncryptedText = Convert.ToBase64String(_Buffer)
        Return EncryptedText

    End Function

    Public Function DecryptPasswordUser(ByVal sb64 As String) As String
        Dim Buffer() As Byte

        ' FromBase64String throws FormatException on input that is not valid Base64.
        Buffer = System.Convert.FromBase64String(sb64)
        DecryptPasswordUser = System.Text.Encoding.UTF8.GetString(Buffer)


    End Function
    Public Sub Clear_All(ByVal ctrl As Control)
        Dim ctlControl As Control
        ' Because the type checks are ElseIf, a control with children is recursed into but is not
        ' cleared itself.
        For Each ctlControl In ctrl.Controls
            If ctlControl.HasChildren Then
                Clear_All(ctlControl)
            ElseIf TypeOf ctlControl Is TextBox Then
                ctlControl.Text = ""
            ElseIf TypeOf ctlControl Is ComboBox Then
                ctlControl.Text = Nothing
            ElseIf TypeOf ctlControl Is DateTimePicker Then
                ' Date.Today is implicitly converted to text here.
                ctlControl.Text = Date.Today
            ElseIf TypeOf ctlControl Is PictureBox Then
                ctlControl.BackgroundImage = My.Resources.NoPhoto
            End If
        Next ctlControl
    End Sub
    ''' <summary>
    ''' Returns False at the first empty field. In VB a Nothing string equals "", so it counts as
    ''' empty too. With no arguments it returns True.
    ''' </summary>
    Public Function IsAllFieldsEntered(ParamArray _fields As String()) As Boolean
        For Each field As String In _fields
            If field = "" Then Return False
        Next
        Return True
    End Function


End Module
