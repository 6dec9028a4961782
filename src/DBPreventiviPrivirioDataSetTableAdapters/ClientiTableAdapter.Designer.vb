Option Strict Off
Option Explicit On

Namespace DBPreventiviPrivirioDataSetTableAdapters
    
    Partial Public Class ClientiTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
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
                    ByVal cli_iban_cineur As String,  _
                    ByVal Original_cli_ditta As Global.System.Nullable(Of Short),  _
                    ByVal Original_cli_codice As String,  _
                    ByVal Original_cli_ragsoc As String,  _
                    ByVal Original_cli_ragsoc2 As String,  _
                    ByVal Original_cli_indirizzo As String,  _
                    ByVal Original_cli_localita As String,  _
                    ByVal Original_cli_cap As String,  _
                    ByVal Original_cli_provincia As String,  _
                    ByVal Original_cli_stato As String,  _
                    ByVal Original_cli_telefono1 As String,  _
                    ByVal Original_cli_telefono2 As String,  _
                    ByVal Original_cli_fax As String,  _
                    ByVal Original_cli_telex As String,  _
                    ByVal Original_cli_piva As String,  _
                    ByVal Original_cli_codfis As String,  _
                    ByVal Original_cli_banca As String,  _
                    ByVal Original_cli_cin As String,  _
                    ByVal Original_cli_abi As String,  _
                    ByVal Original_cli_cab As String,  _
                    ByVal Original_cli_clifor As String,  _
                    ByVal Original_cli_persona1 As String,  _
                    ByVal Original_cli_persona2 As String,  _
                    ByVal Original_cli_persona3 As String,  _
                    ByVal Original_cli_ccn As String,  _
                    ByVal Original_cli_note As String,  _
                    ByVal Original_cli_codpag As String,  _
                    ByVal Original_cli_aliiva As Global.System.Nullable(Of Short),  _
                    ByVal Original_cli_eseiva As Global.System.Nullable(Of Short),  _
                    ByVal Original_cli_dicese As String,  _
                    ByVal Original_cli_listino As Global.System.Nullable(Of Short),  _
                    ByVal Original_cli_scprz1 As Global.System.Nullable(Of Short),  _
                    ByVal Original_cli_scprz2 As Global.System.Nullable(Of Short),  _
                    ByVal Original_cli_sc_fattura As Global.System.Nullable(Of Short),  _
                    ByVal Original_cli_sn_bolli As String,  _
                    ByVal Original_cli_sn_incasso As String,  _
                    ByVal Original_cli_sp_trasporto As Global.System.Nullable(Of Single),  _
                    ByVal Original_cli_sp_imballo As Global.System.Nullable(Of Single),  _
                    ByVal Original_cli_sp_varie As Global.System.Nullable(Of Single),  _
                    ByVal Original_cli_codric As String,  _
                    ByVal Original_cli_email As String,  _
                    ByVal Original_cli_codage As String,  _
                    ByVal Original_cli_codzona As String,  _
                    ByVal Original_cli_codvett As String,  _
                    ByVal Original_cli_codsett As String,  _
                    ByVal Original_cli_codporto As String,  _
                    ByVal Original_cli_codclasse As String,  _
                    ByVal Original_cli_destdiv As String,  _
                    ByVal Original_cli_codvaluta As String,  _
                    ByVal Original_cli_codgruppo As String,  _
                    ByVal Original_cli_codstato As String,  _
                    ByVal Original_cli_codcategoria As String,  _
                    ByVal Original_cli_internet As String,  _
                    ByVal Original_cli_iban_paese As String,  _
                    ByVal Original_cli_iban_cineur As String) As Integer
            Return Me.Update(Original_cli_ditta, Original_cli_codice, cli_ragsoc, cli_ragsoc2, cli_indirizzo, cli_localita, cli_cap, cli_provincia, cli_stato, cli_telefono1, cli_telefono2, cli_fax, cli_telex, cli_piva, cli_codfis, cli_banca, cli_cin, cli_abi, cli_cab, cli_clifor, cli_persona1, cli_persona2, cli_persona3, cli_ccn, cli_note, cli_codpag, cli_aliiva, cli_eseiva, cli_dicese, cli_listino, cli_scprz1, cli_scprz2, cli_sc_fattura, cli_sn_bolli, cli_sn_incasso, cli_sp_trasporto, cli_sp_imballo, cli_sp_varie, cli_codric, cli_email, cli_codage, cli_codzona, cli_codvett, cli_codsett, cli_codporto, cli_codclasse, cli_destdiv, cli_codvaluta, cli_codgruppo, cli_codstato, cli_codcategoria, cli_internet, cli_iban_paese, cli_iban_cineur, Original_cli_ditta, Original_cli_codice, Original_cli_ragsoc, Original_cli_ragsoc2, Original_cli_indirizzo, Original_cli_localita, Original_cli_cap, Original_cli_provincia, Original_cli_stato, Original_cli_telefono1, Original_cli_telefono2, Original_cli_fax, Original_cli_telex, Original_cli_piva, Original_cli_codfis, Original_cli_banca, Original_cli_cin, Original_cli_abi, Original_cli_cab, Original_cli_clifor, Original_cli_persona1, Original_cli_persona2, Original_cli_persona3, Original_cli_ccn, Original_cli_note, Original_cli_codpag, Original_cli_aliiva, Original_cli_eseiva, Original_cli_dicese, Original_cli_listino, Original_cli_scprz1, Original_cli_scprz2, Original_cli_sc_fattura, Original_cli_sn_bolli, Original_cli_sn_incasso, Original_cli_sp_trasporto, Original_cli_sp_imballo, Original_cli_sp_varie, Original_cli_codric, Original_cli_email, Original_cli_codage, Original_cli_codzona, Original_cli_codvett, Original_cli_codsett, Original_cli_codporto, Original_cli_codclasse, Original_cli_destdiv, Original_cli_codvaluta, Original_cli_codgruppo, Original_cli_codstato, Original_cli_codcategoria, Original_cli_internet, Original_cli_iban_paese, Original_cli_iban_cineur)
        End Function
    End Class
    
End Namespace
