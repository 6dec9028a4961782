''' <summary>
''' Checks the typed login and password through SampleIPrincipal: on success sets it as the current
''' user and closes with OK, otherwise shows an error.
''' </summary>
Public Class frmLogin

    Private Sub OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK.Click

        Dim IP As New SampleIPrincipal(txtLogin.Text, txtPassword.Text)

        If Not IP.Identity.IsAuthenticated Then
            MsgBox("Login o Password sbagliata!")
        Else
            My.User.CurrentPrincipal = IP
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If

    End Sub
End Class
