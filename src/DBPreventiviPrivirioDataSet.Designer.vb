Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DBPreventiviPrivirioDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DBPreventiviPrivirioDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableClienti As ClientiDataTable
    
    Private tableOperatori As OperatoriDataTable
    
    Private tableLingue As LingueDataTable
    
    Private tableNumeroCopie As NumeroCopieDataTable
    
    Private tableTipoOre As TipoOreDataTable
    
    Private tableTipoDocumento As TipoDocumentoDataTable
    
    Private tableTipoServizio As TipoServizioDataTable
    
    Private tableSupportoFinaleDocumento As SupportoFinaleDocumentoDataTable
    
    Private tablecpg As cpgDataTable
    
    Private tableppg As ppgDataTable
    
    Private tablecpt As cptDataTable
    
    Private tablePreventivi_locale As Preventivi_localeDataTable
    
    Private tableRighePreventivo As RighePreventivoDataTable
    
    Private tableArticoli As ArticoliDataTable
    
    Private tableTraduzioni As TraduzioniDataTable
    
    Private tableMaterialeFornito As MaterialeFornitoDataTable
    
    Private tableFormatoFile As FormatoFileDataTable
    
    Private tableDesVar As DesVarDataTable
    
    Private relationPreventivi_locale_Preventivi_locale As Global.System.Data.DataRelation
    
    Private relationPreventivi_locale_cpg As Global.System.Data.DataRelation
    
    Private relationPreventivi_locale_ppg As Global.System.Data.DataRelation
    
    Private relationPreventivi_locale_cpt As Global.System.Data.DataRelation
    
    Private relationPreventivi_locale_TipoDocumento As Global.System.Data.DataRelation
    
    Private relationPreventivi_locale_Clienti As Global.System.Data.DataRelation
    
    Private relationPreventivi_locale_TipoServizio As Global.System.Data.DataRelation
    
    Private relationRighePreventivo_Articoli As Global.System.Data.DataRelation
    
    Private relationPreventivi_locale_RighePreventivo As Global.System.Data.DataRelation
    
    Private relationTraduzioni_Lingue As Global.System.Data.DataRelation
    
    Private relationTraduzioni_Lingue1 As Global.System.Data.DataRelation
    
    Private relationPreventivi_locale_Traduzioni As Global.System.Data.DataRelation
    
    Private relationMaterialeFornito_SupportoFinaleDocumento As Global.System.Data.DataRelation
    
    Private relationMaterialeFornito_FormatoFile As Global.System.Data.DataRelation
    
    Private relationTraduzioni_FormatoFile As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Clienti")) Is Nothing) Then
                MyBase.Tables.Add(New ClientiDataTable(ds.Tables("Clienti")))
            End If
            If (Not (ds.Tables("Operatori")) Is Nothing) Then
                MyBase.Tables.Add(New OperatoriDataTable(ds.Tables("Operatori")))
            End If
            If (Not (ds.Tables("Lingue")) Is Nothing) Then
                MyBase.Tables.Add(New LingueDataTable(ds.Tables("Lingue")))
            End If
            If (Not (ds.Tables("NumeroCopie")) Is Nothing) Then
                MyBase.Tables.Add(New NumeroCopieDataTable(ds.Tables("NumeroCopie")))
            End If
            If (Not (ds.Tables("TipoOre")) Is Nothing) Then
                MyBase.Tables.Add(New TipoOreDataTable(ds.Tables("TipoOre")))
            End If
            If (Not (ds.Tables("TipoDocumento")) Is Nothing) Then
                MyBase.Tables.Add(New TipoDocumentoDataTable(ds.Tables("TipoDocumento")))
            End If
            If (Not (ds.Tables("TipoServizio")) Is Nothing) Then
                MyBase.Tables.Add(New TipoServizioDataTable(ds.Tables("TipoServizio")))
            End If
            If (Not (ds.Tables("SupportoFinaleDocumento")) Is Nothing) Then
                MyBase.Tables.Add(New SupportoFinaleDocumentoDataTable(ds.Tables("SupportoFinaleDocumento")))
            End If
            If (Not (ds.Tables("cpg")) Is Nothing) Then
                MyBase.Tables.Add(New cpgDataTable(ds.Tables("cpg")))
            End If
            If (Not (ds.Tables("ppg")) Is Nothing) Then
                MyBase.Tables.Add(New ppgDataTable(ds.Tables("ppg")))
            End If
            If (Not (ds.Tables("cpt")) Is Nothing) Then
                MyBase.Tables.Add(New cptDataTable(ds.Tables("cpt")))
            End If
            If (Not (ds.Tables("Preventivi_locale")) Is Nothing) Then
                MyBase.Tables.Add(New Preventivi_localeDataTable(ds.Tables("Preventivi_locale")))
            End If
            If (Not (ds.Tables("RighePreventivo")) Is Nothing) Then
                MyBase.Tables.Add(New RighePreventivoDataTable(ds.Tables("RighePreventivo")))
            End If
            If (Not (ds.Tables("Articoli")) Is Nothing) Then
                MyBase.Tables.Add(New ArticoliDataTable(ds.Tables("Articoli")))
            End If
            If (Not (ds.Tables("Traduzioni")) Is Nothing) Then
                MyBase.Tables.Add(New TraduzioniDataTable(ds.Tables("Traduzioni")))
            End If
            If (Not (ds.Tables("MaterialeFornito")) Is Nothing) Then
                MyBase.Tables.Add(New MaterialeFornitoDataTable(ds.Tables("MaterialeFornito")))
            End If
            If (Not (ds.Tables("FormatoFile")) Is Nothing) Then
                MyBase.Tables.Add(New FormatoFileDataTable(ds.Tables("FormatoFile")))
            End If
            If (Not (ds.Tables("DesVar")) Is Nothing) Then
                MyBase.Tables.Add(New DesVarDataTable(ds.Tables("DesVar")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Clienti() As ClientiDataTable
        Get
            Return Me.tableClienti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Operatori() As OperatoriDataTable
        Get
            Return Me.tableOperatori
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Lingue() As LingueDataTable
        Get
            Return Me.tableLingue
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NumeroCopie() As NumeroCopieDataTable
        Get
            Return Me.tableNumeroCopie
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TipoOre() As TipoOreDataTable
        Get
            Return Me.tableTipoOre
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TipoDocumento() As TipoDocumentoDataTable
        Get
            Return Me.tableTipoDocumento
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TipoServizio() As TipoServizioDataTable
        Get
            Return Me.tableTipoServizio
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SupportoFinaleDocumento() As SupportoFinaleDocumentoDataTable
        Get
            Return Me.tableSupportoFinaleDocumento
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cpg() As cpgDataTable
        Get
            Return Me.tablecpg
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ppg() As ppgDataTable
        Get
            Return Me.tableppg
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cpt() As cptDataTable
        Get
            Return Me.tablecpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Preventivi_locale() As Preventivi_localeDataTable
        Get
            Return Me.tablePreventivi_locale
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RighePreventivo() As RighePreventivoDataTable
        Get
            Return Me.tableRighePreventivo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Articoli() As ArticoliDataTable
        Get
            Return Me.tableArticoli
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Traduzioni() As TraduzioniDataTable
        Get
            Return Me.tableTraduzioni
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MaterialeFornito() As MaterialeFornitoDataTable
        Get
            Return Me.tableMaterialeFornito
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FormatoFile() As FormatoFileDataTable
        Get
            Return Me.tableFormatoFile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DesVar() As DesVarDataTable
        Get
            Return Me.tableDesVar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DBPreventiviPrivirioDataSet = CType(MyBase.Clone,DBPreventiviPrivirioDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Clienti")) Is Nothing) Then
                MyBase.Tables.Add(New ClientiDataTable(ds.Tables("Clienti")))
            End If
            If (Not (ds.Tables("Operatori")) Is Nothing) Then
                MyBase.Tables.Add(New OperatoriDataTable(ds.Tables("Operatori")))
            End If
            If (Not (ds.Tables("Lingue")) Is Nothing) Then
                MyBase.Tables.Add(New LingueDataTable(ds.Tables("Lingue")))
            End If
            If (Not (ds.Tables("NumeroCopie")) Is Nothing) Then
                MyBase.Tables.Add(New NumeroCopieDataTable(ds.Tables("NumeroCopie")))
            End If
            If (Not (ds.Tables("TipoOre")) Is Nothing) Then
                MyBase.Tables.Add(New TipoOreDataTable(ds.Tables("TipoOre")))
            End If
            If (Not (ds.Tables("TipoDocumento")) Is Nothing) Then
                MyBase.Tables.Add(New TipoDocumentoDataTable(ds.Tables("TipoDocumento")))
            End If
            If (Not (ds.Tables("TipoServizio")) Is Nothing) Then
                MyBase.Tables.Add(New TipoServizioDataTable(ds.Tables("TipoServizio")))
            End If
            If (Not (ds.Tables("SupportoFinaleDocumento")) Is Nothing) Then
                MyBase.Tables.Add(New SupportoFinaleDocumentoDataTable(ds.Tables("SupportoFinaleDocumento")))
            End If
            If (Not (ds.Tables("cpg")) Is Nothing) Then
                MyBase.Tables.Add(New cpgDataTable(ds.Tables("cpg")))
            End If
            If (Not (ds.Tables("ppg")) Is Nothing) Then
                MyBase.Tables.Add(New ppgDataTable(ds.Tables("ppg")))
            End If
            If (Not (ds.Tables("cpt")) Is Nothing) Then
                MyBase.Tables.Add(New cptDataTable(ds.Tables("cpt")))
            End If
            If (Not (ds.Tables("Preventivi_locale")) Is Nothing) Then
                MyBase.Tables.Add(New Preventivi_localeDataTable(ds.Tables("Preventivi_locale")))
            End If
            If (Not (ds.Tables("RighePreventivo")) Is Nothing) Then
                MyBase.Tables.Add(New RighePreventivoDataTable(ds.Tables("RighePreventivo")))
            End If
            If (Not (ds.Tables("Articoli")) Is Nothing) Then
                MyBase.Tables.Add(New ArticoliDataTable(ds.Tables("Articoli")))
            End If
            If (Not (ds.Tables("Traduzioni")) Is Nothing) Then
                MyBase.Tables.Add(New TraduzioniDataTable(ds.Tables("Traduzioni")))
            End If
            If (Not (ds.Tables("MaterialeFornito")) Is Nothing) Then
                MyBase.Tables.Add(New MaterialeFornitoDataTable(ds.Tables("MaterialeFornito")))
            End If
            If (Not (ds.Tables("FormatoFile")) Is Nothing) Then
                MyBase.Tables.Add(New FormatoFileDataTable(ds.Tables("FormatoFile")))
            End If
            If (Not (ds.Tables("DesVar")) Is Nothing) Then
                MyBase.Tables.Add(New DesVarDataTable(ds.Tables("DesVar")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableClienti = CType(MyBase.Tables("Clienti"),ClientiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClienti) Is Nothing) Then
                Me.tableClienti.InitVars
            End If
        End If
        Me.tableOperatori = CType(MyBase.Tables("Operatori"),OperatoriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOperatori) Is Nothing) Then
                Me.tableOperatori.InitVars
            End If
        End If
        Me.tableLingue = CType(MyBase.Tables("Lingue"),LingueDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLingue) Is Nothing) Then
                Me.tableLingue.InitVars
            End If
        End If
        Me.tableNumeroCopie = CType(MyBase.Tables("NumeroCopie"),NumeroCopieDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNumeroCopie) Is Nothing) Then
                Me.tableNumeroCopie.InitVars
            End If
        End If
        Me.tableTipoOre = CType(MyBase.Tables("TipoOre"),TipoOreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTipoOre) Is Nothing) Then
                Me.tableTipoOre.InitVars
            End If
        End If
        Me.tableTipoDocumento = CType(MyBase.Tables("TipoDocumento"),TipoDocumentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTipoDocumento) Is Nothing) Then
                Me.tableTipoDocumento.InitVars
            End If
        End If
        Me.tableTipoServizio = CType(MyBase.Tables("TipoServizio"),TipoServizioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTipoServizio) Is Nothing) Then
                Me.tableTipoServizio.InitVars
            End If
        End If
        Me.tableSupportoFinaleDocumento = CType(MyBase.Tables("SupportoFinaleDocumento"),SupportoFinaleDocumentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSupportoFinaleDocumento) Is Nothing) Then
                Me.tableSupportoFinaleDocumento.InitVars
            End If
        End If
        Me.tablecpg = CType(MyBase.Tables("cpg"),cpgDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecpg) Is Nothing) Then
                Me.tablecpg.InitVars
            End If
        End If
        Me.tableppg = CType(MyBase.Tables("ppg"),ppgDataTable)
        If (initTable = true) Then
            If (Not (Me.tableppg) Is Nothing) Then
                Me.tableppg.InitVars
            End If
        End If
        Me.tablecpt = CType(MyBase.Tables("cpt"),cptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecpt) Is Nothing) Then
                Me.tablecpt.InitVars
            End If
        End If
        Me.tablePreventivi_locale = CType(MyBase.Tables("Preventivi_locale"),Preventivi_localeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePreventivi_locale) Is Nothing) Then
                Me.tablePreventivi_locale.InitVars
            End If
        End If
        Me.tableRighePreventivo = CType(MyBase.Tables("RighePreventivo"),RighePreventivoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRighePreventivo) Is Nothing) Then
                Me.tableRighePreventivo.InitVars
            End If
        End If
        Me.tableArticoli = CType(MyBase.Tables("Articoli"),ArticoliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArticoli) Is Nothing) Then
                Me.tableArticoli.InitVars
            End If
        End If
        Me.tableTraduzioni = CType(MyBase.Tables("Traduzioni"),TraduzioniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTraduzioni) Is Nothing) Then
                Me.tableTraduzioni.InitVars
            End If
        End If
        Me.tableMaterialeFornito = CType(MyBase.Tables("MaterialeFornito"),MaterialeFornitoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaterialeFornito) Is Nothing) Then
                Me.tableMaterialeFornito.InitVars
            End If
        End If
        Me.tableFormatoFile = CType(MyBase.Tables("FormatoFile"),FormatoFileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFormatoFile) Is Nothing) Then
                Me.tableFormatoFile.InitVars
            End If
        End If
        Me.tableDesVar = CType(MyBase.Tables("DesVar"),DesVarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDesVar) Is Nothing) Then
                Me.tableDesVar.InitVars
            End If
        End If
        Me.relationPreventivi_locale_Preventivi_locale = Me.Relations("Preventivi_locale_Preventivi_locale")
        Me.relationPreventivi_locale_cpg = Me.Relations("Preventivi_locale_cpg")
        Me.relationPreventivi_locale_ppg = Me.Relations("Preventivi_locale_ppg")
        Me.relationPreventivi_locale_cpt = Me.Relations("Preventivi_locale_cpt")
        Me.relationPreventivi_locale_TipoDocumento = Me.Relations("Preventivi_locale_TipoDocumento")
        Me.relationPreventivi_locale_Clienti = Me.Relations("Preventivi_locale_Clienti")
        Me.relationPreventivi_locale_TipoServizio = Me.Relations("Preventivi_locale_TipoServizio")
        Me.relationRighePreventivo_Articoli = Me.Relations("RighePreventivo_Articoli")
        Me.relationPreventivi_locale_RighePreventivo = Me.Relations("Preventivi_locale_RighePreventivo")
        Me.relationTraduzioni_Lingue = Me.Relations("Traduzioni_Lingue")
        Me.relationTraduzioni_Lingue1 = Me.Relations("Traduzioni_Lingue1")
        Me.relationPreventivi_locale_Traduzioni = Me.Relations("Preventivi_locale_Traduzioni")
        Me.relationMaterialeFornito_SupportoFinaleDocumento = Me.Relations("MaterialeFornito_SupportoFinaleDocumento")
        Me.relationMaterialeFornito_FormatoFile = Me.Relations("MaterialeFornito_FormatoFile")
        Me.relationTraduzioni_FormatoFile = Me.Relations("Traduzioni_FormatoFile")
    End Sub
    
End Class
