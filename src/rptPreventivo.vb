' The quote report: the quote's data, and the quote's lines in its subreport rptRighePreventivo.
Public Class rptPreventivo
    Inherits Global.CrystalDecisions.CrystalReports.Engine.ReportDocument

    Public Sub New()
        MyBase.New("rptRighePreventivo")
    End Sub
End Class
