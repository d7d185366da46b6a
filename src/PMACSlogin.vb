''' <summary>
''' Checks a user name and password against two fixed accounts and stores the outcome in the shared
''' LoginType. PasswordValidation sets LoginType to 1, 2 or 0 and returns it. btnOK_Click turns 0
''' into an error message, and 1 or 2 into DialogResult.OK after a five-second progress display.
''' Cancel returns DialogResult.Cancel.
''' </summary>
Public Class PMACSlogin

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If txtUserName.Text.Length = 0 Then
            MsgBox("You must enter a user name", 48)
            txtUserName.Focus()
        ElseIf txtPassword.Text.Length = 0 Then
            MsgBox("You must enter a password", 48)
            txtPassword.Focus()

        ElseIf Me.PasswordValidation(txtUserName.Text, txtPassword.Text) = 0 Then
            MsgBox("User name/password invalid", 48)
            txtUserName.Focus()

        ElseIf Me.PasswordValidation(txtUserName.Text, txtPassword.Text) = 1 Then
            Panel1.Visible = True
            Dim a As Double
            ' Timer counts seconds since midnight. The loop spins for five seconds and raises the
            ' bar 20 per second, so 2.5 seconds elapsed gives 50.
            a = Microsoft.VisualBasic.Timer
            While Microsoft.VisualBasic.Timer - a < 5
                ProgressBar1.Value = (Microsoft.VisualBasic.Timer - a) * 20
            End While
            ' Setting DialogResult closes a form shown with ShowDialog and returns OK to the
            ' caller.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ElseIf Me.PasswordValidation(txtUserName.Text, txtPassword.Text) = 2 Then
            Panel1.Visible = True
            Dim a As Double
            a = Microsoft.VisualBasic.Timer
            While Microsoft.VisualBasic.Timer - a < 5
                ProgressBar1.Value = (Microsoft.VisualBasic.Timer - a) * 20
            End While
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If
    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Private Function PasswordValidation(ByVal user_name As String, ByVal password As String) As Integer
        If user_name = "1" And password = "<watchstander-password>" Then
            LoginType = 1 'watchstander login
        ElseIf user_name = "remote" And password = "<remote-password>" Then
            LoginType = 2 ' remote user log in
        Else
            LoginType = 0
        End If
        Return LoginType
    End Function

End Class
