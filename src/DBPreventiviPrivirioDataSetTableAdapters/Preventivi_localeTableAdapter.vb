Option Strict Off
Option Explicit On

Namespace DBPreventiviPrivirioDataSetTableAdapters
    
    '''<summary>
    '''Rappresenta la connessione e i comandi utilizzati per recuperare e salvare i dati.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class Preventivi_localeTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created by the Adapter getter on first use and kept afterwards. WithEvents allows
        ''' Handles clauses in this class to attach to adapter events such as RowUpdated.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' Empty until the getter builds it from settings or a caller assigns one. Each command
        ''' built afterwards takes the value held here at that moment.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' Set through Transaction and copied onto every command. This class never begins or ends a
        ''' transaction itself.
        ''' </summary>
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        ''' <summary>
        ''' Query commands for Fill. Only index 0 exists, holding the SELECT over all 26 columns.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        ''' <summary>
        ''' Backing field for ClearBeforeFill; it is False until the constructor runs.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' Leaves every database object uncreated and only sets ClearBeforeFill to True, so by
        ''' default Fill replaces rows rather than merging them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Builds the adapter and its delete, insert and update commands, with 43, 25 and 68
        ''' parameters, on first access. Because InitAdapter reads Connection, the default
        ''' connection is also created here if none has been assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' The getter builds the default connection on first read. The setter stores value before
        ''' reading Adapter, so an adapter built for the first time inside this setter already uses
        ''' the new connection. Afterwards it rebinds the insert, delete and update commands and
        ''' each query command, so every operation goes through the same connection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                ' This read may create CommandCollection, already on the new connection. The null
                ' check guards slots that were never filled.
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Pushes the transaction to the SELECT and to the delete, insert and update commands, so a
        ''' Fill and an Update made while it is set both run within it; Nothing removes it. The
        ''' transaction has to come from the connection the commands use, and nothing here verifies
        ''' that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Adapter cannot be Nothing here since its getter creates it. Each branch
                ' effectively tests only the command.
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Protected and lazily built; every Fill reuses the same command object instead of
        ''' creating a new one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' True means Fill discards the table's rows first. False means Fill keeps them and, per
        ''' DataAdapter.Fill, refreshes rows with a matching primary key and appends the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        ''' <summary>
        ''' Maps result set "Table" to the Preventivi_locale data-table, each of the 26 columns to
        ''' the same name, then builds the three change commands. Delete and update find the row by
        ''' its original pre_id and check 21 other original values for optimistic concurrency.
        ''' pre_descrizione, pre_note, pre_notegenerali and pre_formatodocumentofinale are left out
        ''' of those checks; they are exactly the four columns bound as LongVarWChar below.
        ''' Differences in those four therefore never cause a concurrency failure.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Preventivi_locale"
            tableMapping.ColumnMappings.Add("pre_id", "pre_id")
            tableMapping.ColumnMappings.Add("pre_idprec", "pre_idprec")
            tableMapping.ColumnMappings.Add("pre_id_rifest", "pre_id_rifest")
            tableMapping.ColumnMappings.Add("pre_data", "pre_data")
            tableMapping.ColumnMappings.Add("pre_codcli", "pre_codcli")
            tableMapping.ColumnMappings.Add("pre_descrizione", "pre_descrizione")
            tableMapping.ColumnMappings.Add("pre_referente", "pre_referente")
            tableMapping.ColumnMappings.Add("pre_consegna", "pre_consegna")
            tableMapping.ColumnMappings.Add("pre_validita", "pre_validita")
            tableMapping.ColumnMappings.Add("pre_cpg", "pre_cpg")
            tableMapping.ColumnMappings.Add("pre_ppg", "pre_ppg")
            tableMapping.ColumnMappings.Add("pre_cpt", "pre_cpt")
            tableMapping.ColumnMappings.Add("pre_note", "pre_note")
            tableMapping.ColumnMappings.Add("pre_tipodocumento", "pre_tipodocumento")
            tableMapping.ColumnMappings.Add("pre_tiposervizio", "pre_tiposervizio")
            tableMapping.ColumnMappings.Add("pre_ragionesocialecostruttore", "pre_ragionesocialecostruttore")
            tableMapping.ColumnMappings.Add("pre_referentedelcostruttore", "pre_referentedelcostruttore")
            tableMapping.ColumnMappings.Add("pre_modello", "pre_modello")
            tableMapping.ColumnMappings.Add("pre_notegenerali", "pre_notegenerali")
            tableMapping.ColumnMappings.Add("pre_accettato", "pre_accettato")
            tableMapping.ColumnMappings.Add("pre_dir", "pre_dir")
            tableMapping.ColumnMappings.Add("pre_tipomacchina", "pre_tipomacchina")
            tableMapping.ColumnMappings.Add("pre_annocostruzione", "pre_annocostruzione")
            tableMapping.ColumnMappings.Add("pre_destinazioneuso", "pre_destinazioneuso")
            tableMapping.ColumnMappings.Add("pre_formatoeditoriale", "pre_formatoeditoriale")
            tableMapping.ColumnMappings.Add("pre_formatodocumentofinale", "pre_formatodocumentofinale")
            ' The mapping is registered before any command is attached. When Fill or Update copies
            ' values between the result set and the data-table, the adapter resolves column names
            ' through it.
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Every "?" is positional, so the 43 parameters added below must keep exactly this
            ' order: the original pre_id at position 1, then a null flag followed by the original
            ' value for each of the 21 compared columns, at positions 2 to 43. If the stored row
            ' differs in any compared column, nothing matches and Update reports a concurrency
            ' error.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `Preventivi_locale` WHERE ((`pre_id` = ?) AND ((? = 1 AND `pre_idpre"& _ 
                    "c` IS NULL) OR (`pre_idprec` = ?)) AND ((? = 1 AND `pre_id_rifest` IS NULL) OR ("& _ 
                    "`pre_id_rifest` = ?)) AND ((? = 1 AND `pre_data` IS NULL) OR (`pre_data` = ?)) A"& _ 
                    "ND ((? = 1 AND `pre_codcli` IS NULL) OR (`pre_codcli` = ?)) AND ((? = 1 AND `pre"& _ 
                    "_referente` IS NULL) OR (`pre_referente` = ?)) AND ((? = 1 AND `pre_consegna` IS"& _ 
                    " NULL) OR (`pre_consegna` = ?)) AND ((? = 1 AND `pre_validita` IS NULL) OR (`pre"& _ 
                    "_validita` = ?)) AND ((? = 1 AND `pre_cpg` IS NULL) OR (`pre_cpg` = ?)) AND ((? "& _ 
                    "= 1 AND `pre_ppg` IS NULL) OR (`pre_ppg` = ?)) AND ((? = 1 AND `pre_cpt` IS NULL"& _ 
                    ") OR (`pre_cpt` = ?)) AND ((? = 1 AND `pre_tipodocumento` IS NULL) OR (`pre_tipo"& _ 
                    "documento` = ?)) AND ((? = 1 AND `pre_tiposervizio` IS NULL) OR (`pre_tiposerviz"& _ 
                    "io` = ?)) AND ((? = 1 AND `pre_ragionesocialecostruttore` IS NULL) OR (`pre_ragi"& _ 
                    "onesocialecostruttore` = ?)) AND ((? = 1 AND `pre_referentedelcostruttore` IS NU"& _ 
                    "LL) OR (`pre_referentedelcostruttore` = ?)) AND ((? = 1 AND `pre_modello` IS NUL"& _ 
                    "L) OR (`pre_modello` = ?)) AND ((? = 1 AND `pre_accettato` IS NULL) OR (`pre_acc"& _ 
                    "ettato` = ?)) AND ((? = 1 AND `pre_dir` IS NULL) OR (`pre_dir` = ?)) AND ((? = 1"& _ 
                    " AND `pre_tipomacchina` IS NULL) OR (`pre_tipomacchina` = ?)) AND ((? = 1 AND `p"& _ 
                    "re_annocostruzione` IS NULL) OR (`pre_annocostruzione` = ?)) AND ((? = 1 AND `pr"& _ 
                    "e_destinazioneuso` IS NULL) OR (`pre_destinazioneuso` = ?)) AND ((? = 1 AND `pre"& _ 
                    "_formatoeditoriale` IS NULL) OR (`pre_formatoeditoriale` = ?)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Position 1: pre_id, the key, is compared by value alone with no null flag. It is
            ' read from the Original version, so the row is found even if pre_id was edited
            ' locally.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_id", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_id", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Positions 2 and 3. SourceColumnNullMapping true turns this into a 1/0 flag: 1 when
            ' the original pre_idprec is DBNull, so "(1 = 1 AND pre_idprec IS NULL)" matches; 0
            ' otherwise, so the next parameter's value is compared with "=".
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_idprec", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_idprec", Global.System.Data.DataRowVersion.Original, true, Nothing))
            ' Typed Integer like pre_idprec itself. Each Original_ parameter uses its column's own
            ' OleDbType, while every IsNull_ flag is Integer whatever the column type.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_idprec", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_idprec", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Positions 4 and 5 repeat the flag-then-value pair for pre_id_rifest, also an Integer
            ' column.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_id_rifest", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_id_rifest", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_id_rifest", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_id_rifest", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Positions 6 and 7 cover pre_data. The flag stays Integer because it carries 1 or 0,
            ' not a date.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_data", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_data", Global.System.Data.DataRowVersion.Original, true, Nothing))
            ' The original pre_data is bound as OleDbType.Date and compared with "=" against the
            ' stored value.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_data", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_data", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Positions 8 and 9. From pre_codcli on, the text columns up to pre_modello all follow
            ' the same pattern: an Integer flag, then a WChar original value.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_codcli", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_codcli", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_codcli", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_codcli", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_referente", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_referente", Global.System.Data.DataRowVersion.Original, true, Nothing))
            ' Positions 10 and 11: pre_referente. pre_descrizione, which comes between pre_codcli
            ' and pre_referente in the insert, is skipped here.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_referente", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_referente", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_consegna", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_consegna", Global.System.Data.DataRowVersion.Original, true, Nothing))
            ' Positions 12 and 13: pre_consegna, bound as WChar text.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_consegna", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_consegna", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_validita", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_validita", Global.System.Data.DataRowVersion.Original, true, Nothing))
            ' Positions 14 and 15: pre_validita, bound and compared as text.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_validita", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_validita", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_cpg", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_cpg", Global.System.Data.DataRowVersion.Original, true, Nothing))
            ' Positions 16 to 21 cover pre_cpg, pre_ppg and pre_cpt, two parameters each and all
            ' text.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_cpg", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_cpg", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_ppg", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_ppg", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_ppg", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_ppg", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_cpt", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_cpt", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_cpt", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_cpt", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Positions 22 and 23: pre_tipodocumento. pre_note, which sits between pre_cpt and
            ' pre_tipodocumento in the SELECT, is absent here.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_tipodocumento", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_tipodocumento", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_tipodocumento", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_tipodocumento", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Positions 24 and 25: pre_tiposervizio.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_tiposervizio", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_tiposervizio", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_tiposervizio", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_tiposervizio", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Positions 26 to 29 cover the two costruttore text columns, each as a flag followed
            ' by its original value.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_ragionesocialecostruttore", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_ragionesocialecostruttore", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_ragionesocialecostruttore", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_ragionesocialecostruttore", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_referentedelcostruttore", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_referentedelcostruttore", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_referentedelcostruttore", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_referentedelcostruttore", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Positions 30 and 31: pre_modello, the last text pair before the two Boolean columns.
            ' pre_notegenerali, which follows it in the SELECT, is skipped.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_modello", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_modello", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_modello", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_modello", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Positions 32 to 35: pre_accettato and pre_dir have their values bound as Boolean,
            ' while their IsNull flags remain Integer.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_accettato", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_accettato", Global.System.Data.DataRowVersion.Original, true, Nothing))
            ' Example: an original pre_accettato of False gives flag 0 and compares pre_accettato
            ' = False. An original DBNull gives flag 1 and relies on IS NULL instead.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_accettato", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_accettato", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_dir", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_dir", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_dir", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_dir", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Positions 36 and 37: pre_tipomacchina, text again after the two Booleans.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_tipomacchina", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_tipomacchina", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_tipomacchina", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_tipomacchina", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Positions 38 and 39: pre_annocostruzione is bound as WChar, so the comparison is
            ' made on text, not on a number.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_annocostruzione", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_annocostruzione", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_annocostruzione", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_annocostruzione", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Positions 40 and 41: pre_destinazioneuso.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_destinazioneuso", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_destinazioneuso", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_destinazioneuso", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_destinazioneuso", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Positions 42 and 43: pre_formatoeditoriale, the last pair. The four LongVarWChar
            ' columns never appear in this list.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_formatoeditoriale", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_formatoeditoriale", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_formatoeditoriale", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_formatoeditoriale", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' The insert writes 25 columns and leaves out pre_id, so the key value has to come
            ' from the database.
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The column list and the 25 placeholders line up one to one with the parameters added
            ' below. Adding a column means adding it at the same position in the list, in VALUES
            ' and in the Parameters collection.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `Preventivi_locale` (`pre_idprec`, `pre_id_rifest`, `pre_data`, `pre"& _ 
                    "_codcli`, `pre_descrizione`, `pre_referente`, `pre_consegna`, `pre_validita`, `p"& _ 
                    "re_cpg`, `pre_ppg`, `pre_cpt`, `pre_note`, `pre_tipodocumento`, `pre_tiposervizi"& _ 
                    "o`, `pre_ragionesocialecostruttore`, `pre_referentedelcostruttore`, `pre_modello"& _ 
                    "`, `pre_notegenerali`, `pre_accettato`, `pre_dir`, `pre_tipomacchina`, `pre_anno"& _ 
                    "costruzione`, `pre_destinazioneuso`, `pre_formatoeditoriale`, `pre_formatodocume"& _ 
                    "ntofinale`) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, "& _ 
                    "?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Position 1. Every insert parameter reads DataRowVersion.Current and has
            ' SourceColumnNullMapping false, so a DBNull in the row is sent as NULL.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_idprec", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_idprec", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Position 2: pre_id_rifest, Integer like pre_idprec.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_id_rifest", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_id_rifest", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Position 3: pre_data is sent as OleDbType.Date from the Current version.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_data", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_data", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Position 4: pre_codcli as WChar text.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_codcli", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_codcli", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Position 5: pre_descrizione is bound as LongVarWChar, the long-text type, unlike the
            ' WChar columns around it.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_descrizione", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_descrizione", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Positions 6 to 11 are the plain text columns from pre_referente to pre_cpt, in the
            ' same order as the column list.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_referente", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_referente", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_consegna", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_consegna", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_validita", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_validita", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_cpg", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_cpg", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_ppg", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_ppg", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_cpt", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_cpt", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Position 12: pre_note, the second LongVarWChar column.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_note", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_note", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Positions 13 to 17 run from pre_tipodocumento to pre_modello, all WChar.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_tipodocumento", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_tipodocumento", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_tiposervizio", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_tiposervizio", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_ragionesocialecostruttore", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_ragionesocialecostruttore", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_referentedelcostruttore", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_referentedelcostruttore", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_modello", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_modello", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Position 18: pre_notegenerali, the third LongVarWChar column.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_notegenerali", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_notegenerali", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Positions 19 and 20: pre_accettato and pre_dir are sent as Boolean values.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_accettato", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_accettato", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_dir", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_dir", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Positions 21 to 24: pre_tipomacchina, pre_annocostruzione, pre_destinazioneuso and
            ' pre_formatoeditoriale, all WChar text.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_tipomacchina", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_tipomacchina", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_annocostruzione", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_annocostruzione", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_destinazioneuso", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_destinazioneuso", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_formatoeditoriale", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_formatoeditoriale", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Position 25, the last placeholder: pre_formatodocumentofinale, the fourth
            ' LongVarWChar column. It also closes the SET list of the update.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_formatodocumentofinale", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_formatodocumentofinale", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' The update command has 68 parameters: 25 Current values for SET, followed by the
            ' same 43 Original-version parameters, in the same order, as the delete uses.
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' The WHERE clause has the same structure as the delete's: the original pre_id plus
            ' flag/value pairs for 21 columns. When the stored row differs in any of those
            ' columns, zero rows are affected and the adapter throws DBConcurrencyException rather
            ' than overwriting.
            Me._adapter.UpdateCommand.CommandText = "UPDATE `Preventivi_locale` SET `pre_idprec` = ?, `pre_id_rifest` = ?, `pre_data`"& _ 
                    " = ?, `pre_codcli` = ?, `pre_descrizione` = ?, `pre_referente` = ?, `pre_consegn"& _ 
                    "a` = ?, `pre_validita` = ?, `pre_cpg` = ?, `pre_ppg` = ?, `pre_cpt` = ?, `pre_no"& _ 
                    "te` = ?, `pre_tipodocumento` = ?, `pre_tiposervizio` = ?, `pre_ragionesocialecos"& _ 
                    "truttore` = ?, `pre_referentedelcostruttore` = ?, `pre_modello` = ?, `pre_notege"& _ 
                    "nerali` = ?, `pre_accettato` = ?, `pre_dir` = ?, `pre_tipomacchina` = ?, `pre_an"& _ 
                    "nocostruzione` = ?, `pre_destinazioneuso` = ?, `pre_formatoeditoriale` = ?, `pre"& _ 
                    "_formatodocumentofinale` = ? WHERE ((`pre_id` = ?) AND ((? = 1 AND `pre_idprec` "& _ 
                    "IS NULL) OR (`pre_idprec` = ?)) AND ((? = 1 AND `pre_id_rifest` IS NULL) OR (`pr"& _ 
                    "e_id_rifest` = ?)) AND ((? = 1 AND `pre_data` IS NULL) OR (`pre_data` = ?)) AND "& _ 
                    "((? = 1 AND `pre_codcli` IS NULL) OR (`pre_codcli` = ?)) AND ((? = 1 AND `pre_re"& _ 
                    "ferente` IS NULL) OR (`pre_referente` = ?)) AND ((? = 1 AND `pre_consegna` IS NU"& _ 
                    "LL) OR (`pre_consegna` = ?)) AND ((? = 1 AND `pre_validita` IS NULL) OR (`pre_va"& _ 
                    "lidita` = ?)) AND ((? = 1 AND `pre_cpg` IS NULL) OR (`pre_cpg` = ?)) AND ((? = 1"& _ 
                    " AND `pre_ppg` IS NULL) OR (`pre_ppg` = ?)) AND ((? = 1 AND `pre_cpt` IS NULL) O"& _ 
                    "R (`pre_cpt` = ?)) AND ((? = 1 AND `pre_tipodocumento` IS NULL) OR (`pre_tipodoc"& _ 
                    "umento` = ?)) AND ((? = 1 AND `pre_tiposervizio` IS NULL) OR (`pre_tiposervizio`"& _ 
                    " = ?)) AND ((? = 1 AND `pre_ragionesocialecostruttore` IS NULL) OR (`pre_ragione"& _ 
                    "socialecostruttore` = ?)) AND ((? = 1 AND `pre_referentedelcostruttore` IS NULL)"& _ 
                    " OR (`pre_referentedelcostruttore` = ?)) AND ((? = 1 AND `pre_modello` IS NULL) "& _ 
                    "OR (`pre_modello` = ?)) AND ((? = 1 AND `pre_accettato` IS NULL) OR (`pre_accett"& _ 
                    "ato` = ?)) AND ((? = 1 AND `pre_dir` IS NULL) OR (`pre_dir` = ?)) AND ((? = 1 AN"& _ 
                    "D `pre_tipomacchina` IS NULL) OR (`pre_tipomacchina` = ?)) AND ((? = 1 AND `pre_"& _ 
                    "annocostruzione` IS NULL) OR (`pre_annocostruzione` = ?)) AND ((? = 1 AND `pre_d"& _ 
                    "estinazioneuso` IS NULL) OR (`pre_destinazioneuso` = ?)) AND ((? = 1 AND `pre_fo"& _ 
                    "rmatoeditoriale` IS NULL) OR (`pre_formatoeditoriale` = ?)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Positions 1 to 25 fill the SET list from the Current version, in the column order of
            ' the statement. These are the edited values written back.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_idprec", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_idprec", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_id_rifest", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_id_rifest", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Position 3: the current pre_data as OleDbType.Date.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_data", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_data", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_codcli", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_codcli", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Position 5: pre_descrizione is set from the Current version as long text but has no
            ' counterpart in the WHERE section, so it is written without a concurrency check.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_descrizione", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_descrizione", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_referente", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_referente", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_consegna", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_consegna", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_validita", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_validita", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_cpg", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_cpg", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_ppg", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_ppg", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_cpt", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_cpt", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Position 12: pre_note, also LongVarWChar, is likewise written but not compared.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_note", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_note", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_tipodocumento", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_tipodocumento", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_tiposervizio", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_tiposervizio", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_ragionesocialecostruttore", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_ragionesocialecostruttore", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_referentedelcostruttore", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_referentedelcostruttore", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_modello", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_modello", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Position 18: pre_notegenerali is written as long text and not compared.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_notegenerali", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_notegenerali", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Positions 19 and 20: the Boolean values of pre_accettato and pre_dir as they stand
            ' in the edited row.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_accettato", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_accettato", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_dir", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_dir", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_tipomacchina", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_tipomacchina", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_annocostruzione", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_annocostruzione", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_destinazioneuso", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_destinazioneuso", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_formatoeditoriale", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_formatoeditoriale", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Position 25 ends the SET values. The next parameter starts the WHERE section at
            ' position 26.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pre_formatodocumentofinale", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_formatodocumentofinale", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Position 26: the original pre_id identifies the row. Because it reads the Original
            ' version, the row is still located if pre_id was changed in the DataTable, even
            ' though pre_id itself is not in the SET list.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_id", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_id", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Positions 27 onward alternate a flag and an original value for each compared column:
            ' 27 and 28 for pre_idprec, 29 and 30 for pre_id_rifest, and so on up to 67 and 68 for
            ' pre_formatoeditoriale.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_idprec", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_idprec", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_idprec", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_idprec", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_id_rifest", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_id_rifest", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_id_rifest", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_id_rifest", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Positions 31 and 32: an Integer flag and the Date value for pre_data.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_data", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_data", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_data", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_data", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Positions 33 to 56 hold the text pairs from pre_codcli to pre_modello, the same
            ' twelve columns in the same order as in the delete.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_codcli", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_codcli", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_codcli", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_codcli", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_referente", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_referente", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_referente", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_referente", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_consegna", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_consegna", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_consegna", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_consegna", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_validita", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_validita", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_validita", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_validita", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_cpg", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_cpg", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_cpg", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_cpg", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_ppg", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_ppg", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_ppg", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_ppg", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_cpt", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_cpt", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_cpt", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_cpt", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_tipodocumento", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_tipodocumento", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_tipodocumento", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_tipodocumento", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_tiposervizio", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_tiposervizio", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_tiposervizio", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_tiposervizio", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_ragionesocialecostruttore", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_ragionesocialecostruttore", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_ragionesocialecostruttore", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_ragionesocialecostruttore", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_referentedelcostruttore", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_referentedelcostruttore", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_referentedelcostruttore", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_referentedelcostruttore", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_modello", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_modello", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_modello", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_modello", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Positions 57 and 58: pre_accettato, with an Integer flag and a Boolean value.
            ' Example: an original True gives flag 0 and compares pre_accettato = True.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_accettato", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_accettato", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_accettato", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_accettato", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Positions 59 and 60: pre_dir, with the same Boolean handling.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_dir", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_dir", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_dir", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_dir", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Positions 61 and 62: pre_tipomacchina.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_tipomacchina", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_tipomacchina", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_tipomacchina", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_tipomacchina", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Positions 63 and 64: pre_annocostruzione is bound as WChar text here, in both SET
            ' and WHERE.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_annocostruzione", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_annocostruzione", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_annocostruzione", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_annocostruzione", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Positions 65 and 66: pre_destinazioneuso.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_destinazioneuso", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_destinazioneuso", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_destinazioneuso", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_destinazioneuso", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_pre_formatoeditoriale", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_formatoeditoriale", Global.System.Data.DataRowVersion.Original, true, Nothing))
            ' Position 68, the last. pre_formatodocumentofinale is set at position 25 but has no
            ' comparison pair.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_pre_formatoeditoriale", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pre_formatoeditoriale", Global.System.Data.DataRowVersion.Original, false, Nothing))
        End Sub
        
        ''' <summary>
        ''' Each instance creates its own connection object from the
        ''' DBPreventiviPrivirioConnectionString setting. It stays closed until Fill or Update opens
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection
            Me._connection.ConnectionString = Global.PreventiviQuanoren.My.MySettings.Default.DBPreventiviPrivirioConnectionString
        End Sub
        
        ''' <summary>
        ''' Selects all 26 columns without a filter, so Fill loads the entire Preventivi_locale
        ''' table each time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT pre_id, pre_idprec, pre_id_rifest, pre_data, pre_codcli, pre_descrizione,"& _ 
                    " pre_referente, pre_consegna, pre_validita, pre_cpg, pre_ppg, pre_cpt, pre_note,"& _ 
                    " pre_tipodocumento, pre_tiposervizio, pre_ragionesocialecostruttore, pre_referen"& _ 
                    "tedelcostruttore, pre_modello, pre_notegenerali, pre_accettato, pre_dir, pre_tip"& _ 
                    "omacchina, pre_annocostruzione, pre_destinazioneuso, pre_formatoeditoriale, pre_"& _ 
                    "formatodocumentofinale FROM Preventivi_locale"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        ''' <summary>
        ''' Binds the query as SelectCommand on each call, clears the table when ClearBeforeFill is
        ''' True, and fills. The adapter opens a closed connection and closes it afterwards, and
        ''' returns the number of rows added or refreshed, 0 when the table is empty. When clearing
        ''' is on, a Nothing table throws on Clear.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DBPreventiviPrivirioDataSet.Preventivi_localeDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Sends pending changes: Added rows go to the 25-parameter insert, Modified rows to the
        ''' 68-parameter update and Deleted rows to the 43-parameter delete. It returns the number
        ''' of rows affected. A row changed by another user in one of the 21 checked columns stops
        ''' the call with DBConcurrencyException. Rows already sent stay written unless a
        ''' Transaction was assigned and is rolled back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DBPreventiviPrivirioDataSet.Preventivi_localeDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        ''' <summary>
        ''' Same dispatch, limited to the rows passed in. Rows in the Unchanged state are skipped,
        ''' and an empty array returns 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
End Namespace
