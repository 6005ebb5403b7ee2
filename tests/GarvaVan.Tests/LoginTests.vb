''' <summary>
''' Drives the login form on a fresh UI thread and database for each test. It checks that the form
''' lists the users, and that the right password hides login, opens home and records the user's ID.
''' It checks that an empty or wrong password keeps login open, and that Cancel disposes the form.
''' The last test checks password encoding without the UI: encoding then decoding gives back the
''' trimmed text, and the result equals the value stored for the seeded admin user.
''' </summary>
Public Class LoginTests
    Inherits ProgramTest

    <Fact>
    Public Sub Start_opens_the_login_form_listing_the_users()
        OnUiThread(Sub()
                       Dim login = Forms.RadFrmLogin_vb
                       Dim systemFormat As Object = Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", Nothing)
                       login.Show()
                       Assert.True(login.Visible)
                       ' OnUiThread sets en-US, whose short date puts the month first, so this
                       ' passes only if the login form has switched the thread's short date format
                       ' to day/abbreviated month/year.
                       Assert.Equal("16/Dec/2026", New Date(2026, 12, 16).ToShortDateString())
                       ' The user's own short-date setting, read before Show, must be unchanged,
                       ' so the format change stays inside the program.
                       Assert.Equal(systemFormat, Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", Nothing))
                       Dim users As String() = Rows("select User_Name from tbl_UserMaster").Select(Function(r) CStr(r(0))).ToArray()
                       ' Both sides are sorted before comparing, so the drop-down's order doesn't
                       ' matter, but a missing or extra user fails.
                       Assert.Equal(users.OrderBy(Function(u) u), Items(login.radDrpLst_Username).OrderBy(Function(u) u))
                   End Sub)
    End Sub

    <Fact>
    Public Sub Login_with_the_right_password_hides_login_and_opens_home()
        OnUiThread(Sub()
                       Dim login = Forms.RadFrmLogin_vb
                       login.Show()
                       Pick(login.radDrpLst_Username, "admin")
                       login.radtxtPassword.Text = "admin"
                       ' loginShown starts True so that, if the scheduled check never runs, the
                       ' assertion that login is hidden fails instead of passing by default.
                       Dim homeShown As Boolean, loginShown As Boolean = True
                       ' Scheduled before the click because the asserts need it to have run by the
                       ' time the click returns; it fires from the message loop during the click,
                       ' records what is visible and closes home so the click can finish.
                       Later(Sub()
                                 homeShown = Forms.RadFrmHome_vb.Visible
                                 loginShown = login.Visible
                                 Forms.RadFrmHome_vb.Close()
                             End Sub)
                       login.radBtn_Login.PerformClick()
                       Assert.True(homeShown)
                       Assert.False(loginShown)
                       ' A correct login sets the admin's seeded ID and shows no message box.
                       Assert.Equal("USR1", Current_UserID)
                       Assert.Empty(Messages)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Login_with_an_empty_or_wrong_password_stays_on_login()
        OnUiThread(Sub()
                       Dim login = Forms.RadFrmLogin_vb
                       login.Show()
                       Pick(login.radDrpLst_Username, "admin")
                       ' Closes any home form that opens, so a wrongly opened one cannot keep a
                       ' click from returning.
                       Later(Sub() Application.OpenForms.OfType(Of RadFrmHome_vb)().ToList().ForEach(Sub(home) home.Close()))
                       login.radBtn_Login.PerformClick()
                       Assert.Equal({"Please Enter a Password"}, Messages)

                       login.radtxtPassword.Text = "wrong"
                       login.radBtn_Login.PerformClick()
                       ' Still only the empty-password message: the wrong password added no second
                       ' message box.
                       Assert.Single(Messages)
                       Assert.True(login.Visible)
                       Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(f) TypeOf f Is RadFrmHome_vb)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Cancel_closes_the_login_form()
        OnUiThread(Sub()
                       Dim login = Forms.RadFrmLogin_vb
                       login.Show()
                       login.radBtn_Cancel.PerformClick()
                       Assert.True(login.IsDisposed)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Passwords_are_stored_encoded_and_read_back()
        Dim stored As String = EncryptedPwd(" admin ")
        Assert.NotEqual("admin", stored)
        Assert.Equal("admin", DecryptPasswordUser(stored))
        ' The stored admin value equals a fresh encoding, so the same text gives the same stored
        ' form.
        Assert.Equal(stored, CStr(Rows("select User_Pwd from tbl_UserMaster where User_Name = 'admin'")(0)(0)))
    End Sub
End Class
