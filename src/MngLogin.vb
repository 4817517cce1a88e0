''' <summary>
''' The main form: signs a user in against Users.csv in the program's folder, showing the wait window
''' while it reads it, and keeps the signed-in user's name and grant in My.Settings.
''' </summary>
Public Class MngLogin

    Private Sub btnLogin_Click(sender As Object, e As EventArgs) Handles btnLogin.Click
        If txtUsername.Text = "" OrElse txtPassword.Text = "" Then
            lblMessage.Text = "Please enter your user name and password."
            Return
        End If
        Dim grant As String = Nothing
        Darwaiting.Show()
        Application.DoEvents()
        Try
            For Each line As String In IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Users.csv")).Skip(1)
                Dim fields As String() = line.Split(","c)
                If fields.Length = 3 AndAlso fields(0) = txtUsername.Text AndAlso fields(1) = txtPassword.Text Then
                    grant = fields(2)
                    Exit For
                End If
            Next
        Finally
            Darwaiting.Close()
        End Try
        If grant Is Nothing Then
            lblMessage.Text = "Wrong user name or password."
            txtPassword.Clear()
        Else
            My.Settings.Username = txtUsername.Text
            My.Settings.Grant = grant
            lblMessage.Text = "Welcome, " & txtUsername.Text & " (" & grant & ")."
        End If
    End Sub
End Class
