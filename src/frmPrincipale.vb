''' <summary>
''' Each button opens a form and disposes it afterwards: frmDesvar as a dialog, frmCambiaPassword
''' through avvia with the current user's name, frmStampa to print rptPreventivo for the typed quote
''' number.
''' </summary>
Public Class frmPrincipale

    Private Sub cmdDescrizioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDescrizioni.Click
        Using frm As New frmDesvar
            frm.ShowDialog()
        End Using
    End Sub

    Private Sub cmdCambiaPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCambiaPassword.Click
        Using frm As New frmCambiaPassword
            frm.avvia(My.User.Name)
        End Using
    End Sub

    Private Sub cmdStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStampa.Click
        Using frm As New frmStampa
            Dim numero As Integer
            ' Text that is not a whole number leaves numero at 0, and that value is still passed
            ' to stampa.
            Integer.TryParse(numPreventivo.Text, numero)
            frm.stampa("rptPreventivo", numero)
        End Using
    End Sub
End Class
