' Stand-in for the report engine's report document, which cannot be had here: a report keeps the
' table given to SetDataSource and its subreports by name; a viewer shows them as plain text.
Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits Global.System.ComponentModel.Component

        Friend DataSource As Global.System.Data.DataTable
        Friend ReadOnly SubreportList As New Global.System.Collections.Generic.Dictionary(Of String, ReportDocument)

        ' A report made from the project's report class names its subreports here.
        Public Sub New(ByVal ParamArray subreportNames() As String)
            MyBase.New()
            For Each name As String In subreportNames
                SubreportList.Add(name, New ReportDocument())
            Next
        End Sub

        Public Sub SetDataSource(ByVal dataTable As Global.System.Data.DataTable)
            DataSource = dataTable
        End Sub

        Public ReadOnly Property Subreports(ByVal name As String) As ReportDocument
            Get
                Return SubreportList(name)
            End Get
        End Property

        ' The report reads only the tables given to it: it has no database of its own to verify.
        Public Sub VerifyDatabase()
        End Sub
    End Class

End Namespace
