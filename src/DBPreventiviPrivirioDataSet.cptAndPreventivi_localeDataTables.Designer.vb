Option Strict Off
Option Explicit On

Partial Public Class DBPreventiviPrivirioDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class cptDataTable
        Inherits Global.System.Data.TypedTableBase(Of cptRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DBPreventiviPrivirioDataSet = New DBPreventiviPrivirioDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "cptDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Preventivi_localeDataTable
        Inherits Global.System.Data.TypedTableBase(Of Preventivi_localeRow)
        
        Private columnpre_id As Global.System.Data.DataColumn
        
        Private columnpre_idprec As Global.System.Data.DataColumn
        
        Private columnpre_id_rifest As Global.System.Data.DataColumn
        
        Private columnpre_data As Global.System.Data.DataColumn
        
        Private columnpre_codcli As Global.System.Data.DataColumn
        
        Private columnpre_descrizione As Global.System.Data.DataColumn
        
        Private columnpre_referente As Global.System.Data.DataColumn
        
        Private columnpre_consegna As Global.System.Data.DataColumn
        
        Private columnpre_validita As Global.System.Data.DataColumn
        
        Private columnpre_cpg As Global.System.Data.DataColumn
        
        Private columnpre_ppg As Global.System.Data.DataColumn
        
        Private columnpre_cpt As Global.System.Data.DataColumn
        
        Private columnpre_note As Global.System.Data.DataColumn
        
        Private columnpre_tipodocumento As Global.System.Data.DataColumn
        
        Private columnpre_tiposervizio As Global.System.Data.DataColumn
        
        Private columnpre_ragionesocialecostruttore As Global.System.Data.DataColumn
        
        Private columnpre_referentedelcostruttore As Global.System.Data.DataColumn
        
        Private columnpre_modello As Global.System.Data.DataColumn
        
        Private columnpre_notegenerali As Global.System.Data.DataColumn
        
        Private columnpre_accettato As Global.System.Data.DataColumn
        
        Private columnpre_dir As Global.System.Data.DataColumn
        
        Private columnpre_tipomacchina As Global.System.Data.DataColumn
        
        Private columnpre_annocostruzione As Global.System.Data.DataColumn
        
        Private columnpre_destinazioneuso As Global.System.Data.DataColumn
        
        Private columnpre_formatoeditoriale As Global.System.Data.DataColumn
        
        Private columnpre_formatodocumentofinale As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Preventivi_locale"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pre_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpre_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pre_idprecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpre_idprec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pre_id_rifestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpre_id_rifest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pre_dataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpre_data
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pre_codcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpre_codcli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pre_descrizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpre_descrizione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pre_referenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpre_referente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pre_consegnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpre_consegna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pre_validitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpre_validita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pre_cpgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpre_cpg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pre_ppgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpre_ppg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pre_cptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpre_cpt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pre_noteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpre_note
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pre_tipodocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpre_tipodocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pre_tiposervizioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpre_tiposervizio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pre_ragionesocialecostruttoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpre_ragionesocialecostruttore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pre_referentedelcostruttoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpre_referentedelcostruttore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pre_modelloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpre_modello
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pre_notegeneraliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpre_notegenerali
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pre_accettatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpre_accettato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pre_dirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpre_dir
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pre_tipomacchinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpre_tipomacchina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pre_annocostruzioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpre_annocostruzione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pre_destinazioneusoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpre_destinazioneuso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pre_formatoeditorialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpre_formatoeditoriale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pre_formatodocumentofinaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpre_formatodocumentofinale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Preventivi_localeRow
            Get
                Return CType(Me.Rows(index),Preventivi_localeRow)
            End Get
        End Property
        
        Public Event Preventivi_localeRowChanging As Preventivi_localeRowChangeEventHandler
        
        Public Event Preventivi_localeRowChanged As Preventivi_localeRowChangeEventHandler
        
        Public Event Preventivi_localeRowDeleting As Preventivi_localeRowChangeEventHandler
        
        Public Event Preventivi_localeRowDeleted As Preventivi_localeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPreventivi_localeRow(ByVal row As Preventivi_localeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPreventivi_localeRow( _
                    ByVal pre_idprec As Integer,  _
                    ByVal pre_id_rifest As Integer,  _
                    ByVal pre_data As Date,  _
                    ByVal pre_codcli As String,  _
                    ByVal pre_descrizione As String,  _
                    ByVal pre_referente As String,  _
                    ByVal pre_consegna As String,  _
                    ByVal pre_validita As String,  _
                    ByVal pre_cpg As String,  _
                    ByVal pre_ppg As String,  _
                    ByVal pre_cpt As String,  _
                    ByVal pre_note As String,  _
                    ByVal pre_tipodocumento As String,  _
                    ByVal pre_tiposervizio As String,  _
                    ByVal pre_ragionesocialecostruttore As String,  _
                    ByVal pre_referentedelcostruttore As String,  _
                    ByVal pre_modello As String,  _
                    ByVal pre_notegenerali As String,  _
                    ByVal pre_accettato As Boolean,  _
                    ByVal pre_dir As Boolean,  _
                    ByVal pre_tipomacchina As String,  _
                    ByVal pre_annocostruzione As String,  _
                    ByVal pre_destinazioneuso As String,  _
                    ByVal pre_formatoeditoriale As String,  _
                    ByVal pre_formatodocumentofinale As String) As Preventivi_localeRow
            Dim rowPreventivi_localeRow As Preventivi_localeRow = CType(Me.NewRow,Preventivi_localeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, pre_idprec, pre_id_rifest, pre_data, pre_codcli, pre_descrizione, pre_referente, pre_consegna, pre_validita, pre_cpg, pre_ppg, pre_cpt, pre_note, pre_tipodocumento, pre_tiposervizio, pre_ragionesocialecostruttore, pre_referentedelcostruttore, pre_modello, pre_notegenerali, pre_accettato, pre_dir, pre_tipomacchina, pre_annocostruzione, pre_destinazioneuso, pre_formatoeditoriale, pre_formatodocumentofinale}
            rowPreventivi_localeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPreventivi_localeRow)
            Return rowPreventivi_localeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBypre_id(ByVal pre_id As Integer) As Preventivi_localeRow
            Return CType(Me.Rows.Find(New Object() {pre_id}),Preventivi_localeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Preventivi_localeDataTable = CType(MyBase.Clone,Preventivi_localeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Preventivi_localeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnpre_id = MyBase.Columns("pre_id")
            Me.columnpre_idprec = MyBase.Columns("pre_idprec")
            Me.columnpre_id_rifest = MyBase.Columns("pre_id_rifest")
            Me.columnpre_data = MyBase.Columns("pre_data")
            Me.columnpre_codcli = MyBase.Columns("pre_codcli")
            Me.columnpre_descrizione = MyBase.Columns("pre_descrizione")
            Me.columnpre_referente = MyBase.Columns("pre_referente")
            Me.columnpre_consegna = MyBase.Columns("pre_consegna")
            Me.columnpre_validita = MyBase.Columns("pre_validita")
            Me.columnpre_cpg = MyBase.Columns("pre_cpg")
            Me.columnpre_ppg = MyBase.Columns("pre_ppg")
            Me.columnpre_cpt = MyBase.Columns("pre_cpt")
            Me.columnpre_note = MyBase.Columns("pre_note")
            Me.columnpre_tipodocumento = MyBase.Columns("pre_tipodocumento")
            Me.columnpre_tiposervizio = MyBase.Columns("pre_tiposervizio")
            Me.columnpre_ragionesocialecostruttore = MyBase.Columns("pre_ragionesocialecostruttore")
            Me.columnpre_referentedelcostruttore = MyBase.Columns("pre_referentedelcostruttore")
            Me.columnpre_modello = MyBase.Columns("pre_modello")
            Me.columnpre_notegenerali = MyBase.Columns("pre_notegenerali")
            Me.columnpre_accettato = MyBase.Columns("pre_accettato")
            Me.columnpre_dir = MyBase.Columns("pre_dir")
            Me.columnpre_tipomacchina = MyBase.Columns("pre_tipomacchina")
            Me.columnpre_annocostruzione = MyBase.Columns("pre_annocostruzione")
            Me.columnpre_destinazioneuso = MyBase.Columns("pre_destinazioneuso")
            Me.columnpre_formatoeditoriale = MyBase.Columns("pre_formatoeditoriale")
            Me.columnpre_formatodocumentofinale = MyBase.Columns("pre_formatodocumentofinale")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnpre_id = New Global.System.Data.DataColumn("pre_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpre_id)
            Me.columnpre_idprec = New Global.System.Data.DataColumn("pre_idprec", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpre_idprec)
            Me.columnpre_id_rifest = New Global.System.Data.DataColumn("pre_id_rifest", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpre_id_rifest)
            Me.columnpre_data = New Global.System.Data.DataColumn("pre_data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpre_data)
            Me.columnpre_codcli = New Global.System.Data.DataColumn("pre_codcli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpre_codcli)
            Me.columnpre_descrizione = New Global.System.Data.DataColumn("pre_descrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpre_descrizione)
            Me.columnpre_referente = New Global.System.Data.DataColumn("pre_referente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpre_referente)
            Me.columnpre_consegna = New Global.System.Data.DataColumn("pre_consegna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpre_consegna)
            Me.columnpre_validita = New Global.System.Data.DataColumn("pre_validita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpre_validita)
            Me.columnpre_cpg = New Global.System.Data.DataColumn("pre_cpg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpre_cpg)
            Me.columnpre_ppg = New Global.System.Data.DataColumn("pre_ppg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpre_ppg)
            Me.columnpre_cpt = New Global.System.Data.DataColumn("pre_cpt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpre_cpt)
            Me.columnpre_note = New Global.System.Data.DataColumn("pre_note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpre_note)
            Me.columnpre_tipodocumento = New Global.System.Data.DataColumn("pre_tipodocumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpre_tipodocumento)
            Me.columnpre_tiposervizio = New Global.System.Data.DataColumn("pre_tiposervizio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpre_tiposervizio)
            Me.columnpre_ragionesocialecostruttore = New Global.System.Data.DataColumn("pre_ragionesocialecostruttore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpre_ragionesocialecostruttore)
            Me.columnpre_referentedelcostruttore = New Global.System.Data.DataColumn("pre_referentedelcostruttore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpre_referentedelcostruttore)
            Me.columnpre_modello = New Global.System.Data.DataColumn("pre_modello", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpre_modello)
            Me.columnpre_notegenerali = New Global.System.Data.DataColumn("pre_notegenerali", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpre_notegenerali)
            Me.columnpre_accettato = New Global.System.Data.DataColumn("pre_accettato", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpre_accettato)
            Me.columnpre_dir = New Global.System.Data.DataColumn("pre_dir", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpre_dir)
            Me.columnpre_tipomacchina = New Global.System.Data.DataColumn("pre_tipomacchina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpre_tipomacchina)
            Me.columnpre_annocostruzione = New Global.System.Data.DataColumn("pre_annocostruzione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpre_annocostruzione)
            Me.columnpre_destinazioneuso = New Global.System.Data.DataColumn("pre_destinazioneuso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpre_destinazioneuso)
            Me.columnpre_formatoeditoriale = New Global.System.Data.DataColumn("pre_formatoeditoriale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpre_formatoeditoriale)
            Me.columnpre_formatodocumentofinale = New Global.System.Data.DataColumn("pre_formatodocumentofinale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpre_formatodocumentofinale)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnpre_id}, true))
            Me.columnpre_id.AutoIncrement = true
            Me.columnpre_id.AutoIncrementSeed = 1
            Me.columnpre_id.AllowDBNull = false
            Me.columnpre_id.Unique = true
            Me.columnpre_codcli.MaxLength = 6
            Me.columnpre_descrizione.MaxLength = 65000
            Me.columnpre_referente.MaxLength = 100
            Me.columnpre_consegna.MaxLength = 100
            Me.columnpre_validita.MaxLength = 100
            Me.columnpre_cpg.MaxLength = 3
            Me.columnpre_ppg.MaxLength = 3
            Me.columnpre_cpt.MaxLength = 3
            Me.columnpre_note.MaxLength = 65000
            Me.columnpre_tipodocumento.MaxLength = 50
            Me.columnpre_tiposervizio.MaxLength = 50
            Me.columnpre_ragionesocialecostruttore.MaxLength = 100
            Me.columnpre_referentedelcostruttore.MaxLength = 100
            Me.columnpre_modello.MaxLength = 100
            Me.columnpre_notegenerali.MaxLength = 65000
            Me.columnpre_tipomacchina.MaxLength = 100
            Me.columnpre_annocostruzione.MaxLength = 50
            Me.columnpre_destinazioneuso.MaxLength = 100
            Me.columnpre_formatoeditoriale.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPreventivi_localeRow() As Preventivi_localeRow
            Return CType(Me.NewRow,Preventivi_localeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Preventivi_localeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Preventivi_localeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Preventivi_localeRowChangedEvent) Is Nothing) Then
                RaiseEvent Preventivi_localeRowChanged(Me, New Preventivi_localeRowChangeEvent(CType(e.Row,Preventivi_localeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Preventivi_localeRowChangingEvent) Is Nothing) Then
                RaiseEvent Preventivi_localeRowChanging(Me, New Preventivi_localeRowChangeEvent(CType(e.Row,Preventivi_localeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Preventivi_localeRowDeletedEvent) Is Nothing) Then
                RaiseEvent Preventivi_localeRowDeleted(Me, New Preventivi_localeRowChangeEvent(CType(e.Row,Preventivi_localeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Preventivi_localeRowDeletingEvent) Is Nothing) Then
                RaiseEvent Preventivi_localeRowDeleting(Me, New Preventivi_localeRowChangeEvent(CType(e.Row,Preventivi_localeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePreventivi_localeRow(ByVal row As Preventivi_localeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DBPreventiviPrivirioDataSet = New DBPreventiviPrivirioDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Preventivi_localeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
        
    End Class
    
End Class
