Imports System.IO
Imports System.Linq
Imports System.Runtime.Serialization.Formatters.Binary

' The typed DataSet on its own: schema, typed rows and relations, copies and serialization.
Public Class DataSetTests

    ''' <summary>
    ''' The fifteen relation names in the order the DataSet declares them. The new DataSet is
    ''' compared in this exact order, while VerificaTipizzato sorts both sides, so a round trip only
    ''' has to keep the same set of relations.
    ''' </summary>
    Private Shared ReadOnly Relazioni() As String = {
        "Preventivi_locale_Preventivi_locale", "Preventivi_locale_cpg", "Preventivi_locale_ppg",
        "Preventivi_locale_cpt", "Preventivi_locale_TipoDocumento", "Preventivi_locale_Clienti",
        "Preventivi_locale_TipoServizio", "RighePreventivo_Articoli", "Preventivi_locale_RighePreventivo",
        "Traduzioni_Lingue", "Traduzioni_Lingue1", "Preventivi_locale_Traduzioni",
        "MaterialeFornito_SupportoFinaleDocumento", "MaterialeFornito_FormatoFile", "Traduzioni_FormatoFile"}

    ' A quote with one line, an article, a customer and a translation.
    Private Shared Function Riempito() As DBPreventiviPrivirioDataSet
        ' Each Add…Row that takes a parent row fills the child's linking column from it. That is
        ' how the line, the article, the customer and the translation below all end up attached to
        ' quote p.
        Dim ds As New DBPreventiviPrivirioDataSet
        Dim p = ds.Preventivi_locale.AddPreventivi_localeRow(0, 0, #1/2/2024#, "C001", "Manuale", "", "", "", "AB", "CD", "EF", "", "MAN", "TRA", "", "", "", "", False, False, "", "", "", "", "")
        Dim r = ds.RighePreventivo.AddRighePreventivoRow(p, "ART1", 2.5F)
        ' The article gets the line r as its parent through RighePreventivo_Articoli, which is how
        ' riga.GetArticoliRows() finds it later.
        ds.Articoli.AddArticoliRow(1, r, "Articolo", "PZ")
        ' "C001" is never passed here: the relation Preventivi_locale_Clienti copies p's
        ' pre_codcli into cli_codice, so the customer's key becomes (1, "C001").
        ds.Clienti.AddClientiRow(1, p, "Rossi Srl", "", "Via Roma 1", "Milano", "20100", "MI", "IT", "", "", "", "", "", "", "", "", "", "", "C", "", "", "", "", "", "", 0, 0, "", 0, 0, 0, 0, "", "", 0, 0, 0, "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "")
        ' The two language codes become the parent values for Lingue through Traduzioni_Lingue
        ' ("IT") and Traduzioni_Lingue1 ("EN"), as RelationsFindRowsBothWays relies on.
        ds.Traduzioni.AddTraduzioniRow(p, "IT", "EN", "PDF")
        Return ds
    End Function

    ''' <summary>
    ''' Run on a DataSet read back from XML or deserialized: it must still hold typed tables, the
    ''' relations, key lookups and navigation between rows, not just the data.
    ''' </summary>
    Private Shared Sub VerificaTipizzato(ds As DBPreventiviPrivirioDataSet)
        Assert.Equal(18, ds.Tables.Count)
        Assert.Equal(Relazioni.OrderBy(Function(n) n), ds.Relations.Cast(Of DataRelation)().Select(Function(x) x.RelationName).OrderBy(Function(n) n))
        Assert.IsType(Of DBPreventiviPrivirioDataSet.ClientiDataTable)(ds.Tables("Clienti"))
        ' pre_id is read off the stored row rather than assumed, so the lookup goes through the
        ' primary key whatever value the row received.
        Dim p = ds.Preventivi_locale.FindBypre_id(ds.Preventivi_locale(0).pre_id)
        Assert.Equal("Manuale", p.pre_descrizione)
        Assert.Equal("ART1", p.GetRighePreventivoRows().Single().codart)
        Assert.Equal("Rossi Srl", ds.Clienti.FindBycli_dittacli_codice(1, "C001").cli_ragsoc)
    End Sub

    <Fact>
    Public Sub NewDataSetHoldsTablesColumnsKeysAndRelations()
        Dim ds As New DBPreventiviPrivirioDataSet
        Assert.Equal("DBPreventiviPrivirioDataSet", ds.DataSetName)
        Assert.Equal("http://tempuri.org/DBPreventiviPrivirioDataSet.xsd", ds.Namespace)
        ' Table order is asserted exactly, not as a set.
        Assert.Equal({"Clienti", "Operatori", "Lingue", "NumeroCopie", "TipoOre", "TipoDocumento", "TipoServizio",
                      "SupportoFinaleDocumento", "cpg", "ppg", "cpt", "Preventivi_locale", "RighePreventivo",
                      "Articoli", "Traduzioni", "MaterialeFornito", "FormatoFile", "DesVar"},
                     ds.Tables.Cast(Of DataTable)().Select(Function(t) t.TableName))
        Assert.Equal(Relazioni, ds.Relations.Cast(Of DataRelation)().Select(Function(x) x.RelationName))
        Assert.Equal(54, ds.Clienti.Columns.Count)
        Assert.Equal(GetType(Single), ds.Clienti.cli_sp_varieColumn.DataType)
        ' The customer key is composite, so FindBycli_dittacli_codice needs both the company
        ' number and the code.
        Assert.Equal({ds.Clienti.cli_dittaColumn, ds.Clienti.cli_codiceColumn}, ds.Clienti.PrimaryKey)
        Assert.Equal({ds.Preventivi_locale.pre_idColumn}, ds.Preventivi_locale.PrimaryKey)
        Dim rel = ds.Relations("Preventivi_locale_Clienti")
        ' Only pre_codcli joins to cli_codice, so cli_ditta plays no part in linking a customer to
        ' a quote.
        Assert.Same(ds.Preventivi_locale.pre_codcliColumn, rel.ParentColumns.Single())
        Assert.Same(ds.Clienti.cli_codiceColumn, rel.ChildColumns.Single())
        Assert.Same(ds.Preventivi_locale.pre_idprecColumn, ds.Relations("Preventivi_locale_Preventivi_locale").ParentColumns.Single())
        ' The relations carry no constraint: the referencing side holds no key.
        Assert.Empty(ds.Tables.Cast(Of DataTable)().SelectMany(Function(t) t.Constraints.OfType(Of ForeignKeyConstraint)()))
    End Sub

    <Fact>
    Public Sub TypedRowsAddFindAndReachEachOther()
        Dim ds = Riempito()
        Dim p = ds.Preventivi_locale(0)
        Dim riga = ds.RighePreventivo.FindByrigpre_id(ds.RighePreventivo(0).rigpre_id)
        Assert.Same(p, riga.Preventivi_localeRow)
        Assert.Same(riga, p.GetRighePreventivoRows().Single())
        Assert.Equal("Articolo", riga.GetArticoliRows().Single().art_descri)
        Dim cliente = ds.Clienti.FindBycli_dittacli_codice(1, "C001")
        Assert.Same(p, cliente.Preventivi_localeRow)
        Assert.Same(cliente, p.GetClientiRows().Single())
        ' Find returns Nothing instead of throwing when no row has the composite key; here the
        ' code matches but the company number 2 does not.
        Assert.Null(ds.Clienti.FindBycli_dittacli_codice(2, "C001"))
    End Sub

    <Fact>
    Public Sub NullsAndTypedEventsWork()
        Dim ds = Riempito()
        Dim cliente = ds.Clienti(0)
        Dim visti As New List(Of String)
        AddHandler ds.Clienti.ClientiRowChanging, Sub(s, e) visti.Add("changing " & e.Action.ToString())
        AddHandler ds.Clienti.ClientiRowChanged, Sub(s, e) visti.Add("changed " & e.Row.cli_codice)
        AddHandler ds.Clienti.ClientiRowDeleting, Sub(s, e) visti.Add("deleting")
        AddHandler ds.Clienti.ClientiRowDeleted, Sub(s, e) visti.Add("deleted")
        ' Riempito stored a value in cli_email rather than DBNull, so the check starts false.
        Assert.False(cliente.Iscli_emailNull())
        cliente.Setcli_emailNull()
        Assert.True(cliente.Iscli_emailNull())
        cliente.Delete()
        ' Setting the null raises one changing/changed pair with action Change; Delete then raises
        ' only deleting and deleted, in that order.
        Assert.Equal({"changing Change", "changed C001", "deleting", "deleted"}, visti)
    End Sub

    <Fact>
    Public Sub CloneKeepsTheTypedSchema()
        Dim ds = Riempito()
        ' Clone copies the schema without rows, and the result is still the typed class, so the
        ' cast holds.
        Dim copia = CType(ds.Clone(), DBPreventiviPrivirioDataSet)
        Assert.Equal(0, copia.Clienti.Count)
        Assert.Equal(54, copia.Clienti.Columns.Count)
        Assert.Equal(15, copia.Relations.Count)
        Dim p = copia.Preventivi_locale.AddPreventivi_localeRow(0, 0, Now, "X", "", "", "", "", "", "", "", "", "", "", "", "", "", "", True, False, "", "", "", "", "")
        ' Adding a line through the clone's typed method proves the relations were cloned and
        ' still link rows.
        copia.RighePreventivo.AddRighePreventivoRow(p, "A", 1)
        Assert.Single(p.GetRighePreventivoRows())
    End Sub

    <Fact>
    Public Sub XmlWithSchemaReadsBackTyped()
        Dim ds = Riempito()
        Dim testo As New StringWriter
        ' WriteSchema puts the schema ahead of the data, so ReadXml on an empty typed DataSet
        ' rebuilds rows into the typed tables.
        ds.WriteXml(testo, XmlWriteMode.WriteSchema)
        Dim letto As New DBPreventiviPrivirioDataSet
        letto.ReadXml(New StringReader(testo.ToString()))
        VerificaTipizzato(letto)
    End Sub

    ' Each way of the serialization constructor. Binary with the schema included is left out: under
    ' Mono a column with a MaxLength cannot be written that way (PlatformNotSupportedException).
    <Fact>
    Public Sub BinarySerializationComesBackTyped()
        For Each modo In {Tuple.Create(SerializationFormat.Binary, SchemaSerializationMode.ExcludeSchema),
                          Tuple.Create(SerializationFormat.Xml, SchemaSerializationMode.IncludeSchema),
                          Tuple.Create(SerializationFormat.Xml, SchemaSerializationMode.ExcludeSchema)}
            Dim ds = Riempito()
            ds.RemotingFormat = modo.Item1
            ds.SchemaSerializationMode = modo.Item2
            Dim flusso As New MemoryStream
            Dim bf As New BinaryFormatter
            bf.Serialize(flusso, ds)
            ' The stream is rewound after writing; otherwise Deserialize would start reading at
            ' its end.
            flusso.Position = 0
            ' The cast fails if deserialization produced anything other than the typed DataSet.
            VerificaTipizzato(CType(bf.Deserialize(flusso), DBPreventiviPrivirioDataSet))
        Next
    End Sub

    <Fact>
    Public Sub KeysRefuseADuplicate()
        Dim ds = Riempito()
        ' NewClientiRow makes a detached row; the key checks only run when AddClientiRow attaches
        ' it.
        Dim doppio = ds.Clienti.NewClientiRow()
        doppio.cli_ditta = 1
        doppio.cli_codice = "C001"
        ' (1, "C001") is already taken by Riempito's customer, so the primary key's uniqueness
        ' refuses the row.
        Assert.Throws(Of ConstraintException)(Sub() ds.Clienti.AddClientiRow(doppio))
        Dim senzaCodice = ds.Clienti.NewClientiRow()
        senzaCodice.cli_ditta = 1
        ' cli_codice was never set and stays DBNull, which a key column does not allow.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.Clienti.AddClientiRow(senzaCodice))
    End Sub

    <Fact>
    Public Sub NullReadOnTypedPropertyThrows()
        Dim ds = Riempito()
        Dim p = ds.Preventivi_locale(0)
        p.Setpre_noteNull()
        ' The typed getter throws on DBNull rather than returning Nothing; the message names the
        ' column.
        Dim ex = Assert.Throws(Of StrongTypingException)(Function() p.pre_note)
        Assert.Contains("'pre_note'", ex.Message)
        Assert.Contains("DBNull", ex.Message)
    End Sub

    <Fact>
    Public Sub RelationsFindRowsBothWays()
        Dim ds = Riempito()
        Dim tr = ds.Traduzioni(0)
        Dim it = ds.Lingue.AddLingueRow(tr, "Italiano")
        ' With Nothing as the parent, the row starts unlinked; setting Codice to "EN" on the next
        ' line links it through Traduzioni_Lingue1.
        Dim en = ds.Lingue.AddLingueRow(Nothing, "Inglese")
        en.Codice = "EN"
        Assert.Equal("IT", it.Codice)
        Assert.Same(tr, it.TraduzioniRowByTraduzioni_Lingue)
        Assert.Same(tr, en.TraduzioniRowByTraduzioni_Lingue1)
        Assert.Same(en, tr.GetLingueRowsByTraduzioni_Lingue1().Single())
        Assert.Same(tr, ds.Preventivi_locale(0).GetTraduzioniRows().Single())
        ' A quote names its previous one in pre_idprec; the self relation reaches it from there.
        Dim primo = ds.Preventivi_locale(0)
        ' The first argument is pre_idprec, here primo's pre_id.
        Dim secondo = ds.Preventivi_locale.AddPreventivi_localeRow(primo.pre_id, 0, Now, "C001", "Revisione", "", "", "", "", "", "", "", "", "", "", "", "", "", False, False, "", "", "", "", "")
        ' The direction is reversed from what the names suggest: secondo, which names its
        ' predecessor, is the parent, and primo is its child row.
        Assert.Same(primo, secondo.GetPreventivi_localeRows().Single())
        Assert.Same(secondo, primo.Preventivi_localeRowParent)
    End Sub

End Class
