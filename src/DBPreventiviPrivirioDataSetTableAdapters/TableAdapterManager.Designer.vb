Option Strict Off
Option Explicit On

Namespace DBPreventiviPrivirioDataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager è utilizzato per gestire le transazioni per le TableAdapter utilizzate 
    '''nel DataSet. Il metodo UpdateAll può essere utilizzato per eseguire il comando INSERT, UPDATE o DELETE 
    '''necessario secondo l'ordine appropriato all'interno di una singola transazione, che consente di 
    '''mantenere l'integrità referenziale anche durante l'aggiornamento in più tabelle correlate.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSDesi"& _ 
        "gner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Public Class TableAdapterManager
        Inherits System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _clientiTableAdapter As ClientiTableAdapter
        
        Private _operatoriTableAdapter As OperatoriTableAdapter
        
        Private _lingueTableAdapter As LingueTableAdapter
        
        Private _numeroCopieTableAdapter As NumeroCopieTableAdapter
        
        Private _tipoOreTableAdapter As TipoOreTableAdapter
        
        Private _tipoDocumentoTableAdapter As TipoDocumentoTableAdapter
        
        Private _tipoServizioTableAdapter As TipoServizioTableAdapter
        
        Private _supportoFinaleDocumentoTableAdapter As SupportoFinaleDocumentoTableAdapter
        
        Private _cpgTableAdapter As cpgTableAdapter
        
        Private _ppgTableAdapter As ppgTableAdapter
        
        Private _cptTableAdapter As cptTableAdapter
        
        Private _preventivi_localeTableAdapter As Preventivi_localeTableAdapter
        
        Private _righePreventivoTableAdapter As RighePreventivoTableAdapter
        
        Private _traduzioniTableAdapter As TraduzioniTableAdapter
        
        Private _materialeFornitoTableAdapter As MaterialeFornitoTableAdapter
        
        Private _formatoFileTableAdapter As FormatoFileTableAdapter
        
        Private _desVarTableAdapter As DesVarTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As System.Data.IDbConnection
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ClientiTableAdapter() As ClientiTableAdapter
            Get
                Return Me._clientiTableAdapter
            End Get
            Set
                Me._clientiTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property OperatoriTableAdapter() As OperatoriTableAdapter
            Get
                Return Me._operatoriTableAdapter
            End Get
            Set
                Me._operatoriTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property LingueTableAdapter() As LingueTableAdapter
            Get
                Return Me._lingueTableAdapter
            End Get
            Set
                Me._lingueTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property NumeroCopieTableAdapter() As NumeroCopieTableAdapter
            Get
                Return Me._numeroCopieTableAdapter
            End Get
            Set
                Me._numeroCopieTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TipoOreTableAdapter() As TipoOreTableAdapter
            Get
                Return Me._tipoOreTableAdapter
            End Get
            Set
                Me._tipoOreTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TipoDocumentoTableAdapter() As TipoDocumentoTableAdapter
            Get
                Return Me._tipoDocumentoTableAdapter
            End Get
            Set
                Me._tipoDocumentoTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TipoServizioTableAdapter() As TipoServizioTableAdapter
            Get
                Return Me._tipoServizioTableAdapter
            End Get
            Set
                Me._tipoServizioTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property SupportoFinaleDocumentoTableAdapter() As SupportoFinaleDocumentoTableAdapter
            Get
                Return Me._supportoFinaleDocumentoTableAdapter
            End Get
            Set
                Me._supportoFinaleDocumentoTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property cpgTableAdapter() As cpgTableAdapter
            Get
                Return Me._cpgTableAdapter
            End Get
            Set
                Me._cpgTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ppgTableAdapter() As ppgTableAdapter
            Get
                Return Me._ppgTableAdapter
            End Get
            Set
                Me._ppgTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property cptTableAdapter() As cptTableAdapter
            Get
                Return Me._cptTableAdapter
            End Get
            Set
                Me._cptTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Preventivi_localeTableAdapter() As Preventivi_localeTableAdapter
            Get
                Return Me._preventivi_localeTableAdapter
            End Get
            Set
                Me._preventivi_localeTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property RighePreventivoTableAdapter() As RighePreventivoTableAdapter
            Get
                Return Me._righePreventivoTableAdapter
            End Get
            Set
                Me._righePreventivoTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TraduzioniTableAdapter() As TraduzioniTableAdapter
            Get
                Return Me._traduzioniTableAdapter
            End Get
            Set
                Me._traduzioniTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property MaterialeFornitoTableAdapter() As MaterialeFornitoTableAdapter
            Get
                Return Me._materialeFornitoTableAdapter
            End Get
            Set
                Me._materialeFornitoTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property FormatoFileTableAdapter() As FormatoFileTableAdapter
            Get
                Return Me._formatoFileTableAdapter
            End Get
            Set
                Me._formatoFileTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DesVarTableAdapter() As DesVarTableAdapter
            Get
                Return Me._desVarTableAdapter
            End Get
            Set
                Me._desVarTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._clientiTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._clientiTableAdapter.Connection) Is Nothing)) Then
                    Return Me._clientiTableAdapter.Connection
                End If
                If ((Not (Me._operatoriTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._operatoriTableAdapter.Connection) Is Nothing)) Then
                    Return Me._operatoriTableAdapter.Connection
                End If
                If ((Not (Me._lingueTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._lingueTableAdapter.Connection) Is Nothing)) Then
                    Return Me._lingueTableAdapter.Connection
                End If
                If ((Not (Me._numeroCopieTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._numeroCopieTableAdapter.Connection) Is Nothing)) Then
                    Return Me._numeroCopieTableAdapter.Connection
                End If
                If ((Not (Me._tipoOreTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tipoOreTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tipoOreTableAdapter.Connection
                End If
                If ((Not (Me._tipoDocumentoTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tipoDocumentoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tipoDocumentoTableAdapter.Connection
                End If
                If ((Not (Me._tipoServizioTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tipoServizioTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tipoServizioTableAdapter.Connection
                End If
                If ((Not (Me._supportoFinaleDocumentoTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._supportoFinaleDocumentoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._supportoFinaleDocumentoTableAdapter.Connection
                End If
                If ((Not (Me._cpgTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cpgTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cpgTableAdapter.Connection
                End If
                If ((Not (Me._ppgTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._ppgTableAdapter.Connection) Is Nothing)) Then
                    Return Me._ppgTableAdapter.Connection
                End If
                If ((Not (Me._cptTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cptTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cptTableAdapter.Connection
                End If
                If ((Not (Me._preventivi_localeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._preventivi_localeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._preventivi_localeTableAdapter.Connection
                End If
                If ((Not (Me._righePreventivoTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._righePreventivoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._righePreventivoTableAdapter.Connection
                End If
                If ((Not (Me._traduzioniTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._traduzioniTableAdapter.Connection) Is Nothing)) Then
                    Return Me._traduzioniTableAdapter.Connection
                End If
                If ((Not (Me._materialeFornitoTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._materialeFornitoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._materialeFornitoTableAdapter.Connection
                End If
                If ((Not (Me._formatoFileTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._formatoFileTableAdapter.Connection) Is Nothing)) Then
                    Return Me._formatoFileTableAdapter.Connection
                End If
                If ((Not (Me._desVarTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._desVarTableAdapter.Connection) Is Nothing)) Then
                    Return Me._desVarTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.BrowsableAttribute(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._clientiTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._operatoriTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._lingueTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._numeroCopieTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tipoOreTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tipoDocumentoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tipoServizioTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._supportoFinaleDocumentoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cpgTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._ppgTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cptTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._preventivi_localeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._righePreventivoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._traduzioniTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._materialeFornitoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._formatoFileTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._desVarTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
        '''<summary>
        '''Aggiorna il database in base allo stato di riga.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As DBPreventiviPrivirioDataSet, ByVal allChangedRows As System.Collections.Generic.List(Of System.Data.DataRow), ByVal allAddedRows As System.Collections.Generic.List(Of System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._preventivi_localeTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.Preventivi_locale.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    Me.SortSelfReferenceRows(updatedRows, dataSet.Relations("Preventivi_locale_Preventivi_locale"), false)
                    result = (result + Me._preventivi_localeTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._traduzioniTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.Traduzioni.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._traduzioniTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._righePreventivoTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.RighePreventivo.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._righePreventivoTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._materialeFornitoTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.MaterialeFornito.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._materialeFornitoTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._ppgTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.ppg.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._ppgTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cptTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.cpt.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cptTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._desVarTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.DesVar.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._desVarTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._formatoFileTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.FormatoFile.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._formatoFileTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._lingueTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.Lingue.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._lingueTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._numeroCopieTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.NumeroCopie.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._numeroCopieTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._clientiTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.Clienti.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._clientiTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._operatoriTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.Operatori.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._operatoriTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tipoOreTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.TipoOre.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tipoOreTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._supportoFinaleDocumentoTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.SupportoFinaleDocumento.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._supportoFinaleDocumentoTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cpgTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.cpg.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cpgTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tipoDocumentoTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.TipoDocumento.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tipoDocumentoTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tipoServizioTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.TipoServizio.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tipoServizioTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Aggiorna il database in base allo stato di riga.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateInsertedRows(ByVal dataSet As DBPreventiviPrivirioDataSet, ByVal allAddedRows As System.Collections.Generic.List(Of System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._preventivi_localeTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.Preventivi_locale.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    Me.SortSelfReferenceRows(addedRows, dataSet.Relations("Preventivi_locale_Preventivi_locale"), false)
                    result = (result + Me._preventivi_localeTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._traduzioniTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.Traduzioni.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._traduzioniTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._righePreventivoTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.RighePreventivo.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._righePreventivoTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._materialeFornitoTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.MaterialeFornito.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._materialeFornitoTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._ppgTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.ppg.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._ppgTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._cptTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.cpt.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._cptTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._desVarTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.DesVar.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._desVarTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._formatoFileTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.FormatoFile.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._formatoFileTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._lingueTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.Lingue.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._lingueTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._numeroCopieTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.NumeroCopie.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._numeroCopieTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._clientiTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.Clienti.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._clientiTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._operatoriTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.Operatori.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._operatoriTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tipoOreTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.TipoOre.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tipoOreTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._supportoFinaleDocumentoTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.SupportoFinaleDocumento.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._supportoFinaleDocumentoTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._cpgTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.cpg.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._cpgTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tipoDocumentoTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.TipoDocumento.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tipoDocumentoTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tipoServizioTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.TipoServizio.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tipoServizioTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Aggiorna il database in base allo stato di riga.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateDeletedRows(ByVal dataSet As DBPreventiviPrivirioDataSet, ByVal allChangedRows As System.Collections.Generic.List(Of System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._tipoServizioTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.TipoServizio.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tipoServizioTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tipoDocumentoTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.TipoDocumento.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tipoDocumentoTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cpgTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.cpg.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cpgTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._supportoFinaleDocumentoTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.SupportoFinaleDocumento.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._supportoFinaleDocumentoTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tipoOreTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.TipoOre.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tipoOreTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._operatoriTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.Operatori.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._operatoriTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._clientiTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.Clienti.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._clientiTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._numeroCopieTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.NumeroCopie.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._numeroCopieTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._lingueTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.Lingue.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._lingueTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._formatoFileTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.FormatoFile.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._formatoFileTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._desVarTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.DesVar.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._desVarTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cptTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.cpt.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cptTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._ppgTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.ppg.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._ppgTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._materialeFornitoTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.MaterialeFornito.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._materialeFornitoTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._righePreventivoTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.RighePreventivo.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._righePreventivoTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._traduzioniTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.Traduzioni.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._traduzioniTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._preventivi_localeTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.Preventivi_locale.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    Me.SortSelfReferenceRows(deletedRows, dataSet.Relations("Preventivi_locale_Preventivi_locale"), true)
                    result = (result + Me._preventivi_localeTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Ottenere le DataRow aggiornate con un valore di colonna che fa riferimento all'oggetto DataRow aggiunto originale.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function GetRealUpdatedRows(ByVal updatedRows() As System.Data.DataRow, ByVal allAddedRows As System.Collections.Generic.List(Of System.Data.DataRow)) As System.Data.DataRow()
            If ((updatedRows Is Nothing)  _
                        OrElse (updatedRows.Length < 1)) Then
                Return updatedRows
            End If
            If ((allAddedRows Is Nothing)  _
                        OrElse (allAddedRows.Count < 1)) Then
                Return updatedRows
            End If
            Dim realUpdatedRows As System.Collections.Generic.List(Of System.Data.DataRow) = New System.Collections.Generic.List(Of System.Data.DataRow)()
            Dim i As Integer = 0
            Do While (i < updatedRows.Length)
                Dim row As System.Data.DataRow = updatedRows(i)
                If (allAddedRows.Contains(row) = false) Then
                    realUpdatedRows.Add(row)
                End If
                i = (i + 1)
            Loop
            Return realUpdatedRows.ToArray
        End Function
        
        '''<summary>
        '''Aggiorna tutte le tabelle nel DataSet.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function UpdateAll(ByVal dataSet As DBPreventiviPrivirioDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._clientiTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._clientiTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzare l"& _ 
                        "a stessa stringa di connessione.")
            End If
            If ((Not (Me._operatoriTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._operatoriTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzare l"& _ 
                        "a stessa stringa di connessione.")
            End If
            If ((Not (Me._lingueTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._lingueTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzare l"& _ 
                        "a stessa stringa di connessione.")
            End If
            If ((Not (Me._numeroCopieTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._numeroCopieTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzare l"& _ 
                        "a stessa stringa di connessione.")
            End If
            If ((Not (Me._tipoOreTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tipoOreTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzare l"& _ 
                        "a stessa stringa di connessione.")
            End If
            If ((Not (Me._tipoDocumentoTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tipoDocumentoTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzare l"& _ 
                        "a stessa stringa di connessione.")
            End If
            If ((Not (Me._tipoServizioTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tipoServizioTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzare l"& _ 
                        "a stessa stringa di connessione.")
            End If
            If ((Not (Me._supportoFinaleDocumentoTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._supportoFinaleDocumentoTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzare l"& _ 
                        "a stessa stringa di connessione.")
            End If
            If ((Not (Me._cpgTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cpgTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzare l"& _ 
                        "a stessa stringa di connessione.")
            End If
            If ((Not (Me._ppgTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._ppgTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzare l"& _ 
                        "a stessa stringa di connessione.")
            End If
            If ((Not (Me._cptTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cptTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzare l"& _ 
                        "a stessa stringa di connessione.")
            End If
            If ((Not (Me._preventivi_localeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._preventivi_localeTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzare l"& _ 
                        "a stessa stringa di connessione.")
            End If
            If ((Not (Me._righePreventivoTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._righePreventivoTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzare l"& _ 
                        "a stessa stringa di connessione.")
            End If
            If ((Not (Me._traduzioniTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._traduzioniTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzare l"& _ 
                        "a stessa stringa di connessione.")
            End If
            If ((Not (Me._materialeFornitoTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._materialeFornitoTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzare l"& _ 
                        "a stessa stringa di connessione.")
            End If
            If ((Not (Me._formatoFileTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._formatoFileTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzare l"& _ 
                        "a stessa stringa di connessione.")
            End If
            If ((Not (Me._desVarTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._desVarTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzare l"& _ 
                        "a stessa stringa di connessione.")
            End If
            Dim workConnection As System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New System.ApplicationException("TableAdapterManager non contiene informazioni di connessione. Impostare la pro"& _ 
                        "prietà TableAdapter di ciascun oggetto TableAdapterManager su un'istanza TableAd"& _ 
                        "apter valida.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And System.Data.ConnectionState.Broken)  _
                        = System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New System.ApplicationException("Impossibile avviare la transazione. La connessione dati corrente non supporta l"& _ 
                        "e transazioni oppure lo stato corrente non consente l'avvio della transazione.")
            End If
            Dim allChangedRows As System.Collections.Generic.List(Of System.Data.DataRow) = New System.Collections.Generic.List(Of System.Data.DataRow)()
            Dim allAddedRows As System.Collections.Generic.List(Of System.Data.DataRow) = New System.Collections.Generic.List(Of System.Data.DataRow)()
            Dim adaptersWithAcceptChangesDuringUpdate As System.Collections.Generic.List(Of System.Data.Common.DataAdapter) = New System.Collections.Generic.List(Of System.Data.Common.DataAdapter)()
            Dim revertConnections As System.Collections.Generic.Dictionary(Of Object, System.Data.IDbConnection) = New System.Collections.Generic.Dictionary(Of Object, System.Data.IDbConnection)()
            Dim result As Integer = 0
            Dim backupDataSet As System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Preparazione per l'aggiornamento ----
                '
                If (Not (Me._clientiTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._clientiTableAdapter, Me._clientiTableAdapter.Connection)
                    Me._clientiTableAdapter.Connection = CType(workConnection,System.Data.OleDb.OleDbConnection)
                    Me._clientiTableAdapter.Transaction = CType(workTransaction,System.Data.OleDb.OleDbTransaction)
                    If Me._clientiTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._clientiTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._clientiTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._operatoriTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._operatoriTableAdapter, Me._operatoriTableAdapter.Connection)
                    Me._operatoriTableAdapter.Connection = CType(workConnection,System.Data.OleDb.OleDbConnection)
                    Me._operatoriTableAdapter.Transaction = CType(workTransaction,System.Data.OleDb.OleDbTransaction)
                    If Me._operatoriTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._operatoriTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._operatoriTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._lingueTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._lingueTableAdapter, Me._lingueTableAdapter.Connection)
                    Me._lingueTableAdapter.Connection = CType(workConnection,System.Data.OleDb.OleDbConnection)
                    Me._lingueTableAdapter.Transaction = CType(workTransaction,System.Data.OleDb.OleDbTransaction)
                    If Me._lingueTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._lingueTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._lingueTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._numeroCopieTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._numeroCopieTableAdapter, Me._numeroCopieTableAdapter.Connection)
                    Me._numeroCopieTableAdapter.Connection = CType(workConnection,System.Data.OleDb.OleDbConnection)
                    Me._numeroCopieTableAdapter.Transaction = CType(workTransaction,System.Data.OleDb.OleDbTransaction)
                    If Me._numeroCopieTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._numeroCopieTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._numeroCopieTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tipoOreTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tipoOreTableAdapter, Me._tipoOreTableAdapter.Connection)
                    Me._tipoOreTableAdapter.Connection = CType(workConnection,System.Data.OleDb.OleDbConnection)
                    Me._tipoOreTableAdapter.Transaction = CType(workTransaction,System.Data.OleDb.OleDbTransaction)
                    If Me._tipoOreTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tipoOreTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tipoOreTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tipoDocumentoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tipoDocumentoTableAdapter, Me._tipoDocumentoTableAdapter.Connection)
                    Me._tipoDocumentoTableAdapter.Connection = CType(workConnection,System.Data.OleDb.OleDbConnection)
                    Me._tipoDocumentoTableAdapter.Transaction = CType(workTransaction,System.Data.OleDb.OleDbTransaction)
                    If Me._tipoDocumentoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tipoDocumentoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tipoDocumentoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tipoServizioTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tipoServizioTableAdapter, Me._tipoServizioTableAdapter.Connection)
                    Me._tipoServizioTableAdapter.Connection = CType(workConnection,System.Data.OleDb.OleDbConnection)
                    Me._tipoServizioTableAdapter.Transaction = CType(workTransaction,System.Data.OleDb.OleDbTransaction)
                    If Me._tipoServizioTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tipoServizioTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tipoServizioTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._supportoFinaleDocumentoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._supportoFinaleDocumentoTableAdapter, Me._supportoFinaleDocumentoTableAdapter.Connection)
                    Me._supportoFinaleDocumentoTableAdapter.Connection = CType(workConnection,System.Data.OleDb.OleDbConnection)
                    Me._supportoFinaleDocumentoTableAdapter.Transaction = CType(workTransaction,System.Data.OleDb.OleDbTransaction)
                    If Me._supportoFinaleDocumentoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._supportoFinaleDocumentoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._supportoFinaleDocumentoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._cpgTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cpgTableAdapter, Me._cpgTableAdapter.Connection)
                    Me._cpgTableAdapter.Connection = CType(workConnection,System.Data.OleDb.OleDbConnection)
                    Me._cpgTableAdapter.Transaction = CType(workTransaction,System.Data.OleDb.OleDbTransaction)
                    If Me._cpgTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cpgTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cpgTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._ppgTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ppgTableAdapter, Me._ppgTableAdapter.Connection)
                    Me._ppgTableAdapter.Connection = CType(workConnection,System.Data.OleDb.OleDbConnection)
                    Me._ppgTableAdapter.Transaction = CType(workTransaction,System.Data.OleDb.OleDbTransaction)
                    If Me._ppgTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ppgTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ppgTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._cptTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cptTableAdapter, Me._cptTableAdapter.Connection)
                    Me._cptTableAdapter.Connection = CType(workConnection,System.Data.OleDb.OleDbConnection)
                    Me._cptTableAdapter.Transaction = CType(workTransaction,System.Data.OleDb.OleDbTransaction)
                    If Me._cptTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cptTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cptTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._preventivi_localeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._preventivi_localeTableAdapter, Me._preventivi_localeTableAdapter.Connection)
                    Me._preventivi_localeTableAdapter.Connection = CType(workConnection,System.Data.OleDb.OleDbConnection)
                    Me._preventivi_localeTableAdapter.Transaction = CType(workTransaction,System.Data.OleDb.OleDbTransaction)
                    If Me._preventivi_localeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._preventivi_localeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._preventivi_localeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._righePreventivoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._righePreventivoTableAdapter, Me._righePreventivoTableAdapter.Connection)
                    Me._righePreventivoTableAdapter.Connection = CType(workConnection,System.Data.OleDb.OleDbConnection)
                    Me._righePreventivoTableAdapter.Transaction = CType(workTransaction,System.Data.OleDb.OleDbTransaction)
                    If Me._righePreventivoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._righePreventivoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._righePreventivoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._traduzioniTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._traduzioniTableAdapter, Me._traduzioniTableAdapter.Connection)
                    Me._traduzioniTableAdapter.Connection = CType(workConnection,System.Data.OleDb.OleDbConnection)
                    Me._traduzioniTableAdapter.Transaction = CType(workTransaction,System.Data.OleDb.OleDbTransaction)
                    If Me._traduzioniTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._traduzioniTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._traduzioniTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._materialeFornitoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._materialeFornitoTableAdapter, Me._materialeFornitoTableAdapter.Connection)
                    Me._materialeFornitoTableAdapter.Connection = CType(workConnection,System.Data.OleDb.OleDbConnection)
                    Me._materialeFornitoTableAdapter.Transaction = CType(workTransaction,System.Data.OleDb.OleDbTransaction)
                    If Me._materialeFornitoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._materialeFornitoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._materialeFornitoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._formatoFileTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._formatoFileTableAdapter, Me._formatoFileTableAdapter.Connection)
                    Me._formatoFileTableAdapter.Connection = CType(workConnection,System.Data.OleDb.OleDbConnection)
                    Me._formatoFileTableAdapter.Transaction = CType(workTransaction,System.Data.OleDb.OleDbTransaction)
                    If Me._formatoFileTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._formatoFileTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._formatoFileTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._desVarTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._desVarTableAdapter, Me._desVarTableAdapter.Connection)
                    Me._desVarTableAdapter.Connection = CType(workConnection,System.Data.OleDb.OleDbConnection)
                    Me._desVarTableAdapter.Transaction = CType(workTransaction,System.Data.OleDb.OleDbTransaction)
                    If Me._desVarTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._desVarTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._desVarTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Esegue l'aggiornamento nell'ordine appropriato ----
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '
                '---- Fine dell'aggiornamento ----
                '
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As System.Exception
                workTransaction.Rollback
                '---- ripristino dello stato
                If Me.BackupDataSetBeforeUpdate Then
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._clientiTableAdapter) Is Nothing) Then
                    Me._clientiTableAdapter.Connection = CType(revertConnections(Me._clientiTableAdapter),System.Data.OleDb.OleDbConnection)
                    Me._clientiTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._operatoriTableAdapter) Is Nothing) Then
                    Me._operatoriTableAdapter.Connection = CType(revertConnections(Me._operatoriTableAdapter),System.Data.OleDb.OleDbConnection)
                    Me._operatoriTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._lingueTableAdapter) Is Nothing) Then
                    Me._lingueTableAdapter.Connection = CType(revertConnections(Me._lingueTableAdapter),System.Data.OleDb.OleDbConnection)
                    Me._lingueTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._numeroCopieTableAdapter) Is Nothing) Then
                    Me._numeroCopieTableAdapter.Connection = CType(revertConnections(Me._numeroCopieTableAdapter),System.Data.OleDb.OleDbConnection)
                    Me._numeroCopieTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tipoOreTableAdapter) Is Nothing) Then
                    Me._tipoOreTableAdapter.Connection = CType(revertConnections(Me._tipoOreTableAdapter),System.Data.OleDb.OleDbConnection)
                    Me._tipoOreTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tipoDocumentoTableAdapter) Is Nothing) Then
                    Me._tipoDocumentoTableAdapter.Connection = CType(revertConnections(Me._tipoDocumentoTableAdapter),System.Data.OleDb.OleDbConnection)
                    Me._tipoDocumentoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tipoServizioTableAdapter) Is Nothing) Then
                    Me._tipoServizioTableAdapter.Connection = CType(revertConnections(Me._tipoServizioTableAdapter),System.Data.OleDb.OleDbConnection)
                    Me._tipoServizioTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._supportoFinaleDocumentoTableAdapter) Is Nothing) Then
                    Me._supportoFinaleDocumentoTableAdapter.Connection = CType(revertConnections(Me._supportoFinaleDocumentoTableAdapter),System.Data.OleDb.OleDbConnection)
                    Me._supportoFinaleDocumentoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cpgTableAdapter) Is Nothing) Then
                    Me._cpgTableAdapter.Connection = CType(revertConnections(Me._cpgTableAdapter),System.Data.OleDb.OleDbConnection)
                    Me._cpgTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._ppgTableAdapter) Is Nothing) Then
                    Me._ppgTableAdapter.Connection = CType(revertConnections(Me._ppgTableAdapter),System.Data.OleDb.OleDbConnection)
                    Me._ppgTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cptTableAdapter) Is Nothing) Then
                    Me._cptTableAdapter.Connection = CType(revertConnections(Me._cptTableAdapter),System.Data.OleDb.OleDbConnection)
                    Me._cptTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._preventivi_localeTableAdapter) Is Nothing) Then
                    Me._preventivi_localeTableAdapter.Connection = CType(revertConnections(Me._preventivi_localeTableAdapter),System.Data.OleDb.OleDbConnection)
                    Me._preventivi_localeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._righePreventivoTableAdapter) Is Nothing) Then
                    Me._righePreventivoTableAdapter.Connection = CType(revertConnections(Me._righePreventivoTableAdapter),System.Data.OleDb.OleDbConnection)
                    Me._righePreventivoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._traduzioniTableAdapter) Is Nothing) Then
                    Me._traduzioniTableAdapter.Connection = CType(revertConnections(Me._traduzioniTableAdapter),System.Data.OleDb.OleDbConnection)
                    Me._traduzioniTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._materialeFornitoTableAdapter) Is Nothing) Then
                    Me._materialeFornitoTableAdapter.Connection = CType(revertConnections(Me._materialeFornitoTableAdapter),System.Data.OleDb.OleDbConnection)
                    Me._materialeFornitoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._formatoFileTableAdapter) Is Nothing) Then
                    Me._formatoFileTableAdapter.Connection = CType(revertConnections(Me._formatoFileTableAdapter),System.Data.OleDb.OleDbConnection)
                    Me._formatoFileTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._desVarTableAdapter) Is Nothing) Then
                    Me._desVarTableAdapter.Connection = CType(revertConnections(Me._desVarTableAdapter),System.Data.OleDb.OleDbConnection)
                    Me._desVarTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overridable Sub SortSelfReferenceRows(ByVal rows() As System.Data.DataRow, ByVal relation As System.Data.DataRelation, ByVal childFirst As Boolean)
            System.Array.Sort(Of System.Data.DataRow)(rows, New SelfReferenceComparer(relation, childFirst))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overridable Function MatchTableAdapterConnection(ByVal inputConnection As System.Data.IDbConnection) As Boolean
            If (Not (Me._connection) Is Nothing) Then
                Return true
            End If
            If ((Me.Connection Is Nothing)  _
                        OrElse (inputConnection Is Nothing)) Then
                Return true
            End If
            If String.Equals(Me.Connection.ConnectionString, inputConnection.ConnectionString, System.StringComparison.Ordinal) Then
                Return true
            End If
            Return false
        End Function
        
        '''<summary>
        '''Aggiorna le righe in base alle relazioni di riga figlio/genitore.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Private Class SelfReferenceComparer
            Inherits Object
            Implements System.Collections.Generic.IComparer(Of System.Data.DataRow)
            
            Private _relation As System.Data.DataRelation
            
            Private _childFirst As Integer
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal relation As System.Data.DataRelation, ByVal childFirst As Boolean)
                MyBase.New
                Me._relation = relation
                If childFirst Then
                    Me._childFirst = -1
                Else
                    Me._childFirst = 1
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Function IsChildAndParent(ByVal child As System.Data.DataRow, ByVal parent As System.Data.DataRow) As Boolean
                Dim newParent As System.Data.DataRow = child.GetParentRow(Me._relation, System.Data.DataRowVersion.[Default])
                Do While ((Not (newParent) Is Nothing)  _
                            AndAlso ((Object.ReferenceEquals(newParent, child) = false)  _
                            AndAlso (Object.ReferenceEquals(newParent, parent) = false)))
                    newParent = newParent.GetParentRow(Me._relation, System.Data.DataRowVersion.[Default])
                Loop
                If (newParent Is Nothing) Then
                    newParent = child.GetParentRow(Me._relation, System.Data.DataRowVersion.Original)
                    Do While ((Not (newParent) Is Nothing)  _
                                AndAlso ((Object.ReferenceEquals(newParent, child) = false)  _
                                AndAlso (Object.ReferenceEquals(newParent, parent) = false)))
                        newParent = newParent.GetParentRow(Me._relation, System.Data.DataRowVersion.Original)
                    Loop
                End If
                If Object.ReferenceEquals(newParent, parent) Then
                    Return true
                Else
                    Return false
                End If
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function Compare(ByVal row1 As System.Data.DataRow, ByVal row2 As System.Data.DataRow) As Integer Implements System.Collections.Generic.IComparer(Of System.Data.DataRow).Compare
                If Object.ReferenceEquals(row1, row2) Then
                    Return 0
                End If
                If (row1 Is Nothing) Then
                    Return -1
                End If
                If (row2 Is Nothing) Then
                    Return 1
                End If
                If Me.IsChildAndParent(row1, row2) Then
                    Return Me._childFirst
                End If
                If Me.IsChildAndParent(row2, row1) Then
                    Return (-1 * Me._childFirst)
                End If
                Return 0
            End Function
        End Class
        
        '''<summary>
        '''Aggiorna le tabelle in ordine insert/update/delete per garantire l'integrità referenziale.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
