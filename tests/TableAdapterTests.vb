Imports System.IO
Imports System.Reflection
Imports PreventiviQuanoren.DBPreventiviPrivirioDataSetTableAdapters

' The typed TableAdapters (Fill, Update) and TableAdapterManager.UpdateAll on a real database.
Public Class TableAdapterTests

    Private Shared ReadOnly Tabelle() As String = {"Operatori", "Lingue", "NumeroCopie", "TipoOre", "TipoDocumento",
        "TipoServizio", "SupportoFinaleDocumento", "cpg", "ppg", "cpt", "Preventivi_locale", "RighePreventivo",
        "Traduzioni", "MaterialeFornito", "FormatoFile", "DesVar"}

    Private Shared Function Adattatore(tabella As String) As Object
        Dim tipo = GetType(TableAdapterManager)
        Return Activator.CreateInstance(tipo.Assembly.GetType(tipo.Namespace & "." & tabella & "TableAdapter"))
    End Function

    ' A sample value of the column's type, a different one for each n.
    Private Shared Function Valore(c As DataColumn, n As Integer) As Object
        Select Case c.DataType
            Case GetType(String) : Return "v" & n
            Case GetType(Integer) : Return n * 10 + 1
            Case GetType(Single) : Return n + 0.25F
            Case GetType(Boolean) : Return n Mod 2 = 0
            Case GetType(Date) : Return New Date(2024, 1, n, 9, 30, 0)
        End Select
        Throw New NotSupportedException(c.DataType.Name)
    End Function

    ' Fills every column but the autonumber; with soloChiave only a key that is no autonumber.
    Private Shared Sub Imposta(r As DataRow, n As Integer, soloChiave As Boolean)
        For Each c As DataColumn In r.Table.Columns
            If Not c.AutoIncrement AndAlso (Not soloChiave OrElse Not c.AllowDBNull) Then r(c) = Valore(c, n)
        Next
    End Sub

    Private Shared Sub Confronta(atteso As DataRow, letto As DataRow)
        For Each c As DataColumn In atteso.Table.Columns
            If c.AutoIncrement Then Continue For
            Assert.True(Object.Equals(atteso(c.ColumnName), letto(c.ColumnName)),
                        c.Table.TableName & "." & c.ColumnName & ": " & atteso(c.ColumnName).ToString() & " <> " & letto(c.ColumnName).ToString())
        Next
    End Sub

    Private Shared Function Leggi(tabella As String, ta As Object) As DataTable
        Dim t = New DBPreventiviPrivirioDataSet().Tables(tabella)
        ta.Fill(t)
        Return t
    End Function

    ' Each adapter, each on a new database: a full row and a row of nulls are inserted and read back
    ' by a new adapter, which then saves a change to every column of the first and deletes the second
    ' (the concurrency checks meet values and nulls).
    <Fact>
    Public Sub EveryAdapter_SavesAddedChangedAndDeletedRows_ThatFillReadsBack()
        For Each nome In Tabelle
            TestDb.Nuovo()
            Dim t = New DBPreventiviPrivirioDataSet().Tables(nome)
            For n = 1 To 2
                Dim r = t.NewRow()
                Imposta(r, n, n = 2)
                t.Rows.Add(r)
            Next
            Assert.Equal(2, CInt(Adattatore(nome).Update(t)))

            Dim ta = Adattatore(nome)
            Dim letta = Leggi(nome, ta)
            Assert.Equal(2, letta.Rows.Count)
            Confronta(t.Rows(0), letta.Rows(0))
            Confronta(t.Rows(1), letta.Rows(1))

            Imposta(letta.Rows(0), 3, False)
            letta.Rows(1).Delete()
            Assert.Equal(2, CInt(ta.Update(letta)))
            Dim riletta = Leggi(nome, Adattatore(nome))
            Assert.Equal(1, riletta.Rows.Count)
            Confronta(letta.Rows(0), riletta.Rows(0))
        Next
    End Sub

    ' As the database's relations would: no line without its quote, no quote deleted while it has lines.
    Private Shared Sub Relazioni(db As String)
        TestDb.Sql(db, "CREATE TRIGGER riga_orfana BEFORE INSERT ON RighePreventivo WHEN NOT EXISTS (SELECT 1 FROM Preventivi_locale WHERE pre_id = NEW.pre_id) BEGIN SELECT RAISE(ABORT, 'preventivo mancante'); END")
        TestDb.Sql(db, "CREATE TRIGGER preventivo_con_righe BEFORE DELETE ON Preventivi_locale WHEN EXISTS (SELECT 1 FROM RighePreventivo WHERE pre_id = OLD.pre_id) BEGIN SELECT RAISE(ABORT, 'righe presenti'); END")
    End Sub

    Private Shared Function Preventivo(ds As DBPreventiviPrivirioDataSet, referente As String) As DBPreventiviPrivirioDataSet.Preventivi_localeRow
        Dim p = ds.Preventivi_locale.NewPreventivi_localeRow()
        p.pre_referente = referente
        ds.Preventivi_locale.AddPreventivi_localeRow(p)
        Return p
    End Function

    Private Shared Function Gestore() As TableAdapterManager
        Return New TableAdapterManager() With {.Preventivi_localeTableAdapter = New Preventivi_localeTableAdapter(),
            .RighePreventivoTableAdapter = New RighePreventivoTableAdapter(), .OperatoriTableAdapter = New OperatoriTableAdapter(),
            .DesVarTableAdapter = New DesVarTableAdapter()}
    End Function

    <Fact>
    Public Sub UpdateAll_InsertsQuoteWithItsLines_ThenDeletesLinesBeforeTheirQuote()
        Dim db = TestDb.Nuovo()
        Relazioni(db)
        Dim ds As New DBPreventiviPrivirioDataSet()
        Dim a = Preventivo(ds, "A")
        Dim b = Preventivo(ds, "B")
        ds.RighePreventivo.AddRighePreventivoRow(a, "ART1", 2)
        ds.RighePreventivo.AddRighePreventivoRow(a, "ART2", 3)
        Dim m = Gestore()
        Assert.Equal(4, m.UpdateAll(ds))
        Assert.False(ds.HasChanges())
        Assert.Equal(2, TestDb.Sql(db, "SELECT r.codart FROM RighePreventivo r JOIN Preventivi_locale p ON p.pre_id = r.pre_id WHERE p.pre_referente = 'A'").Rows.Count)

        b.pre_referente = "B2"
        For Each r In a.GetRighePreventivoRows()
            r.Delete()
        Next
        a.Delete()
        Assert.Equal(4, m.UpdateAll(ds))
        Assert.Equal(0, TestDb.Sql(db, "SELECT * FROM RighePreventivo").Rows.Count)
        Dim resto = TestDb.Sql(db, "SELECT pre_referente FROM Preventivi_locale")
        Assert.Equal(1, resto.Rows.Count)
        Assert.Equal("B2", resto.Rows(0)(0))
    End Sub

    ' The DataSet's rows with their states, original values and errors.
    Private Shared Function Stato(ds As DataSet) As String
        Dim w As New StringWriter()
        ds.WriteXml(w, XmlWriteMode.DiffGram)
        ' Merge makes new rows: their ids in the DiffGram change, their states and values must not.
        Return Text.RegularExpressions.Regex.Replace(w.ToString(), "diffgr:id=""\w+""", "")
    End Function

    ' The DesVar row is inserted before the Operatori one, whose key is taken: nothing stays saved,
    ' and the DataSet comes back as it was (states, values, no row errors).
    <Fact>
    Public Sub UpdateAll_WhenOneStatementFails_RollsBackAll_AndBackupRestoresTheDataSet()
        Dim db = TestDb.Nuovo()
        TestDb.Sql(db, "INSERT INTO Operatori (ope_sigla, Operatore) VALUES ('ABC', 'Esistente')")
        Dim ds As New DBPreventiviPrivirioDataSet()
        ds.DesVar.AddDesVarRow("T", "C", "D", 1)
        ds.Operatori.AddOperatoriRow("ABC", "Doppione")
        Dim prima = Stato(ds)
        Dim m = Gestore()
        m.BackupDataSetBeforeUpdate = True
        Assert.ThrowsAny(Of Exception)(Function() m.UpdateAll(ds))
        Assert.Equal(0, TestDb.Sql(db, "SELECT * FROM DesVar").Rows.Count)
        Assert.Equal("Esistente", TestDb.Sql(db, "SELECT Operatore FROM Operatori").Rows(0)(0))
        Assert.Equal(prima, Stato(ds))
        Assert.False(ds.HasErrors)
    End Sub

    <Fact>
    Public Sub UpdateAll_RefusesAdaptersOnDifferentConnectionStrings()
        TestDb.Nuovo()
        Dim altro As New DesVarTableAdapter()
        Dim p = GetType(DesVarTableAdapter).GetProperty("Connection", BindingFlags.NonPublic Or BindingFlags.Instance)
        p.SetValue(altro, Activator.CreateInstance(p.PropertyType, "Data Source=altro.mdb"))
        Dim m As New TableAdapterManager() With {.OperatoriTableAdapter = New OperatoriTableAdapter(), .DesVarTableAdapter = altro}
        Dim ds As New DBPreventiviPrivirioDataSet()
        ds.DesVar.AddDesVarRow("T", "C", "D", 1)
        Assert.Throws(Of ArgumentException)(Function() m.UpdateAll(ds))
    End Sub

    <Fact>
    Public Sub UpdateAll_NullDataSet_NoChanges_NoAdapter()
        Dim m As New TableAdapterManager()
        Assert.Throws(Of ArgumentNullException)(Function() m.UpdateAll(Nothing))
        Dim ds As New DBPreventiviPrivirioDataSet()
        Assert.Equal(0, m.UpdateAll(ds))
        ds.DesVar.AddDesVarRow("T", "C", "D", 1)
        Assert.Throws(Of ApplicationException)(Function() m.UpdateAll(ds))
    End Sub

    ' The self relation has pre_idprec as parent column and pre_id as child: a quote that names a
    ' previous one is its parent and is inserted first, whatever order the rows were added in.
    <Fact>
    Public Sub UpdateAll_InsertsSelfReferencingQuotes_ParentFirst()
        Dim db = TestDb.Nuovo()
        Dim ds As New DBPreventiviPrivirioDataSet()
        Dim vecchio = Preventivo(ds, "vecchio")
        Dim nuovo = Preventivo(ds, "nuovo")
        nuovo.pre_idprec = vecchio.pre_id
        Assert.Equal(2, Gestore().UpdateAll(ds))
        Dim t = TestDb.Sql(db, "SELECT pre_referente FROM Preventivi_locale ORDER BY pre_id")
        Assert.Equal("nuovo", t.Rows(0)(0))
        Assert.Equal("vecchio", t.Rows(1)(0))
    End Sub
End Class
