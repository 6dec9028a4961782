Partial Public Class DBPreventiviPrivirioDataSet
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub OperatoriRowChangeEventHandler(ByVal sender As Object, ByVal e As OperatoriRowChangeEvent)
    
    Public Delegate Sub Preventivi_localeRowChangeEventHandler(ByVal sender As Object, ByVal e As Preventivi_localeRowChangeEvent)
    
    Public Delegate Sub RighePreventivoRowChangeEventHandler(ByVal sender As Object, ByVal e As RighePreventivoRowChangeEvent)
    
    Public Delegate Sub SupportoFinaleDocumentoRowChangeEventHandler(ByVal sender As Object, ByVal e As SupportoFinaleDocumentoRowChangeEvent)
    
    Public Delegate Sub TipoDocumentoRowChangeEventHandler(ByVal sender As Object, ByVal e As TipoDocumentoRowChangeEvent)
    
    Public Delegate Sub TraduzioniRowChangeEventHandler(ByVal sender As Object, ByVal e As TraduzioniRowChangeEvent)
    
    Public Delegate Sub TipoServizioRowChangeEventHandler(ByVal sender As Object, ByVal e As TipoServizioRowChangeEvent)
    
    Public Delegate Sub MaterialeFornitoRowChangeEventHandler(ByVal sender As Object, ByVal e As MaterialeFornitoRowChangeEvent)
    
    Public Delegate Sub LingueRowChangeEventHandler(ByVal sender As Object, ByVal e As LingueRowChangeEvent)
    
    Public Delegate Sub TipoOreRowChangeEventHandler(ByVal sender As Object, ByVal e As TipoOreRowChangeEvent)
    
    Public Delegate Sub NumeroCopieRowChangeEventHandler(ByVal sender As Object, ByVal e As NumeroCopieRowChangeEvent)
    
    Public Delegate Sub ClientiRowChangeEventHandler(ByVal sender As Object, ByVal e As ClientiRowChangeEvent)
    
    Public Delegate Sub ArticoliRowChangeEventHandler(ByVal sender As Object, ByVal e As ArticoliRowChangeEvent)
    
    Public Delegate Sub cptRowChangeEventHandler(ByVal sender As Object, ByVal e As cptRowChangeEvent)
    
    Public Delegate Sub cpgRowChangeEventHandler(ByVal sender As Object, ByVal e As cpgRowChangeEvent)
    
    Public Delegate Sub ppgRowChangeEventHandler(ByVal sender As Object, ByVal e As ppgRowChangeEvent)
    
    Public Delegate Sub FormatoFileRowChangeEventHandler(ByVal sender As Object, ByVal e As FormatoFileRowChangeEvent)
    
    Public Delegate Sub DesVarRowChangeEventHandler(ByVal sender As Object, ByVal e As DesVarRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FormatoFileRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FormatoFileRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FormatoFileRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FormatoFileRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DesVarRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DesVarRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DesVarRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DesVarRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
