Option Strict Off
Option Explicit On

Partial Public Class DBPreventiviPrivirioDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Preventivi_localeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpre_descrizioneNull()
            Me(Me.tablePreventivi_locale.pre_descrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispre_referenteNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi_locale.pre_referenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpre_referenteNull()
            Me(Me.tablePreventivi_locale.pre_referenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispre_consegnaNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi_locale.pre_consegnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpre_consegnaNull()
            Me(Me.tablePreventivi_locale.pre_consegnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispre_validitaNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi_locale.pre_validitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpre_validitaNull()
            Me(Me.tablePreventivi_locale.pre_validitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispre_cpgNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi_locale.pre_cpgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpre_cpgNull()
            Me(Me.tablePreventivi_locale.pre_cpgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispre_ppgNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi_locale.pre_ppgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpre_ppgNull()
            Me(Me.tablePreventivi_locale.pre_ppgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispre_cptNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi_locale.pre_cptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpre_cptNull()
            Me(Me.tablePreventivi_locale.pre_cptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispre_noteNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi_locale.pre_noteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpre_noteNull()
            Me(Me.tablePreventivi_locale.pre_noteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispre_tipodocumentoNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi_locale.pre_tipodocumentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpre_tipodocumentoNull()
            Me(Me.tablePreventivi_locale.pre_tipodocumentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispre_tiposervizioNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi_locale.pre_tiposervizioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpre_tiposervizioNull()
            Me(Me.tablePreventivi_locale.pre_tiposervizioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispre_ragionesocialecostruttoreNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi_locale.pre_ragionesocialecostruttoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpre_ragionesocialecostruttoreNull()
            Me(Me.tablePreventivi_locale.pre_ragionesocialecostruttoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispre_referentedelcostruttoreNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi_locale.pre_referentedelcostruttoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpre_referentedelcostruttoreNull()
            Me(Me.tablePreventivi_locale.pre_referentedelcostruttoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispre_modelloNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi_locale.pre_modelloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpre_modelloNull()
            Me(Me.tablePreventivi_locale.pre_modelloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispre_notegeneraliNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi_locale.pre_notegeneraliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpre_notegeneraliNull()
            Me(Me.tablePreventivi_locale.pre_notegeneraliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispre_accettatoNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi_locale.pre_accettatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpre_accettatoNull()
            Me(Me.tablePreventivi_locale.pre_accettatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispre_dirNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi_locale.pre_dirColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpre_dirNull()
            Me(Me.tablePreventivi_locale.pre_dirColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispre_tipomacchinaNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi_locale.pre_tipomacchinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpre_tipomacchinaNull()
            Me(Me.tablePreventivi_locale.pre_tipomacchinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispre_annocostruzioneNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi_locale.pre_annocostruzioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpre_annocostruzioneNull()
            Me(Me.tablePreventivi_locale.pre_annocostruzioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispre_destinazioneusoNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi_locale.pre_destinazioneusoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpre_destinazioneusoNull()
            Me(Me.tablePreventivi_locale.pre_destinazioneusoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispre_formatoeditorialeNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi_locale.pre_formatoeditorialeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpre_formatoeditorialeNull()
            Me(Me.tablePreventivi_locale.pre_formatoeditorialeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispre_formatodocumentofinaleNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi_locale.pre_formatodocumentofinaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpre_formatodocumentofinaleNull()
            Me(Me.tablePreventivi_locale.pre_formatodocumentofinaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPreventivi_localeRows() As Preventivi_localeRow()
            If (Me.Table.ChildRelations("Preventivi_locale_Preventivi_locale") Is Nothing) Then
                Return New Preventivi_localeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Preventivi_locale_Preventivi_locale")),Preventivi_localeRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetcpgRows() As cpgRow()
            If (Me.Table.ChildRelations("Preventivi_locale_cpg") Is Nothing) Then
                Return New cpgRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Preventivi_locale_cpg")),cpgRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetppgRows() As ppgRow()
            If (Me.Table.ChildRelations("Preventivi_locale_ppg") Is Nothing) Then
                Return New ppgRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Preventivi_locale_ppg")),ppgRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetcptRows() As cptRow()
            If (Me.Table.ChildRelations("Preventivi_locale_cpt") Is Nothing) Then
                Return New cptRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Preventivi_locale_cpt")),cptRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTipoDocumentoRows() As TipoDocumentoRow()
            If (Me.Table.ChildRelations("Preventivi_locale_TipoDocumento") Is Nothing) Then
                Return New TipoDocumentoRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Preventivi_locale_TipoDocumento")),TipoDocumentoRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetClientiRows() As ClientiRow()
            If (Me.Table.ChildRelations("Preventivi_locale_Clienti") Is Nothing) Then
                Return New ClientiRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Preventivi_locale_Clienti")),ClientiRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTipoServizioRows() As TipoServizioRow()
            If (Me.Table.ChildRelations("Preventivi_locale_TipoServizio") Is Nothing) Then
                Return New TipoServizioRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Preventivi_locale_TipoServizio")),TipoServizioRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetRighePreventivoRows() As RighePreventivoRow()
            If (Me.Table.ChildRelations("Preventivi_locale_RighePreventivo") Is Nothing) Then
                Return New RighePreventivoRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Preventivi_locale_RighePreventivo")),RighePreventivoRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTraduzioniRows() As TraduzioniRow()
            If (Me.Table.ChildRelations("Preventivi_locale_Traduzioni") Is Nothing) Then
                Return New TraduzioniRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Preventivi_locale_Traduzioni")),TraduzioniRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RighePreventivoRow
        Inherits Global.System.Data.DataRow
        
        Private tableRighePreventivo As RighePreventivoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRighePreventivo = CType(Me.Table,RighePreventivoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rigpre_id() As Integer
            Get
                Return CType(Me(Me.tableRighePreventivo.rigpre_idColumn),Integer)
            End Get
            Set
                Me(Me.tableRighePreventivo.rigpre_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pre_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRighePreventivo.pre_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'pre_id' nella tabella 'RighePreventivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRighePreventivo.pre_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codart() As String
            Get
                Try 
                    Return CType(Me(Me.tableRighePreventivo.codartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'codart' nella tabella 'RighePreventivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRighePreventivo.codartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qta() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRighePreventivo.qtaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'qta' nella tabella 'RighePreventivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRighePreventivo.qtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Preventivi_localeRow() As Preventivi_localeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Preventivi_locale_RighePreventivo")),Preventivi_localeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Preventivi_locale_RighePreventivo"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispre_idNull() As Boolean
            Return Me.IsNull(Me.tableRighePreventivo.pre_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpre_idNull()
            Me(Me.tableRighePreventivo.pre_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodartNull() As Boolean
            Return Me.IsNull(Me.tableRighePreventivo.codartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodartNull()
            Me(Me.tableRighePreventivo.codartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqtaNull() As Boolean
            Return Me.IsNull(Me.tableRighePreventivo.qtaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqtaNull()
            Me(Me.tableRighePreventivo.qtaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetArticoliRows() As ArticoliRow()
            If (Me.Table.ChildRelations("RighePreventivo_Articoli") Is Nothing) Then
                Return New ArticoliRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("RighePreventivo_Articoli")),ArticoliRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ArticoliRow
        Inherits Global.System.Data.DataRow
        
        Private tableArticoli As ArticoliDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArticoli = CType(Me.Table,ArticoliDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property art_ditta() As Short
            Get
                Return CType(Me(Me.tableArticoli.art_dittaColumn),Short)
            End Get
            Set
                Me(Me.tableArticoli.art_dittaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property art_codice() As String
            Get
                Return CType(Me(Me.tableArticoli.art_codiceColumn),String)
            End Get
            Set
                Me(Me.tableArticoli.art_codiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property art_descri() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.art_descriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'art_descri' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.art_descriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property art_um() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.art_umColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'art_um' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.art_umColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RighePreventivoRow() As RighePreventivoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("RighePreventivo_Articoli")),RighePreventivoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("RighePreventivo_Articoli"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isart_descriNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.art_descriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setart_descriNull()
            Me(Me.tableArticoli.art_descriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isart_umNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.art_umColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setart_umNull()
            Me(Me.tableArticoli.art_umColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TraduzioniRow
        Inherits Global.System.Data.DataRow
        
        Private tableTraduzioni As TraduzioniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTraduzioni = CType(Me.Table,TraduzioniDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tr_id() As Integer
            Get
                Return CType(Me(Me.tableTraduzioni.tr_idColumn),Integer)
            End Get
            Set
                Me(Me.tableTraduzioni.tr_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pre_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTraduzioni.pre_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'pre_id' nella tabella 'Traduzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraduzioni.pre_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tr_cod_lingua_orig() As String
            Get
                Try 
                    Return CType(Me(Me.tableTraduzioni.tr_cod_lingua_origColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tr_cod_lingua_orig' nella tabella 'Traduzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraduzioni.tr_cod_lingua_origColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tr_cod_lingua_dest() As String
            Get
                Try 
                    Return CType(Me(Me.tableTraduzioni.tr_cod_lingua_destColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tr_cod_lingua_dest' nella tabella 'Traduzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraduzioni.tr_cod_lingua_destColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tr_cod_tipo_supporto_finale() As String
            Get
                Try 
                    Return CType(Me(Me.tableTraduzioni.tr_cod_tipo_supporto_finaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tr_cod_tipo_supporto_finale' nella tabella 'Traduzioni'" & _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraduzioni.tr_cod_tipo_supporto_finaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Preventivi_localeRow() As Preventivi_localeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Preventivi_locale_Traduzioni")),Preventivi_localeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Preventivi_locale_Traduzioni"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispre_idNull() As Boolean
            Return Me.IsNull(Me.tableTraduzioni.pre_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpre_idNull()
            Me(Me.tableTraduzioni.pre_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istr_cod_lingua_origNull() As Boolean
            Return Me.IsNull(Me.tableTraduzioni.tr_cod_lingua_origColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settr_cod_lingua_origNull()
            Me(Me.tableTraduzioni.tr_cod_lingua_origColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istr_cod_lingua_destNull() As Boolean
            Return Me.IsNull(Me.tableTraduzioni.tr_cod_lingua_destColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settr_cod_lingua_destNull()
            Me(Me.tableTraduzioni.tr_cod_lingua_destColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istr_cod_tipo_supporto_finaleNull() As Boolean
            Return Me.IsNull(Me.tableTraduzioni.tr_cod_tipo_supporto_finaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settr_cod_tipo_supporto_finaleNull()
            Me(Me.tableTraduzioni.tr_cod_tipo_supporto_finaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetLingueRowsByTraduzioni_Lingue() As LingueRow()
            If (Me.Table.ChildRelations("Traduzioni_Lingue") Is Nothing) Then
                Return New LingueRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Traduzioni_Lingue")),LingueRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetLingueRowsByTraduzioni_Lingue1() As LingueRow()
            If (Me.Table.ChildRelations("Traduzioni_Lingue1") Is Nothing) Then
                Return New LingueRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Traduzioni_Lingue1")),LingueRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFormatoFileRows() As FormatoFileRow()
            If (Me.Table.ChildRelations("Traduzioni_FormatoFile") Is Nothing) Then
                Return New FormatoFileRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Traduzioni_FormatoFile")),FormatoFileRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MaterialeFornitoRow
        Inherits Global.System.Data.DataRow
        
        Private tableMaterialeFornito As MaterialeFornitoDataTable
        
    End Class
    
End Class
