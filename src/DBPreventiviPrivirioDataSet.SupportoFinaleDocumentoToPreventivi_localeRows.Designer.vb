Partial Public Class DBPreventiviPrivirioDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SupportoFinaleDocumentoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableSupportoFinaleDocumento.DescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Descrizione' nella tabella 'SupportoFinaleDocumento' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSupportoFinaleDocumento.DescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaterialeFornitoRow() As MaterialeFornitoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("MaterialeFornito_SupportoFinaleDocumento")),MaterialeFornitoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("MaterialeFornito_SupportoFinaleDocumento"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceNull() As Boolean
            Return Me.IsNull(Me.tableSupportoFinaleDocumento.CodiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceNull()
            Me(Me.tableSupportoFinaleDocumento.CodiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableSupportoFinaleDocumento.DescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneNull()
            Me(Me.tableSupportoFinaleDocumento.DescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class cpgRow
        Inherits Global.System.Data.DataRow
        
        Private tablecpg As cpgDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecpg = CType(Me.Table,cpgDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ope_sigla() As String
            Get
                Return CType(Me(Me.tablecpg.ope_siglaColumn),String)
            End Get
            Set
                Me(Me.tablecpg.ope_siglaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Operatore() As String
            Get
                Try 
                    Return CType(Me(Me.tablecpg.OperatoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Operatore' nella tabella 'cpg' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecpg.OperatoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Preventivi_localeRow() As Preventivi_localeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Preventivi_locale_cpg")),Preventivi_localeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Preventivi_locale_cpg"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOperatoreNull() As Boolean
            Return Me.IsNull(Me.tablecpg.OperatoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOperatoreNull()
            Me(Me.tablecpg.OperatoreColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ppgRow
        Inherits Global.System.Data.DataRow
        
        Private tableppg As ppgDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableppg = CType(Me.Table,ppgDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ope_sigla() As String
            Get
                Return CType(Me(Me.tableppg.ope_siglaColumn),String)
            End Get
            Set
                Me(Me.tableppg.ope_siglaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Operatore() As String
            Get
                Try 
                    Return CType(Me(Me.tableppg.OperatoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Operatore' nella tabella 'ppg' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableppg.OperatoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Preventivi_localeRow() As Preventivi_localeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Preventivi_locale_ppg")),Preventivi_localeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Preventivi_locale_ppg"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOperatoreNull() As Boolean
            Return Me.IsNull(Me.tableppg.OperatoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOperatoreNull()
            Me(Me.tableppg.OperatoreColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class cptRow
        Inherits Global.System.Data.DataRow
        
        Private tablecpt As cptDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecpt = CType(Me.Table,cptDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ope_sigla() As String
            Get
                Return CType(Me(Me.tablecpt.ope_siglaColumn),String)
            End Get
            Set
                Me(Me.tablecpt.ope_siglaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Operatore() As String
            Get
                Try 
                    Return CType(Me(Me.tablecpt.OperatoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Operatore' nella tabella 'cpt' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecpt.OperatoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Preventivi_localeRow() As Preventivi_localeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Preventivi_locale_cpt")),Preventivi_localeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Preventivi_locale_cpt"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOperatoreNull() As Boolean
            Return Me.IsNull(Me.tablecpt.OperatoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOperatoreNull()
            Me(Me.tablecpt.OperatoreColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Preventivi_localeRow
        Inherits Global.System.Data.DataRow
        
        Private tablePreventivi_locale As Preventivi_localeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePreventivi_locale = CType(Me.Table,Preventivi_localeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pre_id() As Integer
            Get
                Return CType(Me(Me.tablePreventivi_locale.pre_idColumn),Integer)
            End Get
            Set
                Me(Me.tablePreventivi_locale.pre_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pre_idprec() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi_locale.pre_idprecColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'pre_idprec' nella tabella 'Preventivi_locale' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi_locale.pre_idprecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pre_id_rifest() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi_locale.pre_id_rifestColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'pre_id_rifest' nella tabella 'Preventivi_locale' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi_locale.pre_id_rifestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pre_data() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi_locale.pre_dataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'pre_data' nella tabella 'Preventivi_locale' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi_locale.pre_dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pre_codcli() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi_locale.pre_codcliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'pre_codcli' nella tabella 'Preventivi_locale' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi_locale.pre_codcliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pre_descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi_locale.pre_descrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'pre_descrizione' nella tabella 'Preventivi_locale' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi_locale.pre_descrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pre_referente() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi_locale.pre_referenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'pre_referente' nella tabella 'Preventivi_locale' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi_locale.pre_referenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pre_consegna() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi_locale.pre_consegnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'pre_consegna' nella tabella 'Preventivi_locale' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi_locale.pre_consegnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pre_validita() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi_locale.pre_validitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'pre_validita' nella tabella 'Preventivi_locale' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi_locale.pre_validitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pre_cpg() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi_locale.pre_cpgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'pre_cpg' nella tabella 'Preventivi_locale' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi_locale.pre_cpgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pre_ppg() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi_locale.pre_ppgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'pre_ppg' nella tabella 'Preventivi_locale' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi_locale.pre_ppgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pre_cpt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi_locale.pre_cptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'pre_cpt' nella tabella 'Preventivi_locale' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi_locale.pre_cptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pre_note() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi_locale.pre_noteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'pre_note' nella tabella 'Preventivi_locale' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi_locale.pre_noteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pre_tipodocumento() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi_locale.pre_tipodocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'pre_tipodocumento' nella tabella 'Preventivi_locale' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi_locale.pre_tipodocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pre_tiposervizio() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi_locale.pre_tiposervizioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'pre_tiposervizio' nella tabella 'Preventivi_locale' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi_locale.pre_tiposervizioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pre_ragionesocialecostruttore() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi_locale.pre_ragionesocialecostruttoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'pre_ragionesocialecostruttore' nella tabella 'Preventivi_"& _ 
                            "locale' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi_locale.pre_ragionesocialecostruttoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pre_referentedelcostruttore() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi_locale.pre_referentedelcostruttoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'pre_referentedelcostruttore' nella tabella 'Preventivi_l"& _ 
                            "ocale' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi_locale.pre_referentedelcostruttoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pre_modello() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi_locale.pre_modelloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'pre_modello' nella tabella 'Preventivi_locale' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi_locale.pre_modelloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pre_notegenerali() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi_locale.pre_notegeneraliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'pre_notegenerali' nella tabella 'Preventivi_locale' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi_locale.pre_notegeneraliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pre_accettato() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi_locale.pre_accettatoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'pre_accettato' nella tabella 'Preventivi_locale' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi_locale.pre_accettatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pre_dir() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi_locale.pre_dirColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'pre_dir' nella tabella 'Preventivi_locale' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi_locale.pre_dirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pre_tipomacchina() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi_locale.pre_tipomacchinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'pre_tipomacchina' nella tabella 'Preventivi_locale' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi_locale.pre_tipomacchinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pre_annocostruzione() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi_locale.pre_annocostruzioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'pre_annocostruzione' nella tabella 'Preventivi_locale' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi_locale.pre_annocostruzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pre_destinazioneuso() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi_locale.pre_destinazioneusoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'pre_destinazioneuso' nella tabella 'Preventivi_locale' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi_locale.pre_destinazioneusoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pre_formatoeditoriale() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi_locale.pre_formatoeditorialeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'pre_formatoeditoriale' nella tabella 'Preventivi_locale' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi_locale.pre_formatoeditorialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pre_formatodocumentofinale() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi_locale.pre_formatodocumentofinaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'pre_formatodocumentofinale' nella tabella 'Preventivi_loc"& _ 
                            "ale' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi_locale.pre_formatodocumentofinaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Preventivi_localeRowParent() As Preventivi_localeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Preventivi_locale_Preventivi_locale")),Preventivi_localeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Preventivi_locale_Preventivi_locale"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispre_idprecNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi_locale.pre_idprecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpre_idprecNull()
            Me(Me.tablePreventivi_locale.pre_idprecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispre_id_rifestNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi_locale.pre_id_rifestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpre_id_rifestNull()
            Me(Me.tablePreventivi_locale.pre_id_rifestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispre_dataNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi_locale.pre_dataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpre_dataNull()
            Me(Me.tablePreventivi_locale.pre_dataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispre_codcliNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi_locale.pre_codcliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpre_codcliNull()
            Me(Me.tablePreventivi_locale.pre_codcliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispre_descrizioneNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi_locale.pre_descrizioneColumn)
        End Function
        
    End Class
    
End Class
