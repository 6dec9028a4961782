Partial Public Class DBPreventiviPrivirioDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DesVarDataTable
        Inherits Global.System.Data.TypedTableBase(Of DesVarRow)
        
        Public Event DesVarRowChanged As DesVarRowChangeEventHandler
        
        Public Event DesVarRowDeleting As DesVarRowChangeEventHandler
        
        Public Event DesVarRowDeleted As DesVarRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDesVarRow(ByVal row As DesVarRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDesVarRow(ByVal Tipo As String, ByVal Codice As String, ByVal Descrizione As String, ByVal sequenza As Integer) As DesVarRow
            Dim rowDesVarRow As DesVarRow = CType(Me.NewRow,DesVarRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Tipo, Codice, Descrizione, sequenza}
            rowDesVarRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDesVarRow)
            Return rowDesVarRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As DesVarRow
            Return CType(Me.Rows.Find(New Object() {ID}),DesVarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DesVarDataTable = CType(MyBase.Clone,DesVarDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DesVarDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnCodice = MyBase.Columns("Codice")
            Me.columnDescrizione = MyBase.Columns("Descrizione")
            Me.columnsequenza = MyBase.Columns("sequenza")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnCodice = New Global.System.Data.DataColumn("Codice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice)
            Me.columnDescrizione = New Global.System.Data.DataColumn("Descrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizione)
            Me.columnsequenza = New Global.System.Data.DataColumn("sequenza", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsequenza)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnTipo.MaxLength = 100
            Me.columnCodice.MaxLength = 100
            Me.columnDescrizione.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDesVarRow() As DesVarRow
            Return CType(Me.NewRow,DesVarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DesVarRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DesVarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DesVarRowChangedEvent) Is Nothing) Then
                RaiseEvent DesVarRowChanged(Me, New DesVarRowChangeEvent(CType(e.Row,DesVarRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DesVarRowChangingEvent) Is Nothing) Then
                RaiseEvent DesVarRowChanging(Me, New DesVarRowChangeEvent(CType(e.Row,DesVarRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DesVarRowDeletedEvent) Is Nothing) Then
                RaiseEvent DesVarRowDeleted(Me, New DesVarRowChangeEvent(CType(e.Row,DesVarRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DesVarRowDeletingEvent) Is Nothing) Then
                RaiseEvent DesVarRowDeleting(Me, New DesVarRowChangeEvent(CType(e.Row,DesVarRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDesVarRow(ByVal row As DesVarRow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "DesVarDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ClientiRow
        Inherits Global.System.Data.DataRow
        
        Private tableClienti As ClientiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableClienti = CType(Me.Table,ClientiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_ditta() As Short
            Get
                Return CType(Me(Me.tableClienti.cli_dittaColumn),Short)
            End Get
            Set
                Me(Me.tableClienti.cli_dittaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_codice() As String
            Get
                Return CType(Me(Me.tableClienti.cli_codiceColumn),String)
            End Get
            Set
                Me(Me.tableClienti.cli_codiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_ragsoc() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_ragsocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_ragsoc' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_ragsocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_ragsoc2() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_ragsoc2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_ragsoc2' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_ragsoc2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_indirizzo() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_indirizzoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_indirizzo' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_indirizzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_localita() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_localitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_localita' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_localitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_cap() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_capColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_cap' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_capColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_provinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_provincia' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_provinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_stato() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_statoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_stato' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_statoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_telefono1() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_telefono1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_telefono1' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_telefono1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_telefono2() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_telefono2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_telefono2' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_telefono2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_faxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_fax' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_faxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_telex() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_telexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_telex' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_telexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_piva() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_pivaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_piva' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_pivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_codfis() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_codfisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_codfis' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_codfisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_banca() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_bancaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_banca' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_bancaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_cin() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_cinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_cin' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_cinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_abi() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_abiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_abi' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_abiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_cab() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_cabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_cab' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_cabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_clifor() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_cliforColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_clifor' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_cliforColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_persona1() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_persona1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_persona1' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_persona1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_persona2() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_persona2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_persona2' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_persona2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_persona3() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_persona3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_persona3' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_persona3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_ccn() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_ccnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_ccn' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_ccnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_note() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_noteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_note' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_noteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_codpag() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_codpagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_codpag' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_codpagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_aliiva() As Short
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_aliivaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_aliiva' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_aliivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_eseiva() As Short
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_eseivaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_eseiva' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_eseivaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
