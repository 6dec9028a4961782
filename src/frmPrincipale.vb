Public Class frmPrincipale

    Private Sub cmdDescrizioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDescrizioni.Click
        Dim frm As New frmDesvar
        frm.ShowDialog()
    End Sub

    Private Sub cmdCambiaPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCambiaPassword.Click
        Dim frm As New frmCambiaPassword
        frm.avvia(My.User.Name)
    End Sub

    Private Sub cmdStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStampa.Click
        Dim frm As New frmStampa
        frm.stampa("rptPreventivo", CInt(numPreventivo.Value))
    End Sub
End Class
