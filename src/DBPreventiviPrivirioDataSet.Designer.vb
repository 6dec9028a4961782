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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DBPreventiviPrivirioDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DBPreventiviPrivirioDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableClienti = New ClientiDataTable
        MyBase.Tables.Add(Me.tableClienti)
        Me.tableOperatori = New OperatoriDataTable
        MyBase.Tables.Add(Me.tableOperatori)
        Me.tableLingue = New LingueDataTable
        MyBase.Tables.Add(Me.tableLingue)
        Me.tableNumeroCopie = New NumeroCopieDataTable
        MyBase.Tables.Add(Me.tableNumeroCopie)
        Me.tableTipoOre = New TipoOreDataTable
        MyBase.Tables.Add(Me.tableTipoOre)
        Me.tableTipoDocumento = New TipoDocumentoDataTable
        MyBase.Tables.Add(Me.tableTipoDocumento)
        Me.tableTipoServizio = New TipoServizioDataTable
        MyBase.Tables.Add(Me.tableTipoServizio)
        Me.tableSupportoFinaleDocumento = New SupportoFinaleDocumentoDataTable
        MyBase.Tables.Add(Me.tableSupportoFinaleDocumento)
        Me.tablecpg = New cpgDataTable
        MyBase.Tables.Add(Me.tablecpg)
        Me.tableppg = New ppgDataTable
        MyBase.Tables.Add(Me.tableppg)
        Me.tablecpt = New cptDataTable
        MyBase.Tables.Add(Me.tablecpt)
        Me.tablePreventivi_locale = New Preventivi_localeDataTable
        MyBase.Tables.Add(Me.tablePreventivi_locale)
        Me.tableRighePreventivo = New RighePreventivoDataTable
        MyBase.Tables.Add(Me.tableRighePreventivo)
        Me.tableArticoli = New ArticoliDataTable
        MyBase.Tables.Add(Me.tableArticoli)
        Me.tableTraduzioni = New TraduzioniDataTable
        MyBase.Tables.Add(Me.tableTraduzioni)
        Me.tableMaterialeFornito = New MaterialeFornitoDataTable
        MyBase.Tables.Add(Me.tableMaterialeFornito)
        Me.tableFormatoFile = New FormatoFileDataTable
        MyBase.Tables.Add(Me.tableFormatoFile)
        Me.tableDesVar = New DesVarDataTable
        MyBase.Tables.Add(Me.tableDesVar)
        Me.relationPreventivi_locale_Preventivi_locale = New Global.System.Data.DataRelation("Preventivi_locale_Preventivi_locale", New Global.System.Data.DataColumn() {Me.tablePreventivi_locale.pre_idprecColumn}, New Global.System.Data.DataColumn() {Me.tablePreventivi_locale.pre_idColumn}, false)
        Me.Relations.Add(Me.relationPreventivi_locale_Preventivi_locale)
        Me.relationPreventivi_locale_cpg = New Global.System.Data.DataRelation("Preventivi_locale_cpg", New Global.System.Data.DataColumn() {Me.tablePreventivi_locale.pre_cpgColumn}, New Global.System.Data.DataColumn() {Me.tablecpg.ope_siglaColumn}, false)
        Me.Relations.Add(Me.relationPreventivi_locale_cpg)
        Me.relationPreventivi_locale_ppg = New Global.System.Data.DataRelation("Preventivi_locale_ppg", New Global.System.Data.DataColumn() {Me.tablePreventivi_locale.pre_ppgColumn}, New Global.System.Data.DataColumn() {Me.tableppg.ope_siglaColumn}, false)
        Me.Relations.Add(Me.relationPreventivi_locale_ppg)
        Me.relationPreventivi_locale_cpt = New Global.System.Data.DataRelation("Preventivi_locale_cpt", New Global.System.Data.DataColumn() {Me.tablePreventivi_locale.pre_cptColumn}, New Global.System.Data.DataColumn() {Me.tablecpt.ope_siglaColumn}, false)
        Me.Relations.Add(Me.relationPreventivi_locale_cpt)
        Me.relationPreventivi_locale_TipoDocumento = New Global.System.Data.DataRelation("Preventivi_locale_TipoDocumento", New Global.System.Data.DataColumn() {Me.tablePreventivi_locale.pre_tipodocumentoColumn}, New Global.System.Data.DataColumn() {Me.tableTipoDocumento.CodiceColumn}, false)
        Me.Relations.Add(Me.relationPreventivi_locale_TipoDocumento)
        Me.relationPreventivi_locale_Clienti = New Global.System.Data.DataRelation("Preventivi_locale_Clienti", New Global.System.Data.DataColumn() {Me.tablePreventivi_locale.pre_codcliColumn}, New Global.System.Data.DataColumn() {Me.tableClienti.cli_codiceColumn}, false)
        Me.Relations.Add(Me.relationPreventivi_locale_Clienti)
        Me.relationPreventivi_locale_TipoServizio = New Global.System.Data.DataRelation("Preventivi_locale_TipoServizio", New Global.System.Data.DataColumn() {Me.tablePreventivi_locale.pre_tiposervizioColumn}, New Global.System.Data.DataColumn() {Me.tableTipoServizio.CodiceColumn}, false)
        Me.Relations.Add(Me.relationPreventivi_locale_TipoServizio)
        Me.relationRighePreventivo_Articoli = New Global.System.Data.DataRelation("RighePreventivo_Articoli", New Global.System.Data.DataColumn() {Me.tableRighePreventivo.codartColumn}, New Global.System.Data.DataColumn() {Me.tableArticoli.art_codiceColumn}, false)
        Me.Relations.Add(Me.relationRighePreventivo_Articoli)
        Me.relationPreventivi_locale_RighePreventivo = New Global.System.Data.DataRelation("Preventivi_locale_RighePreventivo", New Global.System.Data.DataColumn() {Me.tablePreventivi_locale.pre_idColumn}, New Global.System.Data.DataColumn() {Me.tableRighePreventivo.pre_idColumn}, false)
        Me.Relations.Add(Me.relationPreventivi_locale_RighePreventivo)
        Me.relationTraduzioni_Lingue = New Global.System.Data.DataRelation("Traduzioni_Lingue", New Global.System.Data.DataColumn() {Me.tableTraduzioni.tr_cod_lingua_origColumn}, New Global.System.Data.DataColumn() {Me.tableLingue.CodiceColumn}, false)
        Me.Relations.Add(Me.relationTraduzioni_Lingue)
        Me.relationTraduzioni_Lingue1 = New Global.System.Data.DataRelation("Traduzioni_Lingue1", New Global.System.Data.DataColumn() {Me.tableTraduzioni.tr_cod_lingua_destColumn}, New Global.System.Data.DataColumn() {Me.tableLingue.CodiceColumn}, false)
        Me.Relations.Add(Me.relationTraduzioni_Lingue1)
        Me.relationPreventivi_locale_Traduzioni = New Global.System.Data.DataRelation("Preventivi_locale_Traduzioni", New Global.System.Data.DataColumn() {Me.tablePreventivi_locale.pre_idColumn}, New Global.System.Data.DataColumn() {Me.tableTraduzioni.pre_idColumn}, false)
        Me.Relations.Add(Me.relationPreventivi_locale_Traduzioni)
        Me.relationMaterialeFornito_SupportoFinaleDocumento = New Global.System.Data.DataRelation("MaterialeFornito_SupportoFinaleDocumento", New Global.System.Data.DataColumn() {Me.tableMaterialeFornito.id_supporto_fileColumn}, New Global.System.Data.DataColumn() {Me.tableSupportoFinaleDocumento.CodiceColumn}, false)
        Me.Relations.Add(Me.relationMaterialeFornito_SupportoFinaleDocumento)
        Me.relationMaterialeFornito_FormatoFile = New Global.System.Data.DataRelation("MaterialeFornito_FormatoFile", New Global.System.Data.DataColumn() {Me.tableMaterialeFornito.id_formato_fileColumn}, New Global.System.Data.DataColumn() {Me.tableFormatoFile.CodiceColumn}, false)
        Me.Relations.Add(Me.relationMaterialeFornito_FormatoFile)
        Me.relationTraduzioni_FormatoFile = New Global.System.Data.DataRelation("Traduzioni_FormatoFile", New Global.System.Data.DataColumn() {Me.tableTraduzioni.tr_cod_tipo_supporto_finaleColumn}, New Global.System.Data.DataColumn() {Me.tableFormatoFile.CodiceColumn}, false)
        Me.Relations.Add(Me.relationTraduzioni_FormatoFile)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DBPreventiviPrivirioDataSet = New DBPreventiviPrivirioDataSet
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ClientiDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClientiRow)
        
        Private columncli_ditta As Global.System.Data.DataColumn
        
        Private columncli_codice As Global.System.Data.DataColumn
        
        Private columncli_ragsoc As Global.System.Data.DataColumn
        
        Private columncli_ragsoc2 As Global.System.Data.DataColumn
        
        Private columncli_indirizzo As Global.System.Data.DataColumn
        
        Private columncli_localita As Global.System.Data.DataColumn
        
        Private columncli_cap As Global.System.Data.DataColumn
        
        Private columncli_provincia As Global.System.Data.DataColumn
        
        Private columncli_stato As Global.System.Data.DataColumn
        
        Private columncli_telefono1 As Global.System.Data.DataColumn
        
        Private columncli_telefono2 As Global.System.Data.DataColumn
        
        Private columncli_fax As Global.System.Data.DataColumn
        
        Private columncli_telex As Global.System.Data.DataColumn
        
        Private columncli_piva As Global.System.Data.DataColumn
        
        Private columncli_codfis As Global.System.Data.DataColumn
        
        Private columncli_banca As Global.System.Data.DataColumn
        
        Private columncli_cin As Global.System.Data.DataColumn
        
        Private columncli_abi As Global.System.Data.DataColumn
        
        Private columncli_cab As Global.System.Data.DataColumn
        
        Private columncli_clifor As Global.System.Data.DataColumn
        
        Private columncli_persona1 As Global.System.Data.DataColumn
        
        Private columncli_persona2 As Global.System.Data.DataColumn
        
        Private columncli_persona3 As Global.System.Data.DataColumn
        
        Private columncli_ccn As Global.System.Data.DataColumn
        
        Private columncli_note As Global.System.Data.DataColumn
        
        Private columncli_codpag As Global.System.Data.DataColumn
        
        Private columncli_aliiva As Global.System.Data.DataColumn
        
        Private columncli_eseiva As Global.System.Data.DataColumn
        
        Private columncli_dicese As Global.System.Data.DataColumn
        
        Private columncli_listino As Global.System.Data.DataColumn
        
        Private columncli_scprz1 As Global.System.Data.DataColumn
        
        Private columncli_scprz2 As Global.System.Data.DataColumn
        
        Private columncli_sc_fattura As Global.System.Data.DataColumn
        
        Private columncli_sn_bolli As Global.System.Data.DataColumn
        
        Private columncli_sn_incasso As Global.System.Data.DataColumn
        
        Private columncli_sp_trasporto As Global.System.Data.DataColumn
        
        Private columncli_sp_imballo As Global.System.Data.DataColumn
        
        Private columncli_sp_varie As Global.System.Data.DataColumn
        
        Private columncli_codric As Global.System.Data.DataColumn
        
        Private columncli_email As Global.System.Data.DataColumn
        
        Private columncli_codage As Global.System.Data.DataColumn
        
        Private columncli_codzona As Global.System.Data.DataColumn
        
        Private columncli_codvett As Global.System.Data.DataColumn
        
        Private columncli_codsett As Global.System.Data.DataColumn
        
        Private columncli_codporto As Global.System.Data.DataColumn
        
        Private columncli_codclasse As Global.System.Data.DataColumn
        
        Private columncli_destdiv As Global.System.Data.DataColumn
        
        Private columncli_codvaluta As Global.System.Data.DataColumn
        
        Private columncli_codgruppo As Global.System.Data.DataColumn
        
        Private columncli_codstato As Global.System.Data.DataColumn
        
        Private columncli_codcategoria As Global.System.Data.DataColumn
        
        Private columncli_internet As Global.System.Data.DataColumn
        
        Private columncli_iban_paese As Global.System.Data.DataColumn
        
        Private columncli_iban_cineur As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Clienti"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_dittaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_ditta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_codiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_codice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_ragsocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_ragsoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_ragsoc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_ragsoc2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_indirizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_indirizzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_localitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_localita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_capColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_cap
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_provinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_provincia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_statoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_stato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_telefono1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_telefono1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_telefono2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_telefono2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_faxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_fax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_telexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_telex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_pivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_piva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_codfisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_codfis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_bancaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_banca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_cinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_cin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_abiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_abi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_cabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_cab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_cliforColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_clifor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_persona1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_persona1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_persona2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_persona2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_persona3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_persona3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_ccnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_ccn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_noteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_note
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_codpagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_codpag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_aliivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_aliiva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_eseivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_eseiva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_diceseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_dicese
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_listinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_listino
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_scprz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_scprz1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_scprz2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_scprz2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_sc_fatturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_sc_fattura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_sn_bolliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_sn_bolli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_sn_incassoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_sn_incasso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_sp_trasportoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_sp_trasporto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_sp_imballoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_sp_imballo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_sp_varieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_sp_varie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_codricColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_codric
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_email
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_codageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_codage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_codzonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_codzona
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_codvettColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_codvett
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_codsettColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_codsett
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_codportoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_codporto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_codclasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_codclasse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_destdivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_destdiv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_codvalutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_codvaluta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_codgruppoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_codgruppo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_codstatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_codstato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_codcategoriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_codcategoria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_internetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_internet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_iban_paeseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_iban_paese
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cli_iban_cineurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncli_iban_cineur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ClientiRow
            Get
                Return CType(Me.Rows(index),ClientiRow)
            End Get
        End Property
        
        Public Event ClientiRowChanging As ClientiRowChangeEventHandler
        
        Public Event ClientiRowChanged As ClientiRowChangeEventHandler
        
        Public Event ClientiRowDeleting As ClientiRowChangeEventHandler
        
        Public Event ClientiRowDeleted As ClientiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddClientiRow(ByVal row As ClientiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddClientiRow( _
                    ByVal cli_ditta As Short,  _
                    ByVal parentPreventivi_localeRowByPreventivi_locale_Clienti As Preventivi_localeRow,  _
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
                    ByVal cli_aliiva As Short,  _
                    ByVal cli_eseiva As Short,  _
                    ByVal cli_dicese As String,  _
                    ByVal cli_listino As Short,  _
                    ByVal cli_scprz1 As Short,  _
                    ByVal cli_scprz2 As Short,  _
                    ByVal cli_sc_fattura As Short,  _
                    ByVal cli_sn_bolli As String,  _
                    ByVal cli_sn_incasso As String,  _
                    ByVal cli_sp_trasporto As Single,  _
                    ByVal cli_sp_imballo As Single,  _
                    ByVal cli_sp_varie As Single,  _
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
                    ByVal cli_iban_cineur As String) As ClientiRow
            Dim rowClientiRow As ClientiRow = CType(Me.NewRow,ClientiRow)
            Dim columnValuesArray() As Object = New Object() {cli_ditta, Nothing, cli_ragsoc, cli_ragsoc2, cli_indirizzo, cli_localita, cli_cap, cli_provincia, cli_stato, cli_telefono1, cli_telefono2, cli_fax, cli_telex, cli_piva, cli_codfis, cli_banca, cli_cin, cli_abi, cli_cab, cli_clifor, cli_persona1, cli_persona2, cli_persona3, cli_ccn, cli_note, cli_codpag, cli_aliiva, cli_eseiva, cli_dicese, cli_listino, cli_scprz1, cli_scprz2, cli_sc_fattura, cli_sn_bolli, cli_sn_incasso, cli_sp_trasporto, cli_sp_imballo, cli_sp_varie, cli_codric, cli_email, cli_codage, cli_codzona, cli_codvett, cli_codsett, cli_codporto, cli_codclasse, cli_destdiv, cli_codvaluta, cli_codgruppo, cli_codstato, cli_codcategoria, cli_internet, cli_iban_paese, cli_iban_cineur}
            If (Not (parentPreventivi_localeRowByPreventivi_locale_Clienti) Is Nothing) Then
                columnValuesArray(1) = parentPreventivi_localeRowByPreventivi_locale_Clienti(4)
            End If
            rowClientiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowClientiRow)
            Return rowClientiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBycli_dittacli_codice(ByVal cli_ditta As Short, ByVal cli_codice As String) As ClientiRow
            Return CType(Me.Rows.Find(New Object() {cli_ditta, cli_codice}),ClientiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ClientiDataTable = CType(MyBase.Clone,ClientiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ClientiDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncli_ditta = MyBase.Columns("cli_ditta")
            Me.columncli_codice = MyBase.Columns("cli_codice")
            Me.columncli_ragsoc = MyBase.Columns("cli_ragsoc")
            Me.columncli_ragsoc2 = MyBase.Columns("cli_ragsoc2")
            Me.columncli_indirizzo = MyBase.Columns("cli_indirizzo")
            Me.columncli_localita = MyBase.Columns("cli_localita")
            Me.columncli_cap = MyBase.Columns("cli_cap")
            Me.columncli_provincia = MyBase.Columns("cli_provincia")
            Me.columncli_stato = MyBase.Columns("cli_stato")
            Me.columncli_telefono1 = MyBase.Columns("cli_telefono1")
            Me.columncli_telefono2 = MyBase.Columns("cli_telefono2")
            Me.columncli_fax = MyBase.Columns("cli_fax")
            Me.columncli_telex = MyBase.Columns("cli_telex")
            Me.columncli_piva = MyBase.Columns("cli_piva")
            Me.columncli_codfis = MyBase.Columns("cli_codfis")
            Me.columncli_banca = MyBase.Columns("cli_banca")
            Me.columncli_cin = MyBase.Columns("cli_cin")
            Me.columncli_abi = MyBase.Columns("cli_abi")
            Me.columncli_cab = MyBase.Columns("cli_cab")
            Me.columncli_clifor = MyBase.Columns("cli_clifor")
            Me.columncli_persona1 = MyBase.Columns("cli_persona1")
            Me.columncli_persona2 = MyBase.Columns("cli_persona2")
            Me.columncli_persona3 = MyBase.Columns("cli_persona3")
            Me.columncli_ccn = MyBase.Columns("cli_ccn")
            Me.columncli_note = MyBase.Columns("cli_note")
            Me.columncli_codpag = MyBase.Columns("cli_codpag")
            Me.columncli_aliiva = MyBase.Columns("cli_aliiva")
            Me.columncli_eseiva = MyBase.Columns("cli_eseiva")
            Me.columncli_dicese = MyBase.Columns("cli_dicese")
            Me.columncli_listino = MyBase.Columns("cli_listino")
            Me.columncli_scprz1 = MyBase.Columns("cli_scprz1")
            Me.columncli_scprz2 = MyBase.Columns("cli_scprz2")
            Me.columncli_sc_fattura = MyBase.Columns("cli_sc_fattura")
            Me.columncli_sn_bolli = MyBase.Columns("cli_sn_bolli")
            Me.columncli_sn_incasso = MyBase.Columns("cli_sn_incasso")
            Me.columncli_sp_trasporto = MyBase.Columns("cli_sp_trasporto")
            Me.columncli_sp_imballo = MyBase.Columns("cli_sp_imballo")
            Me.columncli_sp_varie = MyBase.Columns("cli_sp_varie")
            Me.columncli_codric = MyBase.Columns("cli_codric")
            Me.columncli_email = MyBase.Columns("cli_email")
            Me.columncli_codage = MyBase.Columns("cli_codage")
            Me.columncli_codzona = MyBase.Columns("cli_codzona")
            Me.columncli_codvett = MyBase.Columns("cli_codvett")
            Me.columncli_codsett = MyBase.Columns("cli_codsett")
            Me.columncli_codporto = MyBase.Columns("cli_codporto")
            Me.columncli_codclasse = MyBase.Columns("cli_codclasse")
            Me.columncli_destdiv = MyBase.Columns("cli_destdiv")
            Me.columncli_codvaluta = MyBase.Columns("cli_codvaluta")
            Me.columncli_codgruppo = MyBase.Columns("cli_codgruppo")
            Me.columncli_codstato = MyBase.Columns("cli_codstato")
            Me.columncli_codcategoria = MyBase.Columns("cli_codcategoria")
            Me.columncli_internet = MyBase.Columns("cli_internet")
            Me.columncli_iban_paese = MyBase.Columns("cli_iban_paese")
            Me.columncli_iban_cineur = MyBase.Columns("cli_iban_cineur")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncli_ditta = New Global.System.Data.DataColumn("cli_ditta", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_ditta)
            Me.columncli_codice = New Global.System.Data.DataColumn("cli_codice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_codice)
            Me.columncli_ragsoc = New Global.System.Data.DataColumn("cli_ragsoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_ragsoc)
            Me.columncli_ragsoc2 = New Global.System.Data.DataColumn("cli_ragsoc2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_ragsoc2)
            Me.columncli_indirizzo = New Global.System.Data.DataColumn("cli_indirizzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_indirizzo)
            Me.columncli_localita = New Global.System.Data.DataColumn("cli_localita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_localita)
            Me.columncli_cap = New Global.System.Data.DataColumn("cli_cap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_cap)
            Me.columncli_provincia = New Global.System.Data.DataColumn("cli_provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_provincia)
            Me.columncli_stato = New Global.System.Data.DataColumn("cli_stato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_stato)
            Me.columncli_telefono1 = New Global.System.Data.DataColumn("cli_telefono1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_telefono1)
            Me.columncli_telefono2 = New Global.System.Data.DataColumn("cli_telefono2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_telefono2)
            Me.columncli_fax = New Global.System.Data.DataColumn("cli_fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_fax)
            Me.columncli_telex = New Global.System.Data.DataColumn("cli_telex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_telex)
            Me.columncli_piva = New Global.System.Data.DataColumn("cli_piva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_piva)
            Me.columncli_codfis = New Global.System.Data.DataColumn("cli_codfis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_codfis)
            Me.columncli_banca = New Global.System.Data.DataColumn("cli_banca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_banca)
            Me.columncli_cin = New Global.System.Data.DataColumn("cli_cin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_cin)
            Me.columncli_abi = New Global.System.Data.DataColumn("cli_abi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_abi)
            Me.columncli_cab = New Global.System.Data.DataColumn("cli_cab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_cab)
            Me.columncli_clifor = New Global.System.Data.DataColumn("cli_clifor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_clifor)
            Me.columncli_persona1 = New Global.System.Data.DataColumn("cli_persona1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_persona1)
            Me.columncli_persona2 = New Global.System.Data.DataColumn("cli_persona2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_persona2)
            Me.columncli_persona3 = New Global.System.Data.DataColumn("cli_persona3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_persona3)
            Me.columncli_ccn = New Global.System.Data.DataColumn("cli_ccn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_ccn)
            Me.columncli_note = New Global.System.Data.DataColumn("cli_note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_note)
            Me.columncli_codpag = New Global.System.Data.DataColumn("cli_codpag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_codpag)
            Me.columncli_aliiva = New Global.System.Data.DataColumn("cli_aliiva", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_aliiva)
            Me.columncli_eseiva = New Global.System.Data.DataColumn("cli_eseiva", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_eseiva)
            Me.columncli_dicese = New Global.System.Data.DataColumn("cli_dicese", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_dicese)
            Me.columncli_listino = New Global.System.Data.DataColumn("cli_listino", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_listino)
            Me.columncli_scprz1 = New Global.System.Data.DataColumn("cli_scprz1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_scprz1)
            Me.columncli_scprz2 = New Global.System.Data.DataColumn("cli_scprz2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_scprz2)
            Me.columncli_sc_fattura = New Global.System.Data.DataColumn("cli_sc_fattura", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_sc_fattura)
            Me.columncli_sn_bolli = New Global.System.Data.DataColumn("cli_sn_bolli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_sn_bolli)
            Me.columncli_sn_incasso = New Global.System.Data.DataColumn("cli_sn_incasso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_sn_incasso)
            Me.columncli_sp_trasporto = New Global.System.Data.DataColumn("cli_sp_trasporto", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_sp_trasporto)
            Me.columncli_sp_imballo = New Global.System.Data.DataColumn("cli_sp_imballo", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_sp_imballo)
            Me.columncli_sp_varie = New Global.System.Data.DataColumn("cli_sp_varie", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_sp_varie)
            Me.columncli_codric = New Global.System.Data.DataColumn("cli_codric", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_codric)
            Me.columncli_email = New Global.System.Data.DataColumn("cli_email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_email)
            Me.columncli_codage = New Global.System.Data.DataColumn("cli_codage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_codage)
            Me.columncli_codzona = New Global.System.Data.DataColumn("cli_codzona", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_codzona)
            Me.columncli_codvett = New Global.System.Data.DataColumn("cli_codvett", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_codvett)
            Me.columncli_codsett = New Global.System.Data.DataColumn("cli_codsett", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_codsett)
            Me.columncli_codporto = New Global.System.Data.DataColumn("cli_codporto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_codporto)
            Me.columncli_codclasse = New Global.System.Data.DataColumn("cli_codclasse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_codclasse)
            Me.columncli_destdiv = New Global.System.Data.DataColumn("cli_destdiv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_destdiv)
            Me.columncli_codvaluta = New Global.System.Data.DataColumn("cli_codvaluta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_codvaluta)
            Me.columncli_codgruppo = New Global.System.Data.DataColumn("cli_codgruppo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_codgruppo)
            Me.columncli_codstato = New Global.System.Data.DataColumn("cli_codstato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_codstato)
            Me.columncli_codcategoria = New Global.System.Data.DataColumn("cli_codcategoria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_codcategoria)
            Me.columncli_internet = New Global.System.Data.DataColumn("cli_internet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_internet)
            Me.columncli_iban_paese = New Global.System.Data.DataColumn("cli_iban_paese", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_iban_paese)
            Me.columncli_iban_cineur = New Global.System.Data.DataColumn("cli_iban_cineur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncli_iban_cineur)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncli_ditta, Me.columncli_codice}, true))
            Me.columncli_ditta.AllowDBNull = false
            Me.columncli_codice.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewClientiRow() As ClientiRow
            Return CType(Me.NewRow,ClientiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClientiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClientiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ClientiRowChangedEvent) Is Nothing) Then
                RaiseEvent ClientiRowChanged(Me, New ClientiRowChangeEvent(CType(e.Row,ClientiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ClientiRowChangingEvent) Is Nothing) Then
                RaiseEvent ClientiRowChanging(Me, New ClientiRowChangeEvent(CType(e.Row,ClientiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ClientiRowDeletedEvent) Is Nothing) Then
                RaiseEvent ClientiRowDeleted(Me, New ClientiRowChangeEvent(CType(e.Row,ClientiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ClientiRowDeletingEvent) Is Nothing) Then
                RaiseEvent ClientiRowDeleting(Me, New ClientiRowChangeEvent(CType(e.Row,ClientiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveClientiRow(ByVal row As ClientiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DBPreventiviPrivirioDataSet = New DBPreventiviPrivirioDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ClientiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class OperatoriDataTable
        Inherits Global.System.Data.TypedTableBase(Of OperatoriRow)
        
    End Class
    
End Class
