Imports System.ComponentModel
Imports System.Linq
Imports CrystalDecisions.Windows.Forms

' Stampa preventivo: frmStampa reads a quote and its lines with its own queries and gives them to
' rptPreventivo and its subreport; the viewer shows, as text, what the report was given.
Public Class StampaTests
    Private ReadOnly db As String = TestDb.Nuovo()

    ' A quote of a customer with two lines of two articles.
    Public Sub New()
        TestDb.Sql(db, "INSERT INTO Clienti (cli_ditta, cli_codice, cli_ragsoc) VALUES (1, 'C01', 'Rossi Srl')")
        TestDb.Sql(db, "INSERT INTO Articoli (art_ditta, art_codice, art_descri) VALUES (1, 'A1', 'Traduzione manuale'), (1, 'A2', 'Impaginazione')")
        TestDb.Sql(db, "INSERT INTO Preventivi_locale (pre_id, pre_data, pre_codcli, pre_descrizione, pre_notegenerali, pre_accettato, pre_dir) " &
                       "VALUES (7, '2024-03-15', 'C01', 'Manuale pressa', 'Consegna in 30 giorni', 1, 0)")
        TestDb.Sql(db, "INSERT INTO RighePreventivo (pre_id, codart, qta) VALUES (7, 'A1', 120), (7, 'A2', 4)")
    End Sub

    Private Shared Function Mostrato(viewer As CrystalReportViewer) As String
        Return viewer.Controls(0).Text
    End Function

    ' Stampa preventivo from the main window with the number typed over the field's selected text;
    ' returns what the window shows. (Under Xvfb with no window manager a shown window reports
    ' Normal, so the state asked for is read from a new one.)
    Private Shared Function Stampa(numero As String) As String
        Dim testo As String = Nothing
        Using f As New Finestre()
            f.Su(Of frmStampa)(Sub(frm)
                                   testo = Mostrato(frm.Controls.OfType(Of CrystalReportViewer)().Single())
                                   frm.Close()
                               End Sub)
            Using finestra As New frmStampa()
                Assert.Equal(FormWindowState.Maximized, finestra.WindowState)
            End Using
            f.DallaPrincipale(Sub(p)
                                  Dim campo = p.Controls("numPreventivo").Controls.OfType(Of TextBox)().Single()
                                  campo.SelectAll()
                                  campo.SelectedText = numero
                                  CType(p.Controls("cmdStampa"), Button).PerformClick()
                              End Sub)
            Assert.Empty(f.Testi)
        End Using
        Return testo
    End Function

    Private Shared Function Righe(ParamArray testi() As String) As String
        Return String.Join(vbCrLf, testi) & vbCrLf
    End Function

    <Fact>
    Public Sub StampaMostraIlPreventivoELeSueRighe()
        Dim testo = Stampa("7")
        Assert.Equal(Righe("pre_id: 7", "pre_idprec: ", "pre_id_rifest: ", "pre_accettato: True", "pre_dir: False",
                           "pre_data: " & New Date(2024, 3, 15).ToString(), "pre_codcli: C01", "cli_ragsoc: Rossi Srl",
                           "pre_descrizione: Manuale pressa", "pre_notegenerali: Consegna in 30 giorni", "",
                           "rptRighePreventivo", "",
                           "rigpre_id: 1", "pre_id: 7", "codart: A1", "art_descri: Traduzione manuale", "qta: 120", "",
                           "rigpre_id: 2", "pre_id: 7", "codart: A2", "art_descri: Impaginazione", "qta: 4", ""), testo)
    End Sub

    <Fact>
    Public Sub UnNumeroSenzaPreventivoOIlCampoVuotoDannoUnaStampaVuota()
        Assert.Equal(Righe("rptRighePreventivo", ""), Stampa("99"))
        Assert.Equal(Righe("rptRighePreventivo", ""), Stampa(""))
    End Sub

    <Fact>
    Public Sub CreateReportDaUnNuovoRptPreventivoCheRiceveIDati()
        Dim cache As New CachedrptPreventivo()
        Call New Container().Add(cache)
        Dim rpt = cache.CreateReport()
        Assert.IsType(Of rptPreventivo)(rpt)
        Assert.Same(cache.Site, rpt.Site)
        Assert.NotSame(rpt, cache.CreateReport())
        rpt.SetDataSource(TestDb.Sql(db, "SELECT pre_id, pre_descrizione FROM Preventivi_locale WHERE pre_id = 7"))
        rpt.Subreports("rptRighePreventivo").SetDataSource(TestDb.Sql(db, "SELECT codart, qta FROM RighePreventivo WHERE pre_id = 7"))
        Dim viewer As New CrystalReportViewer With {.ReportSource = rpt}
        viewer.RefreshReport()
        Assert.Equal(Righe("pre_id: 7", "pre_descrizione: Manuale pressa", "", "rptRighePreventivo", "",
                           "codart: A1", "qta: 120", "", "codart: A2", "qta: 4", ""), Mostrato(viewer))
    End Sub
End Class
