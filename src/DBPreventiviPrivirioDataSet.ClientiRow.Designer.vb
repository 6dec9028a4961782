Option Strict Off
Option Explicit On

Partial Public Class DBPreventiviPrivirioDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ClientiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_dicese() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_diceseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_dicese' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_diceseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_listino() As Short
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_listinoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_listino' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_listinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_scprz1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_scprz1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_scprz1' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_scprz1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_scprz2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_scprz2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_scprz2' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_scprz2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_sc_fattura() As Short
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_sc_fatturaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_sc_fattura' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_sc_fatturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_sn_bolli() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_sn_bolliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_sn_bolli' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_sn_bolliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_sn_incasso() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_sn_incassoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_sn_incasso' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_sn_incassoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_sp_trasporto() As Single
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_sp_trasportoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_sp_trasporto' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_sp_trasportoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_sp_imballo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_sp_imballoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_sp_imballo' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_sp_imballoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_sp_varie() As Single
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_sp_varieColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_sp_varie' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_sp_varieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_codric() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_codricColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_codric' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_codricColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_email() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_email' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_codage() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_codageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_codage' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_codageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_codzona() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_codzonaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_codzona' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_codzonaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_codvett() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_codvettColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_codvett' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_codvettColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_codsett() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_codsettColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_codsett' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_codsettColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_codporto() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_codportoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_codporto' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_codportoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_codclasse() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_codclasseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_codclasse' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_codclasseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_destdiv() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_destdivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_destdiv' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_destdivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_codvaluta() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_codvalutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_codvaluta' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_codvalutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_codgruppo() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_codgruppoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_codgruppo' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_codgruppoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_codstato() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_codstatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_codstato' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_codstatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_codcategoria() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_codcategoriaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_codcategoria' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_codcategoriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_internet() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_internetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_internet' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_internetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_iban_paese() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_iban_paeseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_iban_paese' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_iban_paeseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cli_iban_cineur() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.cli_iban_cineurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cli_iban_cineur' nella tabella 'Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.cli_iban_cineurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Preventivi_localeRow() As Preventivi_localeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Preventivi_locale_Clienti")),Preventivi_localeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Preventivi_locale_Clienti"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscli_ragsocNull() As Boolean
            Return Me.IsNull(Me.tableClienti.cli_ragsocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcli_ragsocNull()
            Me(Me.tableClienti.cli_ragsocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscli_ragsoc2Null() As Boolean
            Return Me.IsNull(Me.tableClienti.cli_ragsoc2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcli_ragsoc2Null()
            Me(Me.tableClienti.cli_ragsoc2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscli_indirizzoNull() As Boolean
            Return Me.IsNull(Me.tableClienti.cli_indirizzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcli_indirizzoNull()
            Me(Me.tableClienti.cli_indirizzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscli_localitaNull() As Boolean
            Return Me.IsNull(Me.tableClienti.cli_localitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcli_localitaNull()
            Me(Me.tableClienti.cli_localitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscli_capNull() As Boolean
            Return Me.IsNull(Me.tableClienti.cli_capColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcli_capNull()
            Me(Me.tableClienti.cli_capColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscli_provinciaNull() As Boolean
            Return Me.IsNull(Me.tableClienti.cli_provinciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcli_provinciaNull()
            Me(Me.tableClienti.cli_provinciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscli_statoNull() As Boolean
            Return Me.IsNull(Me.tableClienti.cli_statoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcli_statoNull()
            Me(Me.tableClienti.cli_statoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscli_telefono1Null() As Boolean
            Return Me.IsNull(Me.tableClienti.cli_telefono1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcli_telefono1Null()
            Me(Me.tableClienti.cli_telefono1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscli_telefono2Null() As Boolean
            Return Me.IsNull(Me.tableClienti.cli_telefono2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcli_telefono2Null()
            Me(Me.tableClienti.cli_telefono2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscli_faxNull() As Boolean
            Return Me.IsNull(Me.tableClienti.cli_faxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcli_faxNull()
            Me(Me.tableClienti.cli_faxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscli_telexNull() As Boolean
            Return Me.IsNull(Me.tableClienti.cli_telexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcli_telexNull()
            Me(Me.tableClienti.cli_telexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscli_pivaNull() As Boolean
            Return Me.IsNull(Me.tableClienti.cli_pivaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcli_pivaNull()
            Me(Me.tableClienti.cli_pivaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscli_codfisNull() As Boolean
            Return Me.IsNull(Me.tableClienti.cli_codfisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcli_codfisNull()
            Me(Me.tableClienti.cli_codfisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscli_bancaNull() As Boolean
            Return Me.IsNull(Me.tableClienti.cli_bancaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcli_bancaNull()
            Me(Me.tableClienti.cli_bancaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscli_cinNull() As Boolean
            Return Me.IsNull(Me.tableClienti.cli_cinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcli_cinNull()
            Me(Me.tableClienti.cli_cinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscli_abiNull() As Boolean
            Return Me.IsNull(Me.tableClienti.cli_abiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcli_abiNull()
            Me(Me.tableClienti.cli_abiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscli_cabNull() As Boolean
            Return Me.IsNull(Me.tableClienti.cli_cabColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcli_cabNull()
            Me(Me.tableClienti.cli_cabColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscli_cliforNull() As Boolean
            Return Me.IsNull(Me.tableClienti.cli_cliforColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcli_cliforNull()
            Me(Me.tableClienti.cli_cliforColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscli_persona1Null() As Boolean
            Return Me.IsNull(Me.tableClienti.cli_persona1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcli_persona1Null()
            Me(Me.tableClienti.cli_persona1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscli_persona2Null() As Boolean
            Return Me.IsNull(Me.tableClienti.cli_persona2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcli_persona2Null()
            Me(Me.tableClienti.cli_persona2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscli_persona3Null() As Boolean
            Return Me.IsNull(Me.tableClienti.cli_persona3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcli_persona3Null()
            Me(Me.tableClienti.cli_persona3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscli_ccnNull() As Boolean
            Return Me.IsNull(Me.tableClienti.cli_ccnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcli_ccnNull()
            Me(Me.tableClienti.cli_ccnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscli_noteNull() As Boolean
            Return Me.IsNull(Me.tableClienti.cli_noteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcli_noteNull()
            Me(Me.tableClienti.cli_noteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscli_codpagNull() As Boolean
            Return Me.IsNull(Me.tableClienti.cli_codpagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcli_codpagNull()
            Me(Me.tableClienti.cli_codpagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscli_aliivaNull() As Boolean
            Return Me.IsNull(Me.tableClienti.cli_aliivaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcli_aliivaNull()
            Me(Me.tableClienti.cli_aliivaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscli_eseivaNull() As Boolean
            Return Me.IsNull(Me.tableClienti.cli_eseivaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcli_eseivaNull()
            Me(Me.tableClienti.cli_eseivaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscli_diceseNull() As Boolean
            Return Me.IsNull(Me.tableClienti.cli_diceseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcli_diceseNull()
            Me(Me.tableClienti.cli_diceseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscli_listinoNull() As Boolean
            Return Me.IsNull(Me.tableClienti.cli_listinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcli_listinoNull()
            Me(Me.tableClienti.cli_listinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscli_scprz1Null() As Boolean
            Return Me.IsNull(Me.tableClienti.cli_scprz1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcli_scprz1Null()
            Me(Me.tableClienti.cli_scprz1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscli_scprz2Null() As Boolean
            Return Me.IsNull(Me.tableClienti.cli_scprz2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcli_scprz2Null()
            Me(Me.tableClienti.cli_scprz2Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
