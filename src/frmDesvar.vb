''' <summary>
''' Lets the user edit the DesVar table in a grid and save it to the database. Loading fills the
''' table through the table adapter. Saving and exiting both call the grid's UpdateData, write the
''' table with the adapter, then accept changes. Exit asks to save only when the dataset reports
''' changes.
''' </summary>
Public Class frmDesvar

    Private Sub frmDesvar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DesVarTableAdapter.Fill(Me.DBPreventiviPrivirioDataSet.DesVar)

    End Sub

    Private Sub cmdSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalva.Click
        Try
            grdDesVar.UpdateData()
            DesVarTableAdapter.Update(Me.DBPreventiviPrivirioDataSet.DesVar)
            ' Marks every row unchanged after the write, so HasChanges turns false and exit will
            ' not ask again.
            Me.DBPreventiviPrivirioDataSet.DesVar.AcceptChanges()
            MsgBox("Salvataggio effettuato.", MsgBoxStyle.Information)
            Me.Close()
        Catch ex As Exception
            ' On failure Close is skipped, so the form stays open with the edits kept.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdEsci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEsci.Click
        ' HasChanges covers every table in the dataset, not only DesVar.
        If Me.DBPreventiviPrivirioDataSet.HasChanges Then
            If MsgBox("Hai effettuato delle modifiche.... salvo ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    grdDesVar.UpdateData()
                    DesVarTableAdapter.Update(Me.DBPreventiviPrivirioDataSet.DesVar)
                    Me.DBPreventiviPrivirioDataSet.DesVar.AcceptChanges()
                    MsgBox("Salvataggio effettuato.", MsgBoxStyle.Information)
                Catch ex As Exception
                    ' The window stays open with the edits kept for another try.
                    MsgBox(ex.Message)
                    Exit Sub
                End Try
            End If
        End If
        ' Runs when saving is done or declined; declined edits are discarded.
        Me.Close()
    End Sub
End Class
