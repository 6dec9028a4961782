' Inserts one client record by copying 54 separate arguments, in declaration order, into the
' positional parameters 0 through 53 of the adapter's InsertCommand, then running that command
' once. Each argument is converted the same way: a String that is Nothing, or a Nullable without a
' value, becomes DBNull.Value, and any other value is passed through with its own type. The
' connection is opened only if it was not already open, and it is closed afterwards only if it had
' been closed, so it ends in the state the caller left it. The method relies on Me.Adapter
' exposing an InsertCommand whose parameter list matches this argument order exactly.
Option Strict Off
Option Explicit On

Namespace DBPreventiviPrivirioDataSetTableAdapters
    
    Partial Public Class ClientiTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' The DataObjectMethodAttribute with Insert and True marks this overload as the default
        ''' insert method that System.ComponentModel design-time data-source tools offer when
        ''' binding to this adapter. DebuggerNonUserCode makes the debugger step over its body. The
        ''' Integer result is whatever ExecuteNonQuery returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal cli_ditta As Global.System.Nullable(Of Short),  _
                    ByVal cli_codice As String,  _
                    ByVal cli_ragsoc As String,  _
                    ByVal cli_ragsoc2 As String,  _
                    ByVal cli_indirizzo As String,  _
                    ByVal cli_localita As String,  _
                    ByVal cli_cap As String,  _
                    ByVal cli_provincia As String,  _
                    ByVal cli_stato As String,  _
                    ByVal cli_telefono1 As String,  _
                    ByVal cli_telefono2 As String,  _
                    ByVal cli_fax As String,  _
                    ByVal cli_telex As String,  _
                    ByVal cli_piva As String,  _
                    ByVal cli_codfis As String,  _
                    ByVal cli_banca As String,  _
                    ByVal cli_cin As String,  _
                    ByVal cli_abi As String,  _
                    ByVal cli_cab As String,  _
                    ByVal cli_clifor As String,  _
                    ByVal cli_persona1 As String,  _
                    ByVal cli_persona2 As String,  _
                    ByVal cli_persona3 As String,  _
                    ByVal cli_ccn As String,  _
                    ByVal cli_note As String,  _
                    ByVal cli_codpag As String,  _
                    ByVal cli_aliiva As Global.System.Nullable(Of Short),  _
                    ByVal cli_eseiva As Global.System.Nullable(Of Short),  _
                    ByVal cli_dicese As String,  _
                    ByVal cli_listino As Global.System.Nullable(Of Short),  _
                    ByVal cli_scprz1 As Global.System.Nullable(Of Short),  _
                    ByVal cli_scprz2 As Global.System.Nullable(Of Short),  _
                    ByVal cli_sc_fattura As Global.System.Nullable(Of Short),  _
                    ByVal cli_sn_bolli As String,  _
                    ByVal cli_sn_incasso As String,  _
                    ByVal cli_sp_trasporto As Global.System.Nullable(Of Single),  _
                    ByVal cli_sp_imballo As Global.System.Nullable(Of Single),  _
                    ByVal cli_sp_varie As Global.System.Nullable(Of Single),  _
                    ByVal cli_codric As String,  _
                    ByVal cli_email As String,  _
                    ByVal cli_codage As String,  _
                    ByVal cli_codzona As String,  _
                    ByVal cli_codvett As String,  _
                    ByVal cli_codsett As String,  _
                    ByVal cli_codporto As String,  _
                    ByVal cli_codclasse As String,  _
                    ByVal cli_destdiv As String,  _
                    ByVal cli_codvaluta As String,  _
                    ByVal cli_codgruppo As String,  _
                    ByVal cli_codstato As String,  _
                    ByVal cli_codcategoria As String,  _
                    ByVal cli_internet As String,  _
                    ByVal cli_iban_paese As String,  _
                    ByVal cli_iban_cineur As String) As Integer
            ' Nullable(Of Short) arguments are tested with HasValue rather than Is Nothing. When a
            ' caller passes Nothing, the Nullable is empty, HasValue is False and the database
            ' receives NULL rather than zero. For example, cli_ditta = 5 sends the Short 5 to
            ' parameter 0, while cli_ditta = Nothing sends DBNull.Value.
            If (cli_ditta.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(cli_ditta.Value,Short)
            Else
                ' DBNull.Value is the value ADO.NET uses to send SQL NULL through a command
                ' parameter.
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' String arguments map Nothing to DBNull.Value. An empty string is not Nothing and is
            ' sent as an empty string, so "" and Nothing end up as different stored values. The
            ' CType to String on the Else branch leaves the value unchanged.
            If (cli_codice Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(cli_codice,String)
            End If
            If (cli_ragsoc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(cli_ragsoc,String)
            End If
            If (cli_ragsoc2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(cli_ragsoc2,String)
            End If
            If (cli_indirizzo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(cli_indirizzo,String)
            End If
            If (cli_localita Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(cli_localita,String)
            End If
            If (cli_cap Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(cli_cap,String)
            End If
            If (cli_provincia Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(cli_provincia,String)
            End If
            If (cli_stato Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(cli_stato,String)
            End If
            If (cli_telefono1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(cli_telefono1,String)
            End If
            If (cli_telefono2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(cli_telefono2,String)
            End If
            If (cli_fax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(cli_fax,String)
            End If
            If (cli_telex Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(cli_telex,String)
            End If
            ' Each parameter index is the argument's position in the signature, counted from zero:
            ' cli_piva is the fourteenth argument, so it uses index 13. Reordering the signature
            ' or the command's parameters without changing these indexes would write values into
            ' the wrong columns with no error.
            If (cli_piva Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(cli_piva,String)
            End If
            If (cli_codfis Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(cli_codfis,String)
            End If
            If (cli_banca Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(cli_banca,String)
            End If
            If (cli_cin Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(cli_cin,String)
            End If
            If (cli_abi Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(cli_abi,String)
            End If
            If (cli_cab Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(cli_cab,String)
            End If
            If (cli_clifor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(cli_clifor,String)
            End If
            If (cli_persona1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(cli_persona1,String)
            End If
            If (cli_persona2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(cli_persona2,String)
            End If
            If (cli_persona3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(cli_persona3,String)
            End If
            If (cli_ccn Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(cli_ccn,String)
            End If
            If (cli_note Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(cli_note,String)
            End If
            If (cli_codpag Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(cli_codpag,String)
            End If
            ' This follows the same HasValue rule as parameter 0. The Value is already a Short, so
            ' the CType only fixes the boxed type stored in the parameter as Short.
            If (cli_aliiva.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(cli_aliiva.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (cli_eseiva.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(cli_eseiva.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (cli_dicese Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(cli_dicese,String)
            End If
            If (cli_listino.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(cli_listino.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (cli_scprz1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(cli_scprz1.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (cli_scprz2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(cli_scprz2.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (cli_sc_fattura.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(cli_sc_fattura.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            ' No content check happens here. Any length or value reaches the command, and limits
            ' are enforced, if at all, only when ExecuteNonQuery runs.
            If (cli_sn_bolli Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(cli_sn_bolli,String)
            End If
            If (cli_sn_incasso Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(cli_sn_incasso,String)
            End If
            ' The three Nullable(Of Single) amounts follow the same HasValue rule. A value of 0 is
            ' sent as the number 0, not as NULL, so only an empty Nullable leaves the column NULL.
            If (cli_sp_trasporto.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(cli_sp_trasporto.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (cli_sp_imballo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(cli_sp_imballo.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (cli_sp_varie.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(cli_sp_varie.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            ' The remaining sixteen arguments, indexes 38 through 53, are all strings and use the
            ' Nothing-to-DBNull rule.
            If (cli_codric Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(cli_codric,String)
            End If
            If (cli_email Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(cli_email,String)
            End If
            If (cli_codage Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(cli_codage,String)
            End If
            If (cli_codzona Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(cli_codzona,String)
            End If
            If (cli_codvett Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(cli_codvett,String)
            End If
            If (cli_codsett Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(cli_codsett,String)
            End If
            If (cli_codporto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(cli_codporto,String)
            End If
            If (cli_codclasse Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(cli_codclasse,String)
            End If
            If (cli_destdiv Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(cli_destdiv,String)
            End If
            If (cli_codvaluta Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(cli_codvaluta,String)
            End If
            If (cli_codgruppo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(cli_codgruppo,String)
            End If
            If (cli_codstato Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(cli_codstato,String)
            End If
            If (cli_codcategoria Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(cli_codcategoria,String)
            End If
            If (cli_internet Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(cli_internet,String)
            End If
            If (cli_iban_paese Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(cli_iban_paese,String)
            End If
            ' Index 53 is the last one, so the command must expose at least 54 parameters. With
            ' fewer, this indexer throws and the method exits before any connection is opened,
            ' leaving the values set so far on the command.
            If (cli_iban_cineur Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(cli_iban_cineur,String)
            End If
            ' The state is captured before any Open call so the Finally block can tell a
            ' connection this method opened from one the caller already had open. Read after the
            ' Open, it would always show Open, and the connection would never be closed here.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            ' ConnectionState is a flags enumeration, so the Open bit is masked out rather than
            ' compared for equality. For example, Closed is 0, and 0 And Open gives 0, which
            ' differs from Open, so the connection is opened. A state of Open combined with
            ' Executing still has the Open bit set and is left alone.
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            ' Try/Finally makes the close step run even when ExecuteNonQuery throws, for example
            ' on a constraint violation, while the exception still reaches the caller unchanged.
            Try 
                ' The parameter values stay on the shared InsertCommand after return, and the next
                ' call overwrites all 54 of them. Two calls on the same adapter instance must
                ' therefore not run at the same time.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Only a connection that was exactly Closed on entry is closed again. A connection
                ' the caller already had open, for instance to run several inserts in a row, stays
                ' open and remains the caller's to close.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
