Namespace My

    Partial Friend Class MyApplication

        ' Il login precede la finestra principale: Annulla termina il programma.
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            Using frm As New frmLogin
                e.Cancel = frm.ShowDialog() <> DialogResult.OK
            End Using
        End Sub
    End Class
End Namespace
