Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("LPDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class LPDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAnsprechpartner As AnsprechpartnerDataTable
    
    Private tableBeruf As BerufDataTable
    
    Private tableFirma As FirmaDataTable
    
    Private tableFirmaBeruf As FirmaBerufDataTable
    
    Private tablekey_tabelle As key_tabelleDataTable
    
    Private tableKlasse As KlasseDataTable
    
    Private tableSchulhaus As SchulhausDataTable
    
    Private tablespalten As spaltenDataTable
    
    Private tablesysdiagrams As sysdiagramsDataTable
    
    Private tableZeiten As ZeitenDataTable
    
    Private tableSchueler As SchuelerDataTable
    
    Private tableSchuelerBeruf As SchuelerBerufDataTable
    
    Private tableReport As ReportDataTable
    
    Private tableSQLAbfragen As SQLAbfragenDataTable
    
    Private tableOptionen As OptionenDataTable
    
    Private relationFK_Ansprechpartner_0 As Global.System.Data.DataRelation
    
    Private relationFirma_FirmaBeruf As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("Ansprechpartner")) Is Nothing) Then
                MyBase.Tables.Add(New AnsprechpartnerDataTable(ds.Tables("Ansprechpartner")))
            End If
            If (Not (ds.Tables("Beruf")) Is Nothing) Then
                MyBase.Tables.Add(New BerufDataTable(ds.Tables("Beruf")))
            End If
            If (Not (ds.Tables("Firma")) Is Nothing) Then
                MyBase.Tables.Add(New FirmaDataTable(ds.Tables("Firma")))
            End If
            If (Not (ds.Tables("FirmaBeruf")) Is Nothing) Then
                MyBase.Tables.Add(New FirmaBerufDataTable(ds.Tables("FirmaBeruf")))
            End If
            If (Not (ds.Tables("key_tabelle")) Is Nothing) Then
                MyBase.Tables.Add(New key_tabelleDataTable(ds.Tables("key_tabelle")))
            End If
            If (Not (ds.Tables("Klasse")) Is Nothing) Then
                MyBase.Tables.Add(New KlasseDataTable(ds.Tables("Klasse")))
            End If
            If (Not (ds.Tables("Schulhaus")) Is Nothing) Then
                MyBase.Tables.Add(New SchulhausDataTable(ds.Tables("Schulhaus")))
            End If
            If (Not (ds.Tables("spalten")) Is Nothing) Then
                MyBase.Tables.Add(New spaltenDataTable(ds.Tables("spalten")))
            End If
            If (Not (ds.Tables("sysdiagrams")) Is Nothing) Then
                MyBase.Tables.Add(New sysdiagramsDataTable(ds.Tables("sysdiagrams")))
            End If
            If (Not (ds.Tables("Zeiten")) Is Nothing) Then
                MyBase.Tables.Add(New ZeitenDataTable(ds.Tables("Zeiten")))
            End If
            If (Not (ds.Tables("Schueler")) Is Nothing) Then
                MyBase.Tables.Add(New SchuelerDataTable(ds.Tables("Schueler")))
            End If
            If (Not (ds.Tables("SchuelerBeruf")) Is Nothing) Then
                MyBase.Tables.Add(New SchuelerBerufDataTable(ds.Tables("SchuelerBeruf")))
            End If
            If (Not (ds.Tables("Report")) Is Nothing) Then
                MyBase.Tables.Add(New ReportDataTable(ds.Tables("Report")))
            End If
            If (Not (ds.Tables("SQLAbfragen")) Is Nothing) Then
                MyBase.Tables.Add(New SQLAbfragenDataTable(ds.Tables("SQLAbfragen")))
            End If
            If (Not (ds.Tables("Optionen")) Is Nothing) Then
                MyBase.Tables.Add(New OptionenDataTable(ds.Tables("Optionen")))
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
    Public ReadOnly Property Ansprechpartner() As AnsprechpartnerDataTable
        Get
            Return Me.tableAnsprechpartner
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Beruf() As BerufDataTable
        Get
            Return Me.tableBeruf
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Firma() As FirmaDataTable
        Get
            Return Me.tableFirma
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FirmaBeruf() As FirmaBerufDataTable
        Get
            Return Me.tableFirmaBeruf
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property key_tabelle() As key_tabelleDataTable
        Get
            Return Me.tablekey_tabelle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Klasse() As KlasseDataTable
        Get
            Return Me.tableKlasse
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Schulhaus() As SchulhausDataTable
        Get
            Return Me.tableSchulhaus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spalten() As spaltenDataTable
        Get
            Return Me.tablespalten
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sysdiagrams() As sysdiagramsDataTable
        Get
            Return Me.tablesysdiagrams
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Zeiten() As ZeitenDataTable
        Get
            Return Me.tableZeiten
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Schueler() As SchuelerDataTable
        Get
            Return Me.tableSchueler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SchuelerBeruf() As SchuelerBerufDataTable
        Get
            Return Me.tableSchuelerBeruf
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Report() As ReportDataTable
        Get
            Return Me.tableReport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SQLAbfragen() As SQLAbfragenDataTable
        Get
            Return Me.tableSQLAbfragen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Optionen() As OptionenDataTable
        Get
            Return Me.tableOptionen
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
        Dim cln As LPDataSet = CType(MyBase.Clone,LPDataSet)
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
            If (Not (ds.Tables("Ansprechpartner")) Is Nothing) Then
                MyBase.Tables.Add(New AnsprechpartnerDataTable(ds.Tables("Ansprechpartner")))
            End If
            If (Not (ds.Tables("Beruf")) Is Nothing) Then
                MyBase.Tables.Add(New BerufDataTable(ds.Tables("Beruf")))
            End If
            If (Not (ds.Tables("Firma")) Is Nothing) Then
                MyBase.Tables.Add(New FirmaDataTable(ds.Tables("Firma")))
            End If
            If (Not (ds.Tables("FirmaBeruf")) Is Nothing) Then
                MyBase.Tables.Add(New FirmaBerufDataTable(ds.Tables("FirmaBeruf")))
            End If
            If (Not (ds.Tables("key_tabelle")) Is Nothing) Then
                MyBase.Tables.Add(New key_tabelleDataTable(ds.Tables("key_tabelle")))
            End If
            If (Not (ds.Tables("Klasse")) Is Nothing) Then
                MyBase.Tables.Add(New KlasseDataTable(ds.Tables("Klasse")))
            End If
            If (Not (ds.Tables("Schulhaus")) Is Nothing) Then
                MyBase.Tables.Add(New SchulhausDataTable(ds.Tables("Schulhaus")))
            End If
            If (Not (ds.Tables("spalten")) Is Nothing) Then
                MyBase.Tables.Add(New spaltenDataTable(ds.Tables("spalten")))
            End If
            If (Not (ds.Tables("sysdiagrams")) Is Nothing) Then
                MyBase.Tables.Add(New sysdiagramsDataTable(ds.Tables("sysdiagrams")))
            End If
            If (Not (ds.Tables("Zeiten")) Is Nothing) Then
                MyBase.Tables.Add(New ZeitenDataTable(ds.Tables("Zeiten")))
            End If
            If (Not (ds.Tables("Schueler")) Is Nothing) Then
                MyBase.Tables.Add(New SchuelerDataTable(ds.Tables("Schueler")))
            End If
            If (Not (ds.Tables("SchuelerBeruf")) Is Nothing) Then
                MyBase.Tables.Add(New SchuelerBerufDataTable(ds.Tables("SchuelerBeruf")))
            End If
            If (Not (ds.Tables("Report")) Is Nothing) Then
                MyBase.Tables.Add(New ReportDataTable(ds.Tables("Report")))
            End If
            If (Not (ds.Tables("SQLAbfragen")) Is Nothing) Then
                MyBase.Tables.Add(New SQLAbfragenDataTable(ds.Tables("SQLAbfragen")))
            End If
            If (Not (ds.Tables("Optionen")) Is Nothing) Then
                MyBase.Tables.Add(New OptionenDataTable(ds.Tables("Optionen")))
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
        Me.tableAnsprechpartner = CType(MyBase.Tables("Ansprechpartner"),AnsprechpartnerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnsprechpartner) Is Nothing) Then
                Me.tableAnsprechpartner.InitVars
            End If
        End If
        Me.tableBeruf = CType(MyBase.Tables("Beruf"),BerufDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBeruf) Is Nothing) Then
                Me.tableBeruf.InitVars
            End If
        End If
        Me.tableFirma = CType(MyBase.Tables("Firma"),FirmaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFirma) Is Nothing) Then
                Me.tableFirma.InitVars
            End If
        End If
        Me.tableFirmaBeruf = CType(MyBase.Tables("FirmaBeruf"),FirmaBerufDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFirmaBeruf) Is Nothing) Then
                Me.tableFirmaBeruf.InitVars
            End If
        End If
        Me.tablekey_tabelle = CType(MyBase.Tables("key_tabelle"),key_tabelleDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekey_tabelle) Is Nothing) Then
                Me.tablekey_tabelle.InitVars
            End If
        End If
        Me.tableKlasse = CType(MyBase.Tables("Klasse"),KlasseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKlasse) Is Nothing) Then
                Me.tableKlasse.InitVars
            End If
        End If
        Me.tableSchulhaus = CType(MyBase.Tables("Schulhaus"),SchulhausDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSchulhaus) Is Nothing) Then
                Me.tableSchulhaus.InitVars
            End If
        End If
        Me.tablespalten = CType(MyBase.Tables("spalten"),spaltenDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespalten) Is Nothing) Then
                Me.tablespalten.InitVars
            End If
        End If
        Me.tablesysdiagrams = CType(MyBase.Tables("sysdiagrams"),sysdiagramsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesysdiagrams) Is Nothing) Then
                Me.tablesysdiagrams.InitVars
            End If
        End If
        Me.tableZeiten = CType(MyBase.Tables("Zeiten"),ZeitenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZeiten) Is Nothing) Then
                Me.tableZeiten.InitVars
            End If
        End If
        Me.tableSchueler = CType(MyBase.Tables("Schueler"),SchuelerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSchueler) Is Nothing) Then
                Me.tableSchueler.InitVars
            End If
        End If
        Me.tableSchuelerBeruf = CType(MyBase.Tables("SchuelerBeruf"),SchuelerBerufDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSchuelerBeruf) Is Nothing) Then
                Me.tableSchuelerBeruf.InitVars
            End If
        End If
        Me.tableReport = CType(MyBase.Tables("Report"),ReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReport) Is Nothing) Then
                Me.tableReport.InitVars
            End If
        End If
        Me.tableSQLAbfragen = CType(MyBase.Tables("SQLAbfragen"),SQLAbfragenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSQLAbfragen) Is Nothing) Then
                Me.tableSQLAbfragen.InitVars
            End If
        End If
        Me.tableOptionen = CType(MyBase.Tables("Optionen"),OptionenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOptionen) Is Nothing) Then
                Me.tableOptionen.InitVars
            End If
        End If
        Me.relationFK_Ansprechpartner_0 = Me.Relations("FK_Ansprechpartner_0")
        Me.relationFirma_FirmaBeruf = Me.Relations("Firma_FirmaBeruf")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "LPDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/LPDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAnsprechpartner = New AnsprechpartnerDataTable
        MyBase.Tables.Add(Me.tableAnsprechpartner)
        Me.tableBeruf = New BerufDataTable
        MyBase.Tables.Add(Me.tableBeruf)
        Me.tableFirma = New FirmaDataTable
        MyBase.Tables.Add(Me.tableFirma)
        Me.tableFirmaBeruf = New FirmaBerufDataTable
        MyBase.Tables.Add(Me.tableFirmaBeruf)
        Me.tablekey_tabelle = New key_tabelleDataTable
        MyBase.Tables.Add(Me.tablekey_tabelle)
        Me.tableKlasse = New KlasseDataTable
        MyBase.Tables.Add(Me.tableKlasse)
        Me.tableSchulhaus = New SchulhausDataTable
        MyBase.Tables.Add(Me.tableSchulhaus)
        Me.tablespalten = New spaltenDataTable
        MyBase.Tables.Add(Me.tablespalten)
        Me.tablesysdiagrams = New sysdiagramsDataTable
        MyBase.Tables.Add(Me.tablesysdiagrams)
        Me.tableZeiten = New ZeitenDataTable
        MyBase.Tables.Add(Me.tableZeiten)
        Me.tableSchueler = New SchuelerDataTable
        MyBase.Tables.Add(Me.tableSchueler)
        Me.tableSchuelerBeruf = New SchuelerBerufDataTable
        MyBase.Tables.Add(Me.tableSchuelerBeruf)
        Me.tableReport = New ReportDataTable
        MyBase.Tables.Add(Me.tableReport)
        Me.tableSQLAbfragen = New SQLAbfragenDataTable
        MyBase.Tables.Add(Me.tableSQLAbfragen)
        Me.tableOptionen = New OptionenDataTable
        MyBase.Tables.Add(Me.tableOptionen)
        Me.relationFK_Ansprechpartner_0 = New Global.System.Data.DataRelation("FK_Ansprechpartner_0", New Global.System.Data.DataColumn() {Me.tableFirma.FirmaNrColumn}, New Global.System.Data.DataColumn() {Me.tableAnsprechpartner.FirmaNrColumn}, false)
        Me.Relations.Add(Me.relationFK_Ansprechpartner_0)
        Me.relationFirma_FirmaBeruf = New Global.System.Data.DataRelation("Firma_FirmaBeruf", New Global.System.Data.DataColumn() {Me.tableFirma.FirmaNrColumn}, New Global.System.Data.DataColumn() {Me.tableFirmaBeruf.FirmaNrColumn}, false)
        Me.Relations.Add(Me.relationFirma_FirmaBeruf)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAnsprechpartner() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBeruf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFirma() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFirmaBeruf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializekey_tabelle() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeKlasse() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSchulhaus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializespalten() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesysdiagrams() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeZeiten() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSchueler() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSchuelerBeruf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeReport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSQLAbfragen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOptionen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As LPDataSet = New LPDataSet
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
    Partial Public Class AnsprechpartnerDataTable
        Inherits Global.System.Data.TypedTableBase(Of AnsprechpartnerRow)
        
        Private columnAnsprechpartnerNr As Global.System.Data.DataColumn
        
        Private columnFirmaNr As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnVorname As Global.System.Data.DataColumn
        
        Private columnTel As Global.System.Data.DataColumn
        
        Private columnEMail As Global.System.Data.DataColumn
        
        Private columnErstellt_am As Global.System.Data.DataColumn
        
        Private columnMutiert_am As Global.System.Data.DataColumn
        
        Private columnMutierer As Global.System.Data.DataColumn
        
        Private columnAktiv As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Ansprechpartner"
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
        Public ReadOnly Property AnsprechpartnerNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnsprechpartnerNr
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event AnsprechpartnerRowChanging As AnsprechpartnerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event AnsprechpartnerRowChanged As AnsprechpartnerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event AnsprechpartnerRowDeleting As AnsprechpartnerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event AnsprechpartnerRowDeleted As AnsprechpartnerRowChangeEventHandler
        
    End Class
    
End Class
