Imports System.Linq
Imports PreventiviQuanoren.DBPreventiviPrivirioDataSetTableAdapters

' ClientiTableAdapter's Insert and short Update on a real database: both take one argument per
' column, so the arguments are built as arrays (in the order of the signatures) and passed by
' reflection.
Public Class ClientiTableAdapterTests

    ' The 54 column values of customer (1, "C001"): ragsoc and ragsoc2 ("") set, aliiva 20,
    ' sp_trasporto 12.5, everything else Nothing.
    Private Shared Function Cliente() As Object()
        Dim v(53) As Object
        v(0) = CShort(1) : v(1) = "C001" : v(2) = "Rossi Srl" : v(3) = ""
        v(26) = CShort(20) : v(35) = CSng(12.5)
        Return v
    End Function

    Private Shared Function Chiama(ta As ClientiTableAdapter, nome As String, args() As Object) As Integer
        Dim m = GetType(ClientiTableAdapter).GetMethods().Single(Function(x) x.Name = nome AndAlso x.GetParameters().Length = args.Length)
        Return CInt(m.Invoke(ta, args))
    End Function

    ' The short Update: the 52 new values (no key) followed by the 54 original ones.
    Private Shared Function Aggiorna(ta As ClientiTableAdapter, nuovi() As Object, originali() As Object) As Integer
        Return Chiama(ta, "Update", nuovi.Skip(2).Concat(originali).ToArray())
    End Function

    Private Shared Function Letto(db As String) As DataRow
        Dim t = TestDb.Sql(db, "SELECT * FROM Clienti")
        Assert.Equal(1, t.Rows.Count)
        Return t.Rows(0)
    End Function

    <Fact>
    Public Sub Insert_StoresCustomer_NothingAsNull_EmptyAsEmpty()
        Dim db = TestDb.Nuovo()
        Assert.Equal(1, Chiama(New ClientiTableAdapter(), "Insert", Cliente()))
        Dim r = Letto(db)
        Assert.Equal(1L, CLng(r("cli_ditta")))
        Assert.Equal("C001", r("cli_codice"))
        Assert.Equal("Rossi Srl", r("cli_ragsoc"))
        Assert.Equal("", r("cli_ragsoc2"))
        Assert.True(IsDBNull(r("cli_indirizzo")))
        Assert.True(IsDBNull(r("cli_eseiva")))
        Assert.Equal(20L, CLng(r("cli_aliiva")))
        Assert.Equal(12.5, CDbl(r("cli_sp_trasporto")))
    End Sub

    <Fact>
    Public Sub ShortUpdate_ChangesMatchingRow_ReturnsOne()
        Dim db = TestDb.Nuovo()
        Dim ta As New ClientiTableAdapter()
        Dim prima = Cliente()
        Chiama(ta, "Insert", prima)
        Dim dopo = Cliente()
        dopo(2) = "Bianchi Spa" : dopo(4) = "Via Roma 1" : dopo(26) = Nothing
        Assert.Equal(1, Aggiorna(ta, dopo, prima))
        Dim r = Letto(db)
        Assert.Equal("C001", r("cli_codice"))
        Assert.Equal("Bianchi Spa", r("cli_ragsoc"))
        Assert.Equal("Via Roma 1", r("cli_indirizzo"))
        Assert.True(IsDBNull(r("cli_aliiva")))
        Assert.Equal("", r("cli_ragsoc2"))
    End Sub

    <Fact>
    Public Sub ShortUpdate_StoredRowChangedMeanwhile_ReturnsZero()
        Dim db = TestDb.Nuovo()
        Dim ta As New ClientiTableAdapter()
        Dim prima = Cliente()
        Chiama(ta, "Insert", prima)
        ' Someone else fills the note that was NULL when the customer was read.
        TestDb.Sql(db, "UPDATE Clienti SET cli_note = 'altro' WHERE cli_codice = 'C001'")
        Dim dopo = Cliente()
        dopo(2) = "Bianchi Spa"
        Assert.Equal(0, Aggiorna(ta, dopo, prima))
        Dim r = Letto(db)
        Assert.Equal("Rossi Srl", r("cli_ragsoc"))
        Assert.Equal("altro", r("cli_note"))
    End Sub
End Class
