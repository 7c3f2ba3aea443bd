Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsJALDENIA"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsJALDENIA
    Inherits Global.System.Data.DataSet
    
    Private tableFamilySearch As FamilySearchDataTable
    
    Private tableInteractionDetails As InteractionDetailsDataTable
    
    Private tableDetailDisplay As DetailDisplayDataTable
    
    Private tableDetailMaps As DetailMapsDataTable

    Private tableCatSubcat As CatSubcatDataTable

    Private tableReplacementDetail As ReplacementDetailDataTable

    Private tableSchedule As ScheduleDataTable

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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("FamilySearch")) Is Nothing) Then
                MyBase.Tables.Add(New FamilySearchDataTable(ds.Tables("FamilySearch")))
            End If
            If (Not (ds.Tables("InteractionDetails")) Is Nothing) Then
                MyBase.Tables.Add(New InteractionDetailsDataTable(ds.Tables("InteractionDetails")))
            End If
            If (Not (ds.Tables("DetailDisplay")) Is Nothing) Then
                MyBase.Tables.Add(New DetailDisplayDataTable(ds.Tables("DetailDisplay")))
            End If
            If (Not (ds.Tables("DetailMaps")) Is Nothing) Then
                MyBase.Tables.Add(New DetailMapsDataTable(ds.Tables("DetailMaps")))
            End If
            If (Not (ds.Tables("CatSubcat")) Is Nothing) Then
                MyBase.Tables.Add(New CatSubcatDataTable(ds.Tables("CatSubcat")))
            End If
            If (Not (ds.Tables("ReplacementDetail")) Is Nothing) Then
                MyBase.Tables.Add(New ReplacementDetailDataTable(ds.Tables("ReplacementDetail")))
            End If
            If (Not (ds.Tables("Schedule")) Is Nothing) Then
                MyBase.Tables.Add(New ScheduleDataTable(ds.Tables("Schedule")))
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
    Public ReadOnly Property FamilySearch() As FamilySearchDataTable
        Get
            Return Me.tableFamilySearch
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InteractionDetails() As InteractionDetailsDataTable
        Get
            Return Me.tableInteractionDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DetailDisplay() As DetailDisplayDataTable
        Get
            Return Me.tableDetailDisplay
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DetailMaps() As DetailMapsDataTable
        Get
            Return Me.tableDetailMaps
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
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReplacementDetail() As ReplacementDetailDataTable
        Get
            Return Me.tableReplacementDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Schedule() As ScheduleDataTable
        Get
            Return Me.tableSchedule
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
        Dim cln As dsJALDENIA = CType(MyBase.Clone,dsJALDENIA)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("FamilySearch")) Is Nothing) Then
                MyBase.Tables.Add(New FamilySearchDataTable(ds.Tables("FamilySearch")))
            End If
            If (Not (ds.Tables("InteractionDetails")) Is Nothing) Then
                MyBase.Tables.Add(New InteractionDetailsDataTable(ds.Tables("InteractionDetails")))
            End If
            If (Not (ds.Tables("DetailDisplay")) Is Nothing) Then
                MyBase.Tables.Add(New DetailDisplayDataTable(ds.Tables("DetailDisplay")))
            End If
            If (Not (ds.Tables("DetailMaps")) Is Nothing) Then
                MyBase.Tables.Add(New DetailMapsDataTable(ds.Tables("DetailMaps")))
            End If
            If (Not (ds.Tables("CatSubcat")) Is Nothing) Then
                MyBase.Tables.Add(New CatSubcatDataTable(ds.Tables("CatSubcat")))
            End If
            If (Not (ds.Tables("ReplacementDetail")) Is Nothing) Then
                MyBase.Tables.Add(New ReplacementDetailDataTable(ds.Tables("ReplacementDetail")))
            End If
            If (Not (ds.Tables("Schedule")) Is Nothing) Then
                MyBase.Tables.Add(New ScheduleDataTable(ds.Tables("Schedule")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
        Me.tableFamilySearch = CType(MyBase.Tables("FamilySearch"),FamilySearchDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFamilySearch) Is Nothing) Then
                Me.tableFamilySearch.InitVars
            End If
        End If
        Me.tableInteractionDetails = CType(MyBase.Tables("InteractionDetails"),InteractionDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInteractionDetails) Is Nothing) Then
                Me.tableInteractionDetails.InitVars
            End If
        End If
        Me.tableDetailDisplay = CType(MyBase.Tables("DetailDisplay"),DetailDisplayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetailDisplay) Is Nothing) Then
                Me.tableDetailDisplay.InitVars
            End If
        End If
        Me.tableDetailMaps = CType(MyBase.Tables("DetailMaps"),DetailMapsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetailMaps) Is Nothing) Then
                Me.tableDetailMaps.InitVars
            End If
        End If
        Me.tableCatSubcat = CType(MyBase.Tables("CatSubcat"), CatSubcatDataTable)
        If (initTable = True) Then
            If (Not (Me.tableCatSubcat) Is Nothing) Then
                Me.tableCatSubcat.InitVars()
            End If
        End If
        Me.tableReplacementDetail = CType(MyBase.Tables("ReplacementDetail"), ReplacementDetailDataTable)
        If (initTable = True) Then
            If (Not (Me.tableReplacementDetail) Is Nothing) Then
                Me.tableReplacementDetail.InitVars()
            End If
        End If
        Me.tableSchedule = CType(MyBase.Tables("Schedule"), ScheduleDataTable)
        If (initTable = True) Then
            If (Not (Me.tableSchedule) Is Nothing) Then
                Me.tableSchedule.InitVars()
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsJALDENIA"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsJALDENIA.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFamilySearch = New FamilySearchDataTable()
        MyBase.Tables.Add(Me.tableFamilySearch)
        Me.tableInteractionDetails = New InteractionDetailsDataTable()
        MyBase.Tables.Add(Me.tableInteractionDetails)
        Me.tableDetailDisplay = New DetailDisplayDataTable()
        MyBase.Tables.Add(Me.tableDetailDisplay)
        Me.tableDetailMaps = New DetailMapsDataTable()
        MyBase.Tables.Add(Me.tableDetailMaps)
        Me.tableCatSubcat = New CatSubcatDataTable()
        MyBase.Tables.Add(Me.tableCatSubcat)
        Me.tableReplacementDetail = New ReplacementDetailDataTable()
        MyBase.Tables.Add(Me.tableReplacementDetail)
        Me.tableSchedule = New ScheduleDataTable()
        MyBase.Tables.Add(Me.tableSchedule)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFamilySearch() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeInteractionDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDetailDisplay() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDetailMaps() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCatSubcat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeReplacementDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSchedule() As Boolean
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
        Dim ds As dsJALDENIA = New dsJALDENIA()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    
    Public Delegate Sub FamilySearchRowChangeEventHandler(ByVal sender As Object, ByVal e As FamilySearchRowChangeEvent)
    
    Public Delegate Sub InteractionDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As InteractionDetailsRowChangeEvent)
    
    Public Delegate Sub DetailDisplayRowChangeEventHandler(ByVal sender As Object, ByVal e As DetailDisplayRowChangeEvent)
    
    Public Delegate Sub DetailMapsRowChangeEventHandler(ByVal sender As Object, ByVal e As DetailMapsRowChangeEvent)
    
    Public Delegate Sub CatSubcatRowChangeEventHandler(ByVal sender As Object, ByVal e As CatSubcatRowChangeEvent)
    
    Public Delegate Sub ReplacementDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As ReplacementDetailRowChangeEvent)
    
    Public Delegate Sub ScheduleRowChangeEventHandler(ByVal sender As Object, ByVal e As ScheduleRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FamilySearchDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnParticipantID As Global.System.Data.DataColumn
        
        Private columnFamilyID As Global.System.Data.DataColumn
        
        Private columnParticipantName As Global.System.Data.DataColumn
        
        Private columnHeadOfHouseholdName As Global.System.Data.DataColumn
        
        Private columnPartDOB As Global.System.Data.DataColumn
        
        Private columnHoHDOB As Global.System.Data.DataColumn
        
        Private columnpDOB As Global.System.Data.DataColumn
        
        Private columnhDOB As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FamilySearch"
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
        Public ReadOnly Property ParticipantIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParticipantID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FamilyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamilyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParticipantNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParticipantName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HeadOfHouseholdNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeadOfHouseholdName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PartDOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartDOB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HoHDOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoHDOB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pDOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpDOB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hDOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhDOB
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FamilySearchRow
            Get
                Return CType(Me.Rows(index),FamilySearchRow)
            End Get
        End Property
        
        Public Event FamilySearchRowChanging As FamilySearchRowChangeEventHandler
        
        Public Event FamilySearchRowChanged As FamilySearchRowChangeEventHandler
        
        Public Event FamilySearchRowDeleting As FamilySearchRowChangeEventHandler
        
        Public Event FamilySearchRowDeleted As FamilySearchRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFamilySearchRow(ByVal row As FamilySearchRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFamilySearchRow(ByVal ParticipantID As Long, ByVal FamilyID As Long, ByVal ParticipantName As String, ByVal HeadOfHouseholdName As String, ByVal PartDOB As Date, ByVal HoHDOB As Date, ByVal pDOB As String, ByVal hDOB As String) As FamilySearchRow
            Dim rowFamilySearchRow As FamilySearchRow = CType(Me.NewRow,FamilySearchRow)
            Dim columnValuesArray() As Object = New Object() {ParticipantID, FamilyID, ParticipantName, HeadOfHouseholdName, PartDOB, HoHDOB, pDOB, hDOB}
            rowFamilySearchRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFamilySearchRow)
            Return rowFamilySearchRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FamilySearchDataTable = CType(MyBase.Clone,FamilySearchDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FamilySearchDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnParticipantID = MyBase.Columns("ParticipantID")
            Me.columnFamilyID = MyBase.Columns("FamilyID")
            Me.columnParticipantName = MyBase.Columns("ParticipantName")
            Me.columnHeadOfHouseholdName = MyBase.Columns("HeadOfHouseholdName")
            Me.columnPartDOB = MyBase.Columns("PartDOB")
            Me.columnHoHDOB = MyBase.Columns("HoHDOB")
            Me.columnpDOB = MyBase.Columns("pDOB")
            Me.columnhDOB = MyBase.Columns("hDOB")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnParticipantID = New Global.System.Data.DataColumn("ParticipantID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParticipantID)
            Me.columnFamilyID = New Global.System.Data.DataColumn("FamilyID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFamilyID)
            Me.columnParticipantName = New Global.System.Data.DataColumn("ParticipantName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParticipantName)
            Me.columnHeadOfHouseholdName = New Global.System.Data.DataColumn("HeadOfHouseholdName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeadOfHouseholdName)
            Me.columnPartDOB = New Global.System.Data.DataColumn("PartDOB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartDOB)
            Me.columnHoHDOB = New Global.System.Data.DataColumn("HoHDOB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoHDOB)
            Me.columnpDOB = New Global.System.Data.DataColumn("pDOB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpDOB)
            Me.columnhDOB = New Global.System.Data.DataColumn("hDOB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhDOB)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFamilySearchRow() As FamilySearchRow
            Return CType(Me.NewRow,FamilySearchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FamilySearchRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FamilySearchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FamilySearchRowChangedEvent) Is Nothing) Then
                RaiseEvent FamilySearchRowChanged(Me, New FamilySearchRowChangeEvent(CType(e.Row,FamilySearchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FamilySearchRowChangingEvent) Is Nothing) Then
                RaiseEvent FamilySearchRowChanging(Me, New FamilySearchRowChangeEvent(CType(e.Row,FamilySearchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FamilySearchRowDeletedEvent) Is Nothing) Then
                RaiseEvent FamilySearchRowDeleted(Me, New FamilySearchRowChangeEvent(CType(e.Row,FamilySearchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FamilySearchRowDeletingEvent) Is Nothing) Then
                RaiseEvent FamilySearchRowDeleting(Me, New FamilySearchRowChangeEvent(CType(e.Row,FamilySearchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFamilySearchRow(ByVal row As FamilySearchRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
