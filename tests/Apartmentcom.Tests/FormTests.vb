' The forms share one display and My.Settings: run the tests one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FormTests

    ''' <summary>
    ''' The same default instance that the app's My.Settings returns, so what MngLogin writes there
    ''' can be read back here.
    ''' </summary>
    Private Shared ReadOnly Settings As Global.Apartment.com.My.MySettings = Global.Apartment.com.My.MySettings.Default

    <Fact>
    Public Sub ApplicationOpensLoginAsMainFormAndEndsWhenItCloses()
        Dim app = Global.Apartment.com.My.MyProject.Application
        Dim mainForm As Form = Nothing
        ' Application.Idle first fires once the message loop started by app.Run has opened the
        ' main form. The handler unhooks itself before anything else so that later idle events do
        ' nothing, and closing OpenForms(0) is what lets Run return.
        Dim closeMainForm As EventHandler =
            Sub(sender, e)
                RemoveHandler Application.Idle, closeMainForm
                mainForm = app.OpenForms(0)
                mainForm.Close()
            End Sub
        AddHandler Application.Idle, closeMainForm
        app.Run(New String() {})
        ' The lambda captured mainForm, so the form is still reachable after Run has returned.
        Assert.IsType(Of MngLogin)(mainForm)
        Assert.True(mainForm.IsDisposed)
    End Sub

    <Fact>
    Public Sub WaitWindowShowsLoadingBorderlessWithRoundedCorners()
        Using waiting As New Darwaiting()
            waiting.Show()
            Assert.NotNull(waiting.PictureBox1.Image)
            Assert.Equal(FormBorderStyle.None, waiting.FormBorderStyle)
            Assert.False(waiting.Region.IsVisible(0, 0))
            Assert.True(waiting.Region.IsVisible(waiting.Width \ 2, waiting.Height \ 2))
        End Using
    End Sub

    ''' <summary>
    ''' Both settings are set to "before" so a test can tell whether the click overwrote them. The
    ''' form is shown because PerformClick raises Click only on a button that can be selected.
    ''' </summary>
    Private Shared Function SignIn(username As String, password As String) As MngLogin
        Settings.Username = "before"
        Settings.Grant = "before"
        Dim login As New MngLogin()
        login.Show()
        login.txtUsername.Text = username
        login.txtPassword.Text = password
        login.btnLogin.PerformClick()
        Return login
    End Function

    <Theory>
    <InlineData("admin", "Admin")>
    <InlineData("cashier", "Cashier")>
    Public Sub ShippedUserSignsInWithOwnGrant(username As String, grant As String)
        ' Shipped users sign in with their own name as the password. For example, "admin" should
        ' leave Username "admin", Grant "Admin" and the message "Welcome, admin (Admin).".
        Using login = SignIn(username, username)
            Assert.Equal(username, Settings.Username)
            Assert.Equal(grant, Settings.Grant)
            Assert.Equal("Welcome, " & username & " (" & grant & ").", login.lblMessage.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("cashier", "admin", "Wrong user name or password.")>
    <InlineData("admin", "", "Please enter your user name and password.")>
    Public Sub BadSignInSignsNobodyIn(username As String, password As String, message As String)
        ' The password box ends empty either way. A wrong password is cleared by btnLogin_Click,
        ' while an empty one returns before Users.csv is read and was already empty.
        Using login = SignIn(username, password)
            Assert.Equal(message, login.lblMessage.Text)
            Assert.Equal("", login.txtPassword.Text)
            Assert.Equal("before", Settings.Username)
            Assert.Equal("before", Settings.Grant)
        End Using
    End Sub
End Class
