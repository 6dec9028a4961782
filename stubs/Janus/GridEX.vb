' Stand-in for the grid control of a commercial control suite, which cannot be had here: a
' DataGridView that shows and edits the rows of its DataSource, with the columns its layout names.
Namespace Global.Janus.Windows.GridEX

    Public Class GridEX
        Inherits Global.System.Windows.Forms.DataGridView

        Public Property DesignTimeLayout As GridEXLayout

        ' Commits the cell still being edited, and the row it is in, to the bound table. The blank
        ' row for a new record (added to the list as soon as it is entered) is not committed.
        Public Sub UpdateData()
            EndEdit()
            If CurrentCellAddress.Y <> NewRowIndex Then BindingContext(DataSource, DataMember).EndCurrentEdit()
        End Sub

        ' A new record starts only from the row after the last record: while the list is filled, the
        ' grid can be moved onto that row before it has the rows of the records just added.
        Protected Overrides Sub OnUserAddedRow(ByVal e As Global.System.Windows.Forms.DataGridViewRowEventArgs)
            If NewRowIndex = BindingContext(DataSource, DataMember).Count Then MyBase.OnUserAddedRow(e)
        End Sub

        ' A cell typed in the new record's row adds that row to the table: the grid then moves on
        ' to a blank row for the next record.
        Protected Overrides Sub OnCellEndEdit(ByVal e As Global.System.Windows.Forms.DataGridViewCellEventArgs)
            If e.RowIndex = NewRowIndex Then BindingContext(DataSource, DataMember).EndCurrentEdit()
            MyBase.OnCellEndEdit(e)
        End Sub

        ' Shows only the columns the layout names, in its order.
        Protected Overrides Sub OnDataBindingComplete(ByVal e As Global.System.Windows.Forms.DataGridViewBindingCompleteEventArgs)
            If DesignTimeLayout IsNot Nothing AndAlso DesignTimeLayout.LayoutString IsNot Nothing Then
                Dim names = DesignTimeLayout.LayoutString.Split(","c)
                For Each column As Global.System.Windows.Forms.DataGridViewColumn In Columns
                    Dim position = Global.System.Array.IndexOf(names, column.DataPropertyName)
                    column.Visible = position >= 0
                    If position >= 0 Then column.DisplayIndex = position
                Next
            End If
            MyBase.OnDataBindingComplete(e)
        End Sub
    End Class

    ' The grid's layout: LayoutString names the columns to show, separated by commas.
    Public Class GridEXLayout
        Public Property LayoutString As String
    End Class

End Namespace
