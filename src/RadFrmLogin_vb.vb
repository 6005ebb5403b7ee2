''' <summary>
''' Login form that fills the user list when it loads, then checks the selected user's stored
''' password against the typed one. On success it sets the current user and company values, hides
''' itself and opens the home form modally.
''' </summary>
Public Class RadFrmLogin_vb
    Private Sub RadFrmLogin_vb_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The short date format is set for this program's thread only, not for the user's system.
        Dim culture As System.Globalization.CultureInfo = System.Globalization.CultureInfo.CurrentCulture.Clone()
        culture.DateTimeFormat.ShortDatePattern = "dd/MMM/yyyy"
        System.Threading.Thread.CurrentThread.CurrentCulture = culture


        ' The list shows User_Name but holds User_ID as its value, which the password lookup
        ' reads.
        Load_Combo(radDrpLst_Username, "select User_ID,User_Name from tbl_UserMaster", "User_Name", "User_ID")
        radtxtPassword.Focus()
    End Sub

    Private Sub radBtn_Login_Click(sender As Object, e As EventArgs) Handles radBtn_Login.Click
        If Is_Login_True() = True Then

            Current_UserID = Trim(radDrpLst_Username.SelectedValue.ToString())
            Current_UserName = radDrpLst_Username.Text
            Current_CompanyID = "CMP10001"
            Current_companyName = "SAMPLE TRADING CO"
            Me.Hide()
            ' ShowDialog blocks until the home form closes, so this form stays hidden meanwhile.
            RadFrmHome_vb.ShowDialog()

        End If
    End Sub
    Private Function Is_Login_True() As Boolean
        Is_Login_True = False
        Try
            Dim pwd As String = ""
            Dim objDb As New SQLSERVER
            ' Single quotes are doubled so the ID can sit inside the SQL string literal.
            pwd = objDb._lookup("User_Pwd", "tbl_UserMaster", "User_ID = '" & Replace(Trim(radDrpLst_Username.SelectedValue), "'", "''") & "'")

            ' An empty stored password fails the login with no message.
            If pwd <> "" Then
                If radtxtPassword.Text <> "" Then
                    ' The stored value is decrypted before the comparison with the typed text.
                    If DecryptPasswordUser(pwd) = radtxtPassword.Text Then
                        Is_Login_True = True
                    Else
                        Is_Login_True = False
                    End If
                Else
                    MsgBox("Please Enter a Password", MsgBoxStyle.Critical)
                End If
            Else
                Is_Login_True = False
            End If
        Catch ex As Exception
            ' Any exception shows its message and leaves the result False.
            MsgBox(Err.Description)
        End Try
    End Function

    Private Sub radBtn_Cancel_Click(sender As Object, e As EventArgs) Handles radBtn_Cancel.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
