Public Class Form1

    ' The accepted sign-in pair.
    Private Const username As String = "admin"
    Private Const password As String = "trofida"

    ''' <summary>
    ''' Form2_Load hides this window only the first time, so a sign-in after Log Off hides it here.
    ''' </summary>
    Private Sub btnlogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlogin.Click
        If txtusername.Text = "" Or txtpassword.Text = "" Then
            lblmessage.Text = "Please enter your user name and password."
        ElseIf txtusername.Text <> username Or txtpassword.Text <> password Then
            lblmessage.Text = "Wrong user name or password."
        Else
            lblmessage.Text = ""
            txtpassword.Clear()
            Form2.Show()
            Me.Hide()
        End If
    End Sub
End Class
