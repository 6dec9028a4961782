Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient
Imports System.Data.OleDb
Public Class frmStampa

    ''' <summary>
    ''' Set by stampa before the form loads; the Load handler branches on tipo and puts codice into
    ''' both queries as the pre_id filter.
    ''' </summary>
    Dim tipo As String
    Dim codice As Integer
    Dim myReport As New ReportDocument

    ''' <summary>
    ''' Created with the form from the application setting; it is opened and closed only inside the
    ''' rptPreventivo branch of Load.
    ''' </summary>
    Dim connessione As New OleDbConnection(My.Settings.DBPreventiviPrivirioConnectionString)


    ''' <summary>
    ''' Both values must be stored before ShowDialog, because Load runs during ShowDialog and reads
    ''' them; the call blocks until the form closes.
    ''' </summary>
    Public Sub stampa(ByVal tipo As String, ByVal codice As Integer)
        Me.codice = codice
        Me.tipo = tipo
        Me.ShowDialog()
    End Sub


    Private Sub frmStampa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only "rptPreventivo" is handled, so any other tipo shows an empty viewer.
        Select Case tipo
            Case "rptPreventivo"
                myReport = rptPreventivo1
                connessione.Open()
                Dim cmd As OleDbCommand
                ' The LEFT JOIN keeps the quote header when no Clienti row matches, leaving
                ' cli_ragsoc empty.
                cmd = New OleDbCommand("SELECT Preventivi_locale.pre_id, Preventivi_locale.pre_idprec, Preventivi_locale.pre_id_rifest, Preventivi_locale.pre_accettato, Preventivi_locale.pre_dir, Preventivi_locale.pre_data, Preventivi_locale.pre_codcli, Clienti.cli_ragsoc, Preventivi_locale.pre_descrizione, Preventivi_locale.pre_notegenerali FROM Preventivi_locale LEFT JOIN Clienti ON Preventivi_locale.pre_codcli = Clienti.cli_codice WHERE Preventivi_locale.pre_id = " & codice, connessione)

                Dim adapterDati As New OleDbDataAdapter(cmd)
                Dim dtDati As New DataTable
                adapterDati.Fill(dtDati)
                myReport.SetDataSource(dtDati)


                Dim cmd2 As OleDbCommand
                cmd2 = New OleDbCommand("SELECT RighePreventivo.rigpre_id, RighePreventivo.pre_id, RighePreventivo.codart, Articoli.art_descri, RighePreventivo.qta FROM RighePreventivo LEFT JOIN Articoli ON RighePreventivo.codart=Articoli.art_codice WHERE RighePreventivo.pre_id = " & codice, connessione)

                Dim adapterRighe As New OleDbDataAdapter(cmd2)
                Dim dtRighe As New DataTable
                adapterRighe.Fill(dtRighe)
                ' The line rows feed the subreport named "rptRighePreventivo"; articles missing
                ' from Articoli still appear, without a description.
                myReport.Subreports("rptRighePreventivo").SetDataSource(dtRighe)

                Try
                    ' A verification error is only shown in a message box, and the report is still
                    ' displayed.
                    rptPreventivo1.VerifyDatabase()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

                ' The viewer source is set after both data sources are filled, so RefreshReport
                ' renders the loaded rows.
                CrystalReportViewer1.ReportSource = myReport
                CrystalReportViewer1.RefreshReport()

                connessione.Close()
        End Select

    End Sub
End Class
