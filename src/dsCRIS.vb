' Holds eleven named DataTables in one DataSet and moves their contents between memory and a
' single XML file. An instance is either built fresh, with every table created and added in a
' fixed order, or rebuilt from serialized or XML input, where typed tables are wrapped around a
' plain DataSet's tables and the data is merged in. InitVars then points the private table fields
' at the tables now in the collection, and SchemaChanged reruns it whenever a table is removed.
' ReadXml, WriteXml and OverWriteXML all use the FileInfo stored by the constructor that takes
' one; on any other instance that field is Nothing. Writes merge with what is already on disk
' unless told to overwrite, and are retried for up to two seconds while another process holds the
' file.
Imports System.Data.SqlClient
Imports SYRIREX.DBSpecific

Imports SYRIREX

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsCRIS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsCRIS
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' One field per table, each pointing at the same object held in MyBase.Tables. InitVars resets
    ''' them from the collection, so a field is Nothing whenever its table is absent, for example
    ''' after deserializing a schema that lacked it.
    ''' </summary>
    Private tableCardInteraction As CardInteractionDataTable
    
    Private tableIssuance As IssuanceDataTable
    
    Private tableIssuanceDetail As IssuanceDetailDataTable
    
    Private tableFamily As FamilyDataTable
    
    Private tableParticipant As ParticipantDataTable
    
    Private tableHotCardEx As HotCardExDataTable
    
    Private tableHotCard As HotCardDataTable
    
    Private tableReplacementBenefits As ReplacementBenefitsDataTable
    
    Private tableHotcardsOut As HotcardsOutDataTable
    
    Private tableHotcardReason As HotcardReasonDataTable
    
    Private tableCatSubcat As CatSubcatDataTable
    
    ''' <summary>
    ''' Starts as IncludeSchema, so serialization writes the schema along with the data unless a
    ''' caller changes it. Clone copies it by hand because the base class has no knowledge of this
    ''' private field.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    Public CardInteractionFileName As String
    
    ''' <summary>
    ''' File read and written by ReadXml, WriteXml and OverWriteXML. Only the constructor taking a
    ''' FileInfo sets it, so on any other instance it stays Nothing and those methods fail as soon
    ''' as they touch it.
    ''' </summary>
    Public xmlFileInfo As System.IO.FileInfo
    
    ''' <summary>
    ''' Every instance gets this logger from the field initializer, with the level given as the
    ''' integer 1 cast to the enum. The FileInfo constructor replaces it with one under a different
    ''' source name and the Debug level.
    ''' </summary>
    Dim elt As New SYRIREX.EventLogTool("SYRIREX", CType(1, SYRIREX.EventLogTool.LogLevel), "SYRIREXLog")
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        ' Builds the full schema between BeginInit and EndInit, then hooks both collections so
        ' that later removals rebind the table fields. The handlers are attached after InitClass,
        ' so none of the eleven adds it performs reaches SchemaChanged.
        MyBase.New()
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false keeps the base class from building the schema itself; the branches below
        ' decide how the tables are recreated.
        MyBase.New(info, context, false)
        ' A binary payload already carries the table objects, which the base constructor restores,
        ' so only the fields are bound here. InitVars(false) skips each table's own InitVars.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' An XML payload stores the schema as a string under the key XmlSchema; the rows are
        ' loaded later by GetSerializationData.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is parsed into a plain DataSet and each known table found
        ' there is wrapped in its typed class. The typed constructor copies only table-level
        ' settings, so the columns arrive through the Merge below, where MissingSchemaAction.Add
        ' adds any column the typed table lacks. A table the schema does not name is skipped, and
        ' its field ends up Nothing.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("CardInteraction")) Is Nothing) Then
                MyBase.Tables.Add(New CardInteractionDataTable(ds.Tables("CardInteraction")))
            End If
            If (Not (ds.Tables("Issuance")) Is Nothing) Then
                MyBase.Tables.Add(New IssuanceDataTable(ds.Tables("Issuance")))
            End If
            If (Not (ds.Tables("IssuanceDetail")) Is Nothing) Then
                MyBase.Tables.Add(New IssuanceDetailDataTable(ds.Tables("IssuanceDetail")))
            End If
            If (Not (ds.Tables("Family")) Is Nothing) Then
                MyBase.Tables.Add(New FamilyDataTable(ds.Tables("Family")))
            End If
            If (Not (ds.Tables("Participant")) Is Nothing) Then
                MyBase.Tables.Add(New ParticipantDataTable(ds.Tables("Participant")))
            End If
            If (Not (ds.Tables("HotCardEx")) Is Nothing) Then
                MyBase.Tables.Add(New HotCardExDataTable(ds.Tables("HotCardEx")))
            End If
            If (Not (ds.Tables("HotCard")) Is Nothing) Then
                MyBase.Tables.Add(New HotCardDataTable(ds.Tables("HotCard")))
            End If
            If (Not (ds.Tables("ReplacementBenefits")) Is Nothing) Then
                MyBase.Tables.Add(New ReplacementBenefitsDataTable(ds.Tables("ReplacementBenefits")))
            End If
            If (Not (ds.Tables("HotcardsOut")) Is Nothing) Then
                MyBase.Tables.Add(New HotcardsOutDataTable(ds.Tables("HotcardsOut")))
            End If
            If (Not (ds.Tables("HotcardReason")) Is Nothing) Then
                MyBase.Tables.Add(New HotcardReasonDataTable(ds.Tables("HotcardReason")))
            End If
            If (Not (ds.Tables("CatSubcat")) Is Nothing) Then
                MyBase.Tables.Add(New CatSubcatDataTable(ds.Tables("CatSubcat")))
            End If
            ' Dataset-level settings are taken from the parsed schema rather than from the
            ' InitClass defaults, because this constructor path never runs InitClass.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge pulls the parsed tables' columns and constraints into the typed tables.
            ' InitVars then binds the fields and runs each table's own InitVars.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' In any other mode the schema is read straight into this instance, with no typed
            ' wrapping and no InitVars call at this point.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Rows are restored only after the schema exists, because GetSerializationData loads data
        ' into tables that must already be present.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last on this path as well, so the table adds above do not trigger
        ' SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CardInteraction() As CardInteractionDataTable
        Get
            ' Returns the cached field rather than looking the table up in the collection. The
            ' value is Nothing if this table was missing from a deserialized schema; the same
            ' holds for every table property below.
            Return Me.tableCardInteraction
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Issuance() As IssuanceDataTable
        Get
            Return Me.tableIssuance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IssuanceDetail() As IssuanceDetailDataTable
        Get
            Return Me.tableIssuanceDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Family() As FamilyDataTable
        Get
            Return Me.tableFamily
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Participant() As ParticipantDataTable
        Get
            Return Me.tableParticipant
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HotCardEx() As HotCardExDataTable
        Get
            Return Me.tableHotCardEx
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HotCard() As HotCardDataTable
        Get
            Return Me.tableHotCard
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReplacementBenefits() As ReplacementBenefitsDataTable
        Get
            Return Me.tableReplacementBenefits
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HotcardsOut() As HotcardsOutDataTable
        Get
            Return Me.tableHotcardsOut
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HotcardReason() As HotcardReasonDataTable
        Get
            Return Me.tableHotcardReason
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CatSubcat() As CatSubcatDataTable
        Get
            Return Me.tableCatSubcat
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
            ' Only stores the value; the base class consults it the next time the dataset is
            ' serialized.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Shadowed only to hide the collection from designer serialization; the base
            ' collection is returned unchanged.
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
        ' Rebuilds all eleven tables on an existing instance, bracketed by BeginInit and EndInit
        ' just like the default constructor.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base clone copies the schema into a new dsCRIS. InitVars then points the copy's
        ' fields at the tables in its own collection, and the serialization mode is copied across
        ' because it lives in a private field.
        Dim cln As dsCRIS = CType(MyBase.Clone,dsCRIS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the designer from serializing the Tables and Relations
        ' collections; InitClass recreates the schema instead.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Runs when the dataset is read through IXmlSerializable. In IncludeSchema mode the reader
        ' carries schema and data together, so Reset clears everything and the tables are rebuilt
        ' from a plain DataSet, as in the serialization constructor.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Reading into a plain DataSet first yields untyped tables, and each one is wrapped
            ' below only if the payload contains it.
            ds.ReadXml(reader)
            If (Not (ds.Tables("CardInteraction")) Is Nothing) Then
                MyBase.Tables.Add(New CardInteractionDataTable(ds.Tables("CardInteraction")))
            End If
            If (Not (ds.Tables("Issuance")) Is Nothing) Then
                MyBase.Tables.Add(New IssuanceDataTable(ds.Tables("Issuance")))
            End If
            If (Not (ds.Tables("IssuanceDetail")) Is Nothing) Then
                MyBase.Tables.Add(New IssuanceDetailDataTable(ds.Tables("IssuanceDetail")))
            End If
            If (Not (ds.Tables("Family")) Is Nothing) Then
                MyBase.Tables.Add(New FamilyDataTable(ds.Tables("Family")))
            End If
            If (Not (ds.Tables("Participant")) Is Nothing) Then
                MyBase.Tables.Add(New ParticipantDataTable(ds.Tables("Participant")))
            End If
            If (Not (ds.Tables("HotCardEx")) Is Nothing) Then
                MyBase.Tables.Add(New HotCardExDataTable(ds.Tables("HotCardEx")))
            End If
            If (Not (ds.Tables("HotCard")) Is Nothing) Then
                MyBase.Tables.Add(New HotCardDataTable(ds.Tables("HotCard")))
            End If
            If (Not (ds.Tables("ReplacementBenefits")) Is Nothing) Then
                MyBase.Tables.Add(New ReplacementBenefitsDataTable(ds.Tables("ReplacementBenefits")))
            End If
            If (Not (ds.Tables("HotcardsOut")) Is Nothing) Then
                MyBase.Tables.Add(New HotcardsOutDataTable(ds.Tables("HotcardsOut")))
            End If
            If (Not (ds.Tables("HotcardReason")) Is Nothing) Then
                MyBase.Tables.Add(New HotcardReasonDataTable(ds.Tables("HotcardReason")))
            End If
            If (Not (ds.Tables("CatSubcat")) Is Nothing) Then
                MyBase.Tables.Add(New CatSubcatDataTable(ds.Tables("CatSubcat")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Here Merge brings in rows as well as columns, because ds.ReadXml loaded data along
            ' with the schema.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an embedded schema, the data is read into the tables already defined on this
            ' instance, and the fields are rebound afterwards.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written into memory and then parsed back into an XmlSchema object.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is required: the writer leaves the position at the end, and reading from there
        ' would find no schema.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        ' The default form also runs each table's own InitVars.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Tables returns Nothing for a missing name, and CType of Nothing is Nothing. The field
        ' therefore becomes Nothing and the null check skips that table's InitVars. The same
        ' pattern repeats for all eleven tables.
        Me.tableCardInteraction = CType(MyBase.Tables("CardInteraction"),CardInteractionDataTable)
        ' Within this class, only the binary serialization constructor passes False.
        If (initTable = true) Then
            If (Not (Me.tableCardInteraction) Is Nothing) Then
                Me.tableCardInteraction.InitVars
            End If
        End If
        Me.tableIssuance = CType(MyBase.Tables("Issuance"),IssuanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIssuance) Is Nothing) Then
                Me.tableIssuance.InitVars
            End If
        End If
        Me.tableIssuanceDetail = CType(MyBase.Tables("IssuanceDetail"),IssuanceDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIssuanceDetail) Is Nothing) Then
                Me.tableIssuanceDetail.InitVars
            End If
        End If
        Me.tableFamily = CType(MyBase.Tables("Family"),FamilyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFamily) Is Nothing) Then
                Me.tableFamily.InitVars
            End If
        End If
        Me.tableParticipant = CType(MyBase.Tables("Participant"),ParticipantDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParticipant) Is Nothing) Then
                Me.tableParticipant.InitVars
            End If
        End If
        Me.tableHotCardEx = CType(MyBase.Tables("HotCardEx"),HotCardExDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHotCardEx) Is Nothing) Then
                Me.tableHotCardEx.InitVars
            End If
        End If
        Me.tableHotCard = CType(MyBase.Tables("HotCard"),HotCardDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHotCard) Is Nothing) Then
                Me.tableHotCard.InitVars
            End If
        End If
        Me.tableReplacementBenefits = CType(MyBase.Tables("ReplacementBenefits"),ReplacementBenefitsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReplacementBenefits) Is Nothing) Then
                Me.tableReplacementBenefits.InitVars
            End If
        End If
        Me.tableHotcardsOut = CType(MyBase.Tables("HotcardsOut"),HotcardsOutDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHotcardsOut) Is Nothing) Then
                Me.tableHotcardsOut.InitVars
            End If
        End If
        Me.tableHotcardReason = CType(MyBase.Tables("HotcardReason"),HotcardReasonDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHotcardReason) Is Nothing) Then
                Me.tableHotcardReason.InitVars
            End If
        End If
        Me.tableCatSubcat = CType(MyBase.Tables("CatSubcat"),CatSubcatDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCatSubcat) Is Nothing) Then
                Me.tableCatSubcat.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        ' Fixed dataset identity, written into serialized XML and schemas. DataSetName also
        ' becomes the root element name of files written by WriteXml.
        Me.DataSetName = "dsCRIS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsCRIS.xsd"
        ' Constraints are enforced from the start, so any row that breaks a table constraint is
        ' rejected when it is added or merged.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Tables are added in this order, so their positions in Tables run from 0 for
        ' CardInteraction to 10 for CatSubcat, and any code that indexes Tables by number depends
        ' on it. No relations are created between the tables.
        Me.tableCardInteraction = New CardInteractionDataTable()
        MyBase.Tables.Add(Me.tableCardInteraction)
        Me.tableIssuance = New IssuanceDataTable()
        MyBase.Tables.Add(Me.tableIssuance)
        Me.tableIssuanceDetail = New IssuanceDetailDataTable()
        MyBase.Tables.Add(Me.tableIssuanceDetail)
        Me.tableFamily = New FamilyDataTable()
        MyBase.Tables.Add(Me.tableFamily)
        Me.tableParticipant = New ParticipantDataTable()
        MyBase.Tables.Add(Me.tableParticipant)
        Me.tableHotCardEx = New HotCardExDataTable()
        MyBase.Tables.Add(Me.tableHotCardEx)
        Me.tableHotCard = New HotCardDataTable()
        MyBase.Tables.Add(Me.tableHotCard)
        Me.tableReplacementBenefits = New ReplacementBenefitsDataTable()
        MyBase.Tables.Add(Me.tableReplacementBenefits)
        Me.tableHotcardsOut = New HotcardsOutDataTable()
        MyBase.Tables.Add(Me.tableHotcardsOut)
        Me.tableHotcardReason = New HotcardReasonDataTable()
        MyBase.Tables.Add(Me.tableHotcardReason)
        Me.tableCatSubcat = New CatSubcatDataTable()
        MyBase.Tables.Add(Me.tableCatSubcat)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCardInteraction() As Boolean
        ' Each of these returns False so the designer does not serialize the individual table
        ' properties; InitClass rebuilds the tables instead.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeIssuance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeIssuanceDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFamily() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeParticipant() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeHotCardEx() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeHotCard() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeReplacementBenefits() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeHotcardsOut() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeHotcardReason() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCatSubcat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals are handled. After one, InitVars rebinds every field, so the removed
        ' table's field becomes Nothing instead of still pointing at a detached table. Adds are
        ' ignored because the paths in this class that add tables set or rebind the fields
        ' themselves.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' XmlSchemaProviderAttribute on the class names this method, so XmlSerializer calls it to
        ' describe the dataset's XML form. A throwaway instance supplies both the namespace and
        ' the full schema.
        Dim ds As dsCRIS = New dsCRIS()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The returned type is a sequence holding a single xs:any in the dataset's namespace, so
        ' any element from that schema is accepted. The real schema is placed in the set
        ' separately.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If the set already holds schemas for this namespace, each one is written out and
        ' compared with this dataset's schema byte by byte. An identical one means nothing needs
        ' to be added.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties the second stream before each candidate, so bytes left
                    ' over from the previous candidate do not affect the comparison.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Streams of different lengths cannot match, so bytes are compared only when
                    ' the lengths are equal.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' The loop stops at the first differing byte or at the end. With two
                        ' 500-byte streams that differ at index 120, s1.Position stops at 121
                        ' rather than 500, so that candidate is rejected; only a full match leaves
                        ' the position at s1.Length.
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
        ' Reached when the set has no schema for this namespace or none of them matched, so the
        ' dataset's schema is added before the type is returned.
        xs.Add(dsSchema)
        Return type
    End Function

    Public Sub New(ByVal fi As System.IO.FileInfo)
        ' Runs the default constructor first, so the full schema exists before the file is
        ' attached.
        Me.New()
        xmlFileInfo = fi
        ' Replaces, for this instance only, the logger created by the field initializer.
        elt = New EventLogTool("CrisFileIO", EventLogTool.LogLevel.Debug, "SYRIREXLog")
        Dim di As System.IO.DirectoryInfo = New System.IO.DirectoryInfo(fi.DirectoryName)
        ' A missing folder is only logged. Nothing here creates it, so a later write into it fails
        ' inside the write loop.
        If Not di.Exists Then
            elt.Write("Path to xmlFolder is not set", EventLogEntryType.Information, SYRIREX.SYRIREXTypes.errSourceCode.DEBUG)
        End If

        ' Refresh discards the cached file state, so Exists reflects the disk at this moment.
        xmlFileInfo.Refresh()
        If xmlFileInfo.Exists Then
            ' Clearing the read-only attribute lets later WriteXml calls replace the file. When
            ' the file does not exist yet, there is nothing to clear.
            xmlFileInfo.IsReadOnly = False
        End If
    End Sub

    Public Overloads Function ReadXml(ByRef ds1 As dsCRIS,
                     Optional ByVal Merge As Boolean = False) As dsCRIS

        ' Rows are loaded into a fresh instance bound to the same file, not into ds1, so a read
        ' that throws leaves ds1 untouched.
        Dim dsNewData As dsCRIS = New dsCRIS(xmlFileInfo)
        ' The constructor above has just refreshed this same FileInfo object, so Exists reports
        ' the current state of the disk. With no file, the method returns Nothing and ds1 is left
        ' as it was.
        If xmlFileInfo.Exists Then

            dsNewData.ReadXml(xmlFileInfo.FullName)
        Else
            Return Nothing
        End If
        ' With Merge True, the file's rows are merged into the caller's dataset and that dataset
        ' is returned. With Merge False, the caller's variable is replaced through ByRef by the
        ' freshly read instance.
        If Merge Then
            ds1.Merge(dsNewData)
        Else
            ds1 = dsNewData
        End If
        ' Both branches return the object that ds1 now refers to.
        Return ds1

    End Function


    Public Overloads Function WriteXml(ByRef ds1 As dsCRIS,
                      Optional OverWrite As Boolean = False) As Boolean

        ' Working copy bound to the same file; its constructor refreshes xmlFileInfo and clears
        ' the read-only flag.
        Dim ds As New dsCRIS(xmlFileInfo)

        Dim startTime As DateTime
        ' Without OverWrite, the file's current rows are read first and ds1 is merged into them,
        ' so rows already on disk are kept. With OverWrite, ds is ds1 itself, so the sort below
        ' also reorders the caller's CardInteraction table.
        If Not OverWrite Then
            xmlFileInfo.Refresh()
            If xmlFileInfo.Exists Then
                ds.ReadXml(xmlFileInfo.FullName)

            End If

            ds.Merge(ds1)
        Else
            ' No copy is made here: ds and ds1 refer to the same object.
            ds = ds1
        End If

        ' CardInteraction is written in ascending InteractionDate order. The view sorts a copy,
        ' the table is emptied, and the sorted rows are merged back. Rows holding dates C, A, B,
        ' with A the earliest, end up in the file as A, B, C.
        Dim view As DataView = New DataView(ds.CardInteraction)

        ' The sort names the column in lower case; the column lookup falls back to a
        ' case-insensitive match and resolves it to InteractionDate.
        view.Sort = "interactiondate"
        Dim sorted As DataTable = view.ToTable

        ' Clear has to run before Merge, because merging into the still-filled table would not
        ' reorder the rows already there.
        ds.CardInteraction.Clear()
        ds.CardInteraction.Merge(sorted)

        ' A write attempt is made immediately and again without pause, until two seconds after
        ' this point. A file held open by another process is only retried inside this window;
        ' after it, the loop ends without writing and the failure is logged.
        startTime = DateAdd(DateInterval.Second, 2, Now)
        ' written is the result returned to the caller. lockError keeps the last sharing violation
        ' so it can be logged once after the window closes.
        Dim written As Boolean = False
        Dim lockError As Exception = Nothing
        While Now < startTime
            Try
                ds.WriteXml(xmlFileInfo.FullName)
                written = True
            Catch ex As Exception
                ' Only an exception reporting a sharing violation counts as a lock by
                ' another process and is retried. Any other exception is logged once and ends the
                ' loop.
                If Not IsSharingViolation(ex) Then
                    elt.Write("Failure writing xml file " & xmlFileInfo.FullName & vbCrLf & ex.ToString, EventLogEntryType.Error, SYRIREX.SYRIREXTypes.errSourceCode.DEBUG)
                    ' Cleared so that the check after the loop does not log an earlier sharing
                    ' violation on top of the error just logged.
                    lockError = Nothing
                    Exit While
                End If
                lockError = ex
                ' Retries immediately, with no delay.
                Continue While

            End Try
            ' Reached only after a successful write, which ends the loop.
            Exit While
        End While
        ' If the window closes with every attempt blocked, written stays False and one sharing
        ' violation is logged. The method returns False without raising.
        If Not written AndAlso lockError IsNot Nothing Then
            elt.Write("Failure writing xml file " & xmlFileInfo.FullName & vbCrLf & lockError.ToString, EventLogEntryType.Error, SYRIREX.SYRIREXTypes.errSourceCode.DEBUG)
        End If
        Return written

    End Function

    ' A file held open by another process raises an IOException whose HResult carries
    ' ERROR_SHARING_VIOLATION (32) on Windows and the errno EWOULDBLOCK (11) on Linux.
    Private Shared Function IsSharingViolation(ByVal ex As Exception) As Boolean
        ' Masking with &HFFFF keeps only the low 16 bits, where the error code sits. An exception
        ' that is not an IOException never counts as a lock.
        Return TypeOf ex Is System.IO.IOException AndAlso (ex.HResult And &HFFFF) = If(OperatingSystem.IsWindows(), 32, 11)
    End Function


    ''' <summary>
    ''' Always merges ds1 into the file's current rows, as WriteXml does when OverWrite is False,
    ''' but skips the CardInteraction sort. Whatever is already on disk is kept.
    ''' </summary>
    Public Function OverWriteXML(ByVal ds1 As dsCRIS) As Boolean

        Dim ds As New dsCRIS(xmlFileInfo)
        Dim startTime As DateTime

        xmlFileInfo.Refresh()
        If xmlFileInfo.Exists Then
            ds.ReadXml(xmlFileInfo.FullName)
        End If

        ds.Merge(ds1)
        ' Same two-second retry loop as WriteXml, with the same logging and the same return value.
        startTime = DateAdd(DateInterval.Second, 2, Now)
        Dim written As Boolean = False
        Dim lockError As Exception = Nothing
        While Now < startTime

            Try
                ds.WriteXml(xmlFileInfo.FullName)
                written = True
            Catch ex As Exception
                If Not IsSharingViolation(ex) Then
                    elt.Write("Failure writing xml file " & xmlFileInfo.FullName & vbCrLf & ex.ToString, EventLogEntryType.Error, SYRIREX.SYRIREXTypes.errSourceCode.DEBUG)
                    lockError = Nothing
                    Exit While
                End If
                lockError = ex
                Continue While

            End Try
            Exit While
        End While
        If Not written AndAlso lockError IsNot Nothing Then
            elt.Write("Failure writing xml file " & xmlFileInfo.FullName & vbCrLf & lockError.ToString, EventLogEntryType.Error, SYRIREX.SYRIREXTypes.errSourceCode.DEBUG)
        End If
        Return written

    End Function
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CardInteractionDataTable
        Inherits Global.System.Data.TypedTableBase(Of CardInteractionRow)
        
        ''' <summary>
        ''' Typed table for card interaction rows. The parameterless constructor sets the table name
        ''' before InitClass runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CardInteraction"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Used when rebuilding from a deserialized schema. It copies table-level settings only
            ' where they differ from the source's dataset, so unchanged values keep following this
            ' dataset. No columns are created here; they arrive through the later Merge. The
            ' source table must belong to a DataSet, because table.DataSet is read.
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
            ' The base constructor restores the table from the serialized data, and InitVars then
            ' runs on the restored table.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FamilyIDColumn() As Global.System.Data.DataColumn
            Get
                ' Column accessors return the cached DataColumn objects instead of looking columns
                ' up by name.
                Return Me.columnFamilyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InteractionDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInteractionDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClinicIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClinicID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClinicNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClinicName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CardReaderIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCardReaderID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UsernameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsername
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InteractionTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInteractionType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Same value as Rows.Count, so callers of the typed table need not go through
                ' Rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CardInteractionRow
            Get
                ' Casts the row at index to the typed row class. An index outside 0 to Count - 1
                ' throws from Rows.
                Return CType(Me.Rows(index),CardInteractionRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row change events, raised with the CardInteractionRowChangeEventHandler delegate.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event CardInteractionRowChanging As CardInteractionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event CardInteractionRowChanged As CardInteractionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event CardInteractionRowDeleting As CardInteractionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event CardInteractionRowDeleted As CardInteractionRowChangeEventHandler
        
    End Class
    
End Class
