Imports System.Linq
Imports System.Reflection
Imports Janus.Windows.GridEX

' Gestione descrizioni (frmDesvar): the DesVar rows in the grid, edited and saved with Salva or Esci.
Public Class DesvarTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts from a new database seeded
    ''' by the constructor.
    ''' </summary>
    Private ReadOnly db As String = TestDb.Nuovo()

    Public Sub New()
        ' Salvato orders by ID, so these three rows come back in this order and any row added
        ' through the grid comes after them.
        TestDb.Sql(db, "INSERT INTO DesVar (Tipo, Codice, Descrizione, sequenza) VALUES " &
                       "('UM', 'PZ', 'Pezzi', 1), ('UM', 'KG', 'Chilogrammi', 2), ('LI', 'EN', 'Inglese', 3)")
    End Sub

    ' What the database holds, one row "Tipo|Codice|Descrizione|sequenza" after another.
    Private Function Salvato() As String
        ' ItemArray values are joined with "|", so a NULL column would appear as an empty field.
        Return String.Join(";", TestDb.Sql(db, "SELECT Tipo, Codice, Descrizione, sequenza FROM DesVar ORDER BY ID").Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r.ItemArray)))
    End Function

    ' What the grid shows: the visible columns' titles, then each row's cells in the same form.
    Private Shared Function Mostrato(g As GridEX) As String
        ' Only visible columns are kept, in the order the user sees them, so the text matches what
        ' is shown on screen.
        Dim colonne = g.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList()
        ' The placeholder row for a new record is skipped; only real rows follow the header
        ' titles.
        Return String.Join(";", {String.Join("|", colonne.Select(Function(c) c.HeaderText))}.Concat(
            g.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Index <> g.NewRowIndex).Select(Function(r) String.Join("|", colonne.Select(Function(c) r.Cells(c.Index).Value)))))
    End Function

    ' Opens Gestione descrizioni as the main window does; the action works on the grid and the form.
    Private Shared Sub Apri(f As Finestre, azione As Action(Of GridEX, Form))
        ' The action is registered before the main window opens, so the timer in Finestre finds
        ' frmDesvar as soon as the button shows it.
        f.Su(Of frmDesvar)(Sub(frm) azione(CType(frm.Controls.Find("grdDesVar", True).Single(), GridEX), frm))
        ' DallaPrincipale shows the main window modally and returns only when it closes, so the
        ' whole action runs inside that call.
        f.DallaPrincipale(Sub(p) CType(p.Controls("cmdDescrizioni"), Button).PerformClick())
    End Sub

    Private Shared Sub Premi(frm As Form, bottone As String)
        CType(frm.Controls.Find(bottone, True).Single(), Button).PerformClick()
    End Sub

    ' Clicks a cell (row Nothing: the row for a new record) and types a value, leaving it in edit.
    Private Shared Sub Scrivi(g As GridEX, riga As Integer?, colonna As String, valore As String)
        g.CurrentCell = g.Rows(If(riga, g.NewRowIndex)).Cells(colonna)
        ' BeginEdit(True) selects the cell's text, so assigning Text replaces it instead of adding
        ' to it.
        g.BeginEdit(True)
        g.EditingControl.Text = valore
        ' Marking the cell dirty makes the typed text count as a change when the edit is
        ' committed, for example when the next Scrivi moves CurrentCell.
        g.NotifyCurrentCellDirty(True)
    End Sub

    ' Selects a row by its header and presses the Delete key.
    Private Shared Sub Elimina(g As GridEX, riga As Integer)
        g.ClearSelection()
        g.Rows(riga).Selected = True
        ' OnKeyDown is protected, so it is called by reflection; the grid then handles Delete on
        ' the selected row just as it would for a real key press.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {New KeyEventArgs(Keys.Delete)})
    End Sub

    <Fact>
    Public Sub LaFinestraMostraLeRigheDiDesVar()
        Dim testo As String = Nothing
        Using f As New Finestre()
            Apri(f, Sub(g, frm)
                        testo = Mostrato(g)
                        frm.Close()
                    End Sub)
        End Using
        Assert.Equal("Tipo|Codice|Descrizione|sequenza;UM|PZ|Pezzi|1;UM|KG|Chilogrammi|2;LI|EN|Inglese|3", testo)
    End Sub

    <Fact>
    Public Sub SalvaScriveAggiunteModificheEdEliminazioni()
        Dim aperta As Boolean
        Using f As New Finestre()
            Apri(f, Sub(g, frm)
                        Scrivi(g, 0, "Descrizione", "Pezzo")
                        Elimina(g, 1)
                        ' After KG is deleted, rows 0 and 1 are PZ and EN. Typing in the
                        ' new-record row makes the new record row 2, which the next three calls
                        ' fill in.
                        Scrivi(g, Nothing, "Tipo", "LI")
                        Scrivi(g, 2, "Codice", "DE")
                        Scrivi(g, 2, "Descrizione", "Tedesco")
                        Scrivi(g, 2, "sequenza", "4")
                        Premi(frm, "cmdSalva")
                        ' Read right after the click; the test expects a successful Salva to have
                        ' closed the window.
                        aperta = frm.Visible
                    End Sub)
            Assert.Equal({"Salvataggio effettuato."}, f.Testi)
        End Using
        Assert.False(aperta)
        Assert.Equal("UM|PZ|Pezzo|1;LI|EN|Inglese|3;LI|DE|Tedesco|4", Salvato())
    End Sub

    <Fact>
    Public Sub UnSalvataggioFallitoLasciaLaFinestraAperta()
        Dim aperta, apertaDopoEsci As Boolean, testo As String = Nothing
        Using f As New Finestre("OK", "Yes")
            Apri(f, Sub(g, frm)
                        Scrivi(g, 0, "Descrizione", "Pezzo")
                        ' Another writer changes the stored description after the grid loaded
                        ' 'Pezzi', so the save finds no row with the original values and reports a
                        ' concurrency error.
                        TestDb.Sql(db, "UPDATE DesVar SET Descrizione = 'Pezzi singoli' WHERE Codice = 'PZ'")
                        Premi(frm, "cmdSalva")
                        aperta = frm.Visible
                        ' Saving on Esci fails the same way: the window stays open too.
                        Premi(frm, "cmdEsci")
                        apertaDopoEsci = frm.Visible
                        testo = Mostrato(g)
                        frm.Close()
                    End Sub)
            ' The three boxes, in order: the failed Salva answered OK, Esci's question answered
            ' Yes, and the failed save on Esci.
            Assert.Equal(3, f.Testi.Count)
            Assert.Contains("Concurrency", f.Testi(0))
            Assert.Contains("Concurrency", f.Testi(2))
        End Using
        Assert.True(aperta)
        Assert.True(apertaDopoEsci)
        Assert.Contains("UM|PZ|Pezzo|1", testo)
        Assert.Equal("UM|PZ|Pezzi singoli|1;UM|KG|Chilogrammi|2;LI|EN|Inglese|3", Salvato())
    End Sub

    <Fact>
    Public Sub EsciChiedeSeSalvareLeModifiche()
        Dim domanda = "Hai effettuato delle modifiche.... salvo ?"
        Dim modifica = Sub(g As GridEX, frm As Form)
                           Scrivi(g, 0, "Descrizione", "Pezzo")
                           ' Moving the current cell commits the pending edit of row 0, so Esci
                           ' sees a change and asks its question.
                           g.CurrentCell = g.Rows(1).Cells("Tipo")
                           Premi(frm, "cmdEsci")
                       End Sub
        Using f As New Finestre("No")
            Apri(f, modifica)
            Assert.Equal({domanda}, f.Testi)
        End Using
        ' Answering No discards the edit: the database keeps its seeded rows.
        Assert.Equal("UM|PZ|Pezzi|1;UM|KG|Chilogrammi|2;LI|EN|Inglese|3", Salvato())
        Using f As New Finestre()
            ' With nothing edited, Esci closes without showing any box.
            Apri(f, Sub(g, frm) Premi(frm, "cmdEsci"))
            Assert.Empty(f.Testi)
        End Using
        Using f As New Finestre("Yes")
            Apri(f, modifica)
            Assert.Equal({domanda, "Salvataggio effettuato."}, f.Testi)
        End Using
        Assert.Equal("UM|PZ|Pezzo|1;UM|KG|Chilogrammi|2;LI|EN|Inglese|3", Salvato())
    End Sub
End Class
