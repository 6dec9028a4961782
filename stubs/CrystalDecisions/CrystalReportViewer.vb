' Stand-in for the report engine's viewer, which cannot be had here: it shows the report's data
' as plain text in a read-only box, each field of each row of the report's table (name: value),
' then the rows of each subreport under its name.
Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits Global.System.Windows.Forms.Control

        Private ReadOnly box As New Global.System.Windows.Forms.TextBox With {
            .Multiline = True, .ReadOnly = True, .WordWrap = False,
            .ScrollBars = Global.System.Windows.Forms.ScrollBars.Both,
            .Dock = Global.System.Windows.Forms.DockStyle.Fill}

        Public Property ActiveViewIndex As Integer
        Public Property ReportSource As Object

        Public Sub New()
            MyBase.New()
            Controls.Add(box)
        End Sub

        Public Property BorderStyle() As Global.System.Windows.Forms.BorderStyle
            Get
                Return box.BorderStyle
            End Get
            Set(ByVal value As Global.System.Windows.Forms.BorderStyle)
                box.BorderStyle = value
            End Set
        End Property

        Public Sub RefreshReport()
            Dim text As New Global.System.Text.StringBuilder()
            Dim report = TryCast(ReportSource, Global.CrystalDecisions.CrystalReports.Engine.ReportDocument)
            If report IsNot Nothing Then
                WriteRows(text, report.DataSource)
                For Each subreport In report.SubreportList
                    text.Append(subreport.Key).Append(vbCrLf).Append(vbCrLf)
                    WriteRows(text, subreport.Value.DataSource)
                Next
            End If
            box.Text = text.ToString()
        End Sub

        Private Shared Sub WriteRows(ByVal text As Global.System.Text.StringBuilder, ByVal table As Global.System.Data.DataTable)
            If table Is Nothing Then Return
            For Each row As Global.System.Data.DataRow In table.Rows
                For Each column As Global.System.Data.DataColumn In table.Columns
                    text.Append(column.ColumnName).Append(": ").Append(Global.System.Convert.ToString(row(column))).Append(vbCrLf)
                Next
                text.Append(vbCrLf)
            Next
        End Sub
    End Class

End Namespace
