Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsClaims"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsClaims
    Inherits Global.System.Data.DataSet
    
    Private tableClaimFile As ClaimFileDataTable
    
    Private tableTripThruLane As TripThruLaneDataTable
    
    Private tableClaim As ClaimDataTable
    
    Private tables_Error As s_ErrorDataTable
    
    Private relationFK_TripThruLane_ClaimFile As Global.System.Data.DataRelation
    
    Private relationFK_Claim_TripThruLane As Global.System.Data.DataRelation
    
    Private relationFK_Claim_s_Error As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("ClaimFile")) Is Nothing) Then
                MyBase.Tables.Add(New ClaimFileDataTable(ds.Tables("ClaimFile")))
            End If
            If (Not (ds.Tables("TripThruLane")) Is Nothing) Then
                MyBase.Tables.Add(New TripThruLaneDataTable(ds.Tables("TripThruLane")))
            End If
            If (Not (ds.Tables("Claim")) Is Nothing) Then
                MyBase.Tables.Add(New ClaimDataTable(ds.Tables("Claim")))
            End If
            If (Not (ds.Tables("s_Error")) Is Nothing) Then
                MyBase.Tables.Add(New s_ErrorDataTable(ds.Tables("s_Error")))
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
    Public ReadOnly Property ClaimFile() As ClaimFileDataTable
        Get
            Return Me.tableClaimFile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TripThruLane() As TripThruLaneDataTable
        Get
            Return Me.tableTripThruLane
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Claim() As ClaimDataTable
        Get
            Return Me.tableClaim
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property s_Error() As s_ErrorDataTable
        Get
            Return Me.tables_Error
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
        Dim cln As dsClaims = CType(MyBase.Clone,dsClaims)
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
            If (Not (ds.Tables("ClaimFile")) Is Nothing) Then
                MyBase.Tables.Add(New ClaimFileDataTable(ds.Tables("ClaimFile")))
            End If
            If (Not (ds.Tables("TripThruLane")) Is Nothing) Then
                MyBase.Tables.Add(New TripThruLaneDataTable(ds.Tables("TripThruLane")))
            End If
            If (Not (ds.Tables("Claim")) Is Nothing) Then
                MyBase.Tables.Add(New ClaimDataTable(ds.Tables("Claim")))
            End If
            If (Not (ds.Tables("s_Error")) Is Nothing) Then
                MyBase.Tables.Add(New s_ErrorDataTable(ds.Tables("s_Error")))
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
        Me.tableClaimFile = CType(MyBase.Tables("ClaimFile"),ClaimFileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClaimFile) Is Nothing) Then
                Me.tableClaimFile.InitVars
            End If
        End If
        Me.tableTripThruLane = CType(MyBase.Tables("TripThruLane"),TripThruLaneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTripThruLane) Is Nothing) Then
                Me.tableTripThruLane.InitVars
            End If
        End If
        Me.tableClaim = CType(MyBase.Tables("Claim"),ClaimDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClaim) Is Nothing) Then
                Me.tableClaim.InitVars
            End If
        End If
        Me.tables_Error = CType(MyBase.Tables("s_Error"),s_ErrorDataTable)
        If (initTable = true) Then
            If (Not (Me.tables_Error) Is Nothing) Then
                Me.tables_Error.InitVars
            End If
        End If
        Me.relationFK_TripThruLane_ClaimFile = Me.Relations("FK_TripThruLane_ClaimFile")
        Me.relationFK_Claim_TripThruLane = Me.Relations("FK_Claim_TripThruLane")
        Me.relationFK_Claim_s_Error = Me.Relations("FK_Claim_s_Error")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsClaims"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsClaims.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableClaimFile = New ClaimFileDataTable()
        MyBase.Tables.Add(Me.tableClaimFile)
        Me.tableTripThruLane = New TripThruLaneDataTable()
        MyBase.Tables.Add(Me.tableTripThruLane)
        Me.tableClaim = New ClaimDataTable()
        MyBase.Tables.Add(Me.tableClaim)
        Me.tables_Error = New s_ErrorDataTable()
        MyBase.Tables.Add(Me.tables_Error)
        Me.relationFK_TripThruLane_ClaimFile = New Global.System.Data.DataRelation("FK_TripThruLane_ClaimFile", New Global.System.Data.DataColumn() {Me.tableClaimFile.ClaimFileNameColumn, Me.tableClaimFile.CardAcceptorIDColumn}, New Global.System.Data.DataColumn() {Me.tableTripThruLane.ClaimFileNameColumn, Me.tableTripThruLane.CardAcceptorIDColumn}, false)
        Me.Relations.Add(Me.relationFK_TripThruLane_ClaimFile)
        Me.relationFK_Claim_TripThruLane = New Global.System.Data.DataRelation("FK_Claim_TripThruLane", New Global.System.Data.DataColumn() {Me.tableTripThruLane.ClaimFileNameColumn, Me.tableTripThruLane.CardAcceptorIDColumn, Me.tableTripThruLane.TripSeqIDColumn}, New Global.System.Data.DataColumn() {Me.tableClaim.ClaimFileNameColumn, Me.tableClaim.CardAcceptorIDColumn, Me.tableClaim.TripSeqIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Claim_TripThruLane)
        Me.relationFK_Claim_s_Error = New Global.System.Data.DataRelation("FK_Claim_s_Error", New Global.System.Data.DataColumn() {Me.tables_Error.ErrorIdColumn}, New Global.System.Data.DataColumn() {Me.tableClaim.ErrorIdColumn}, false)
        Me.Relations.Add(Me.relationFK_Claim_s_Error)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeClaimFile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTripThruLane() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeClaim() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializes_Error() As Boolean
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
        Dim ds As dsClaims = New dsClaims()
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
    
    Public Delegate Sub ClaimFileRowChangeEventHandler(ByVal sender As Object, ByVal e As ClaimFileRowChangeEvent)
    
    Public Delegate Sub TripThruLaneRowChangeEventHandler(ByVal sender As Object, ByVal e As TripThruLaneRowChangeEvent)
    
    Public Delegate Sub ClaimRowChangeEventHandler(ByVal sender As Object, ByVal e As ClaimRowChangeEvent)
    
    Public Delegate Sub s_ErrorRowChangeEventHandler(ByVal sender As Object, ByVal e As s_ErrorRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ClaimFileDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClaimFileRow)
        
        Private columnClaimFileName As Global.System.Data.DataColumn
        
        Private columnCardAcceptorID As Global.System.Data.DataColumn
        
        Private columnVendorPath As Global.System.Data.DataColumn
        
        Private columnDisposition As Global.System.Data.DataColumn
        
        Private columnPickupDt As Global.System.Data.DataColumn
        
        Private columnCleanDt As Global.System.Data.DataColumn
        
        Private columnSettleDt As Global.System.Data.DataColumn
        
        Private columnAutoReconDt As Global.System.Data.DataColumn
        
        Private columnAutoReconFileName As Global.System.Data.DataColumn
        
        Private columnAchDt As Global.System.Data.DataColumn
        
        Private columnAchFileName As Global.System.Data.DataColumn
        
        Private columnWicReconDt As Global.System.Data.DataColumn
        
        Private columnWicReconFileName As Global.System.Data.DataColumn
        
        Private columnPostDt As Global.System.Data.DataColumn
        
        Private columnFormatVersion As Global.System.Data.DataColumn
        
        Private columnForwardingID As Global.System.Data.DataColumn
        
        Private columnFileSeq As Global.System.Data.DataColumn
        
        Private columnReceivingID As Global.System.Data.DataColumn
        
        Private columnAcquiringID As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnClaimDate As Global.System.Data.DataColumn
        
        Private columnSubmissionFileName As Global.System.Data.DataColumn
        
        Private columnExtractionFileName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ClaimFile"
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
        Public ReadOnly Property ClaimFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaimFileName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CardAcceptorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCardAcceptorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VendorPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendorPath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DispositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisposition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PickupDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPickupDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CleanDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCleanDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SettleDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AutoReconDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoReconDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AutoReconFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoReconFileName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AchDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAchDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AchFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAchFileName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WicReconDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWicReconDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WicReconFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWicReconFileName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormatVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormatVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ForwardingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForwardingID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FileSeqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileSeq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReceivingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceivingID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AcquiringIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcquiringID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClaimDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaimDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubmissionFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmissionFileName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExtractionFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtractionFileName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ClaimFileRow
            Get
                Return CType(Me.Rows(index),ClaimFileRow)
            End Get
        End Property
        
        Public Event ClaimFileRowChanging As ClaimFileRowChangeEventHandler
        
        Public Event ClaimFileRowChanged As ClaimFileRowChangeEventHandler
        
        Public Event ClaimFileRowDeleting As ClaimFileRowChangeEventHandler
        
        Public Event ClaimFileRowDeleted As ClaimFileRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddClaimFileRow(ByVal row As ClaimFileRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddClaimFileRow( _
                    ByVal ClaimFileName As String,  _
                    ByVal CardAcceptorID As Integer,  _
                    ByVal VendorPath As String,  _
                    ByVal Disposition As String,  _
                    ByVal PickupDt As Date,  _
                    ByVal CleanDt As Date,  _
                    ByVal SettleDt As Date,  _
                    ByVal AutoReconDt As Date,  _
                    ByVal AutoReconFileName As String,  _
                    ByVal AchDt As Date,  _
                    ByVal AchFileName As String,  _
                    ByVal WicReconDt As Date,  _
                    ByVal WicReconFileName As String,  _
                    ByVal PostDt As Date,  _
                    ByVal FormatVersion As String,  _
                    ByVal ForwardingID As Long,  _
                    ByVal FileSeq As Integer,  _
                    ByVal ReceivingID As Long,  _
                    ByVal AcquiringID As Long,  _
                    ByVal CreateDate As Date,  _
                    ByVal ClaimDate As Date,  _
                    ByVal SubmissionFileName As String,  _
                    ByVal ExtractionFileName As String) As ClaimFileRow
            Dim rowClaimFileRow As ClaimFileRow = CType(Me.NewRow,ClaimFileRow)
            Dim columnValuesArray() As Object = New Object() {ClaimFileName, CardAcceptorID, VendorPath, Disposition, PickupDt, CleanDt, SettleDt, AutoReconDt, AutoReconFileName, AchDt, AchFileName, WicReconDt, WicReconFileName, PostDt, FormatVersion, ForwardingID, FileSeq, ReceivingID, AcquiringID, CreateDate, ClaimDate, SubmissionFileName, ExtractionFileName}
            rowClaimFileRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowClaimFileRow)
            Return rowClaimFileRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByClaimFileNameCardAcceptorID(ByVal ClaimFileName As String, ByVal CardAcceptorID As Integer) As ClaimFileRow
            Return CType(Me.Rows.Find(New Object() {ClaimFileName, CardAcceptorID}),ClaimFileRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ClaimFileDataTable = CType(MyBase.Clone,ClaimFileDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ClaimFileDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnClaimFileName = MyBase.Columns("ClaimFileName")
            Me.columnCardAcceptorID = MyBase.Columns("CardAcceptorID")
            Me.columnVendorPath = MyBase.Columns("VendorPath")
            Me.columnDisposition = MyBase.Columns("Disposition")
            Me.columnPickupDt = MyBase.Columns("PickupDt")
            Me.columnCleanDt = MyBase.Columns("CleanDt")
            Me.columnSettleDt = MyBase.Columns("SettleDt")
            Me.columnAutoReconDt = MyBase.Columns("AutoReconDt")
            Me.columnAutoReconFileName = MyBase.Columns("AutoReconFileName")
            Me.columnAchDt = MyBase.Columns("AchDt")
            Me.columnAchFileName = MyBase.Columns("AchFileName")
            Me.columnWicReconDt = MyBase.Columns("WicReconDt")
            Me.columnWicReconFileName = MyBase.Columns("WicReconFileName")
            Me.columnPostDt = MyBase.Columns("PostDt")
            Me.columnFormatVersion = MyBase.Columns("FormatVersion")
            Me.columnForwardingID = MyBase.Columns("ForwardingID")
            Me.columnFileSeq = MyBase.Columns("FileSeq")
            Me.columnReceivingID = MyBase.Columns("ReceivingID")
            Me.columnAcquiringID = MyBase.Columns("AcquiringID")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnClaimDate = MyBase.Columns("ClaimDate")
            Me.columnSubmissionFileName = MyBase.Columns("SubmissionFileName")
            Me.columnExtractionFileName = MyBase.Columns("ExtractionFileName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnClaimFileName = New Global.System.Data.DataColumn("ClaimFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaimFileName)
            Me.columnCardAcceptorID = New Global.System.Data.DataColumn("CardAcceptorID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardAcceptorID)
            Me.columnVendorPath = New Global.System.Data.DataColumn("VendorPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendorPath)
            Me.columnDisposition = New Global.System.Data.DataColumn("Disposition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisposition)
            Me.columnPickupDt = New Global.System.Data.DataColumn("PickupDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPickupDt)
            Me.columnCleanDt = New Global.System.Data.DataColumn("CleanDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCleanDt)
            Me.columnSettleDt = New Global.System.Data.DataColumn("SettleDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDt)
            Me.columnAutoReconDt = New Global.System.Data.DataColumn("AutoReconDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoReconDt)
            Me.columnAutoReconFileName = New Global.System.Data.DataColumn("AutoReconFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoReconFileName)
            Me.columnAchDt = New Global.System.Data.DataColumn("AchDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAchDt)
            Me.columnAchFileName = New Global.System.Data.DataColumn("AchFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAchFileName)
            Me.columnWicReconDt = New Global.System.Data.DataColumn("WicReconDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWicReconDt)
            Me.columnWicReconFileName = New Global.System.Data.DataColumn("WicReconFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWicReconFileName)
            Me.columnPostDt = New Global.System.Data.DataColumn("PostDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostDt)
            Me.columnFormatVersion = New Global.System.Data.DataColumn("FormatVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormatVersion)
            Me.columnForwardingID = New Global.System.Data.DataColumn("ForwardingID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForwardingID)
            Me.columnFileSeq = New Global.System.Data.DataColumn("FileSeq", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileSeq)
            Me.columnReceivingID = New Global.System.Data.DataColumn("ReceivingID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceivingID)
            Me.columnAcquiringID = New Global.System.Data.DataColumn("AcquiringID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcquiringID)
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnClaimDate = New Global.System.Data.DataColumn("ClaimDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaimDate)
            Me.columnSubmissionFileName = New Global.System.Data.DataColumn("SubmissionFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubmissionFileName)
            Me.columnExtractionFileName = New Global.System.Data.DataColumn("ExtractionFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtractionFileName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnClaimFileName, Me.columnCardAcceptorID}, true))
            Me.columnClaimFileName.AllowDBNull = false
            Me.columnClaimFileName.MaxLength = 12
            Me.columnCardAcceptorID.AllowDBNull = false
            Me.columnVendorPath.MaxLength = 40
            Me.columnDisposition.MaxLength = 1
            Me.columnAutoReconFileName.MaxLength = 12
            Me.columnAchFileName.MaxLength = 25
            Me.columnWicReconFileName.MaxLength = 16
            Me.columnFormatVersion.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewClaimFileRow() As ClaimFileRow
            Return CType(Me.NewRow,ClaimFileRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClaimFileRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClaimFileRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ClaimFileRowChangedEvent) Is Nothing) Then
                RaiseEvent ClaimFileRowChanged(Me, New ClaimFileRowChangeEvent(CType(e.Row,ClaimFileRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ClaimFileRowChangingEvent) Is Nothing) Then
                RaiseEvent ClaimFileRowChanging(Me, New ClaimFileRowChangeEvent(CType(e.Row,ClaimFileRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ClaimFileRowDeletedEvent) Is Nothing) Then
                RaiseEvent ClaimFileRowDeleted(Me, New ClaimFileRowChangeEvent(CType(e.Row,ClaimFileRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ClaimFileRowDeletingEvent) Is Nothing) Then
                RaiseEvent ClaimFileRowDeleting(Me, New ClaimFileRowChangeEvent(CType(e.Row,ClaimFileRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveClaimFileRow(ByVal row As ClaimFileRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsClaims = New dsClaims()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ClaimFileDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TripThruLaneDataTable
        Inherits Global.System.Data.TypedTableBase(Of TripThruLaneRow)
        
        Private columnClaimFileName As Global.System.Data.DataColumn
        
        Private columnCardAcceptorID As Global.System.Data.DataColumn
        
        Private columnTripSeqID As Global.System.Data.DataColumn
        
        Private columnRecordSeq As Global.System.Data.DataColumn
        
        Private columnMsgType As Global.System.Data.DataColumn
        
        Private columnPAN As Global.System.Data.DataColumn
        
        Private columnProcessingCode As Global.System.Data.DataColumn
        
        Private columnTransactionAmt As Global.System.Data.DataColumn
        
        Private columnSystemTrace As Global.System.Data.DataColumn
        
        Private columnTransmissionDt As Global.System.Data.DataColumn
        
        Private columnTransactionDt As Global.System.Data.DataColumn
        
        Private columnPosCode As Global.System.Data.DataColumn
        
        Private columnAcquiringId As Global.System.Data.DataColumn
        
        Private columnTerminalId As Global.System.Data.DataColumn
        
        Private columnAcceptorId As Global.System.Data.DataColumn
        
        Private columnAcceptor As Global.System.Data.DataColumn
        
        Private columnTotalCount As Global.System.Data.DataColumn
        
        Private columnIssuingId As Global.System.Data.DataColumn
        
        Private columnFirstDateToSpend As Global.System.Data.DataColumn
        
        Private columnDiscountAmt As Global.System.Data.DataColumn
        
        Private columnTransSig As Global.System.Data.DataColumn
        
        Private columnErrorId As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TripThruLane"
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
        Public ReadOnly Property ClaimFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaimFileName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CardAcceptorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCardAcceptorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TripSeqIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTripSeqID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecordSeqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordSeq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MsgTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsgType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProcessingCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcessingCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TransactionAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransactionAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SystemTraceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemTrace
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TransmissionDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransmissionDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TransactionDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransactionDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PosCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AcquiringIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcquiringId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TerminalIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminalId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AcceptorIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcceptorId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AcceptorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcceptor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IssuingIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssuingId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirstDateToSpendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstDateToSpend
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiscountAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscountAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TransSigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransSig
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ErrorIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErrorId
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TripThruLaneRow
            Get
                Return CType(Me.Rows(index),TripThruLaneRow)
            End Get
        End Property
        
        Public Event TripThruLaneRowChanging As TripThruLaneRowChangeEventHandler
        
        Public Event TripThruLaneRowChanged As TripThruLaneRowChangeEventHandler
        
        Public Event TripThruLaneRowDeleting As TripThruLaneRowChangeEventHandler
        
        Public Event TripThruLaneRowDeleted As TripThruLaneRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTripThruLaneRow(ByVal row As TripThruLaneRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTripThruLaneRow( _
                    ByVal ClaimFileName As String,  _
                    ByVal CardAcceptorID As Integer,  _
                    ByVal TripSeqID As Integer,  _
                    ByVal RecordSeq As Integer,  _
                    ByVal MsgType As String,  _
                    ByVal PAN As String,  _
                    ByVal ProcessingCode As String,  _
                    ByVal TransactionAmt As Decimal,  _
                    ByVal SystemTrace As Integer,  _
                    ByVal TransmissionDt As Date,  _
                    ByVal TransactionDt As Date,  _
                    ByVal PosCode As String,  _
                    ByVal AcquiringId As Long,  _
                    ByVal TerminalId As String,  _
                    ByVal AcceptorId As String,  _
                    ByVal Acceptor As String,  _
                    ByVal TotalCount As Decimal,  _
                    ByVal IssuingId As String,  _
                    ByVal FirstDateToSpend As Date,  _
                    ByVal DiscountAmt As Decimal,  _
                    ByVal TransSig As String,  _
                    ByVal ErrorId As String) As TripThruLaneRow
            Dim rowTripThruLaneRow As TripThruLaneRow = CType(Me.NewRow,TripThruLaneRow)
            Dim columnValuesArray() As Object = New Object() {ClaimFileName, CardAcceptorID, TripSeqID, RecordSeq, MsgType, PAN, ProcessingCode, TransactionAmt, SystemTrace, TransmissionDt, TransactionDt, PosCode, AcquiringId, TerminalId, AcceptorId, Acceptor, TotalCount, IssuingId, FirstDateToSpend, DiscountAmt, TransSig, ErrorId}
            rowTripThruLaneRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTripThruLaneRow)
            Return rowTripThruLaneRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByClaimFileNameCardAcceptorIDTripSeqID(ByVal ClaimFileName As String, ByVal CardAcceptorID As Integer, ByVal TripSeqID As Integer) As TripThruLaneRow
            Return CType(Me.Rows.Find(New Object() {ClaimFileName, CardAcceptorID, TripSeqID}),TripThruLaneRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TripThruLaneDataTable = CType(MyBase.Clone,TripThruLaneDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TripThruLaneDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnClaimFileName = MyBase.Columns("ClaimFileName")
            Me.columnCardAcceptorID = MyBase.Columns("CardAcceptorID")
            Me.columnTripSeqID = MyBase.Columns("TripSeqID")
            Me.columnRecordSeq = MyBase.Columns("RecordSeq")
            Me.columnMsgType = MyBase.Columns("MsgType")
            Me.columnPAN = MyBase.Columns("PAN")
            Me.columnProcessingCode = MyBase.Columns("ProcessingCode")
            Me.columnTransactionAmt = MyBase.Columns("TransactionAmt")
            Me.columnSystemTrace = MyBase.Columns("SystemTrace")
            Me.columnTransmissionDt = MyBase.Columns("TransmissionDt")
            Me.columnTransactionDt = MyBase.Columns("TransactionDt")
            Me.columnPosCode = MyBase.Columns("PosCode")
            Me.columnAcquiringId = MyBase.Columns("AcquiringId")
            Me.columnTerminalId = MyBase.Columns("TerminalId")
            Me.columnAcceptorId = MyBase.Columns("AcceptorId")
            Me.columnAcceptor = MyBase.Columns("Acceptor")
            Me.columnTotalCount = MyBase.Columns("TotalCount")
            Me.columnIssuingId = MyBase.Columns("IssuingId")
            Me.columnFirstDateToSpend = MyBase.Columns("FirstDateToSpend")
            Me.columnDiscountAmt = MyBase.Columns("DiscountAmt")
            Me.columnTransSig = MyBase.Columns("TransSig")
            Me.columnErrorId = MyBase.Columns("ErrorId")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnClaimFileName = New Global.System.Data.DataColumn("ClaimFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaimFileName)
            Me.columnCardAcceptorID = New Global.System.Data.DataColumn("CardAcceptorID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardAcceptorID)
            Me.columnTripSeqID = New Global.System.Data.DataColumn("TripSeqID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTripSeqID)
            Me.columnRecordSeq = New Global.System.Data.DataColumn("RecordSeq", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordSeq)
            Me.columnMsgType = New Global.System.Data.DataColumn("MsgType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsgType)
            Me.columnPAN = New Global.System.Data.DataColumn("PAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAN)
            Me.columnProcessingCode = New Global.System.Data.DataColumn("ProcessingCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessingCode)
            Me.columnTransactionAmt = New Global.System.Data.DataColumn("TransactionAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransactionAmt)
            Me.columnSystemTrace = New Global.System.Data.DataColumn("SystemTrace", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemTrace)
            Me.columnTransmissionDt = New Global.System.Data.DataColumn("TransmissionDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransmissionDt)
            Me.columnTransactionDt = New Global.System.Data.DataColumn("TransactionDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransactionDt)
            Me.columnPosCode = New Global.System.Data.DataColumn("PosCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosCode)
            Me.columnAcquiringId = New Global.System.Data.DataColumn("AcquiringId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcquiringId)
            Me.columnTerminalId = New Global.System.Data.DataColumn("TerminalId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminalId)
            Me.columnAcceptorId = New Global.System.Data.DataColumn("AcceptorId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcceptorId)
            Me.columnAcceptor = New Global.System.Data.DataColumn("Acceptor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcceptor)
            Me.columnTotalCount = New Global.System.Data.DataColumn("TotalCount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalCount)
            Me.columnIssuingId = New Global.System.Data.DataColumn("IssuingId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssuingId)
            Me.columnFirstDateToSpend = New Global.System.Data.DataColumn("FirstDateToSpend", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstDateToSpend)
            Me.columnDiscountAmt = New Global.System.Data.DataColumn("DiscountAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountAmt)
            Me.columnTransSig = New Global.System.Data.DataColumn("TransSig", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransSig)
            Me.columnErrorId = New Global.System.Data.DataColumn("ErrorId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrorId)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnClaimFileName, Me.columnCardAcceptorID, Me.columnTripSeqID}, true))
            Me.columnClaimFileName.AllowDBNull = false
            Me.columnClaimFileName.MaxLength = 12
            Me.columnCardAcceptorID.AllowDBNull = false
            Me.columnTripSeqID.AllowDBNull = false
            Me.columnMsgType.MaxLength = 4
            Me.columnPAN.MaxLength = 20
            Me.columnProcessingCode.MaxLength = 6
            Me.columnPosCode.MaxLength = 12
            Me.columnTerminalId.MaxLength = 8
            Me.columnAcceptorId.MaxLength = 15
            Me.columnAcceptor.MaxLength = 99
            Me.columnIssuingId.MaxLength = 15
            Me.columnTransSig.MaxLength = 99
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTripThruLaneRow() As TripThruLaneRow
            Return CType(Me.NewRow,TripThruLaneRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TripThruLaneRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TripThruLaneRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TripThruLaneRowChangedEvent) Is Nothing) Then
                RaiseEvent TripThruLaneRowChanged(Me, New TripThruLaneRowChangeEvent(CType(e.Row,TripThruLaneRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TripThruLaneRowChangingEvent) Is Nothing) Then
                RaiseEvent TripThruLaneRowChanging(Me, New TripThruLaneRowChangeEvent(CType(e.Row,TripThruLaneRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TripThruLaneRowDeletedEvent) Is Nothing) Then
                RaiseEvent TripThruLaneRowDeleted(Me, New TripThruLaneRowChangeEvent(CType(e.Row,TripThruLaneRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TripThruLaneRowDeletingEvent) Is Nothing) Then
                RaiseEvent TripThruLaneRowDeleting(Me, New TripThruLaneRowChangeEvent(CType(e.Row,TripThruLaneRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTripThruLaneRow(ByVal row As TripThruLaneRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsClaims = New dsClaims()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TripThruLaneDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ClaimDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClaimRow)
        
        Private columnClaimFileName As Global.System.Data.DataColumn
        
        Private columnCardAcceptorID As Global.System.Data.DataColumn
        
        Private columnTripSeqID As Global.System.Data.DataColumn
        
        Private columnCat As Global.System.Data.DataColumn
        
        Private columnSubCat As Global.System.Data.DataColumn
        
        Private columnUPC As Global.System.Data.DataColumn
        
        Private columnRecordSeq As Global.System.Data.DataColumn
        
        Private columnAddendaSeq As Global.System.Data.DataColumn
        
        Private columnClaimedUnits As Global.System.Data.DataColumn
        
        Private columnClaimedUnitsTotal As Global.System.Data.DataColumn
        
        Private columnClaimedQty As Global.System.Data.DataColumn
        
        Private columnClaimedAmt As Global.System.Data.DataColumn
        
        Private columnPaidQty As Global.System.Data.DataColumn
        
        Private columnPaidAmt As Global.System.Data.DataColumn
        
        Private columnErrorId As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Claim"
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
        Public ReadOnly Property ClaimFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaimFileName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CardAcceptorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCardAcceptorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TripSeqIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTripSeqID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubCatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubCat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecordSeqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordSeq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddendaSeqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddendaSeq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClaimedUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaimedUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClaimedUnitsTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaimedUnitsTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClaimedQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaimedQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClaimedAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaimedAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaidQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaidQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaidAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaidAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ErrorIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErrorId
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ClaimRow
            Get
                Return CType(Me.Rows(index),ClaimRow)
            End Get
        End Property
        
        Public Event ClaimRowChanging As ClaimRowChangeEventHandler
        
        Public Event ClaimRowChanged As ClaimRowChangeEventHandler
        
        Public Event ClaimRowDeleting As ClaimRowChangeEventHandler
        
        Public Event ClaimRowDeleted As ClaimRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddClaimRow(ByVal row As ClaimRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddClaimRow( _
                    ByVal ClaimFileName As String,  _
                    ByVal CardAcceptorID As Integer,  _
                    ByVal TripSeqID As Integer,  _
                    ByVal Cat As Integer,  _
                    ByVal SubCat As Integer,  _
                    ByVal UPC As String,  _
                    ByVal RecordSeq As Integer,  _
                    ByVal AddendaSeq As Integer,  _
                    ByVal ClaimedUnits As Decimal,  _
                    ByVal ClaimedUnitsTotal As Decimal,  _
                    ByVal ClaimedQty As Decimal,  _
                    ByVal ClaimedAmt As Decimal,  _
                    ByVal PaidQty As Decimal,  _
                    ByVal PaidAmt As Decimal,  _
                    ByVal parents_ErrorRowByFK_Claim_s_Error As s_ErrorRow) As ClaimRow
            Dim rowClaimRow As ClaimRow = CType(Me.NewRow,ClaimRow)
            Dim columnValuesArray() As Object = New Object() {ClaimFileName, CardAcceptorID, TripSeqID, Cat, SubCat, UPC, RecordSeq, AddendaSeq, ClaimedUnits, ClaimedUnitsTotal, ClaimedQty, ClaimedAmt, PaidQty, PaidAmt, Nothing}
            If (Not (parents_ErrorRowByFK_Claim_s_Error) Is Nothing) Then
                columnValuesArray(14) = parents_ErrorRowByFK_Claim_s_Error(0)
            End If
            rowClaimRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowClaimRow)
            Return rowClaimRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByClaimFileNameCardAcceptorIDRecordSeqAddendaSeq(ByVal ClaimFileName As String, ByVal CardAcceptorID As Integer, ByVal RecordSeq As Integer, ByVal AddendaSeq As Integer) As ClaimRow
            Return CType(Me.Rows.Find(New Object() {ClaimFileName, CardAcceptorID, RecordSeq, AddendaSeq}),ClaimRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ClaimDataTable = CType(MyBase.Clone,ClaimDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ClaimDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnClaimFileName = MyBase.Columns("ClaimFileName")
            Me.columnCardAcceptorID = MyBase.Columns("CardAcceptorID")
            Me.columnTripSeqID = MyBase.Columns("TripSeqID")
            Me.columnCat = MyBase.Columns("Cat")
            Me.columnSubCat = MyBase.Columns("SubCat")
            Me.columnUPC = MyBase.Columns("UPC")
            Me.columnRecordSeq = MyBase.Columns("RecordSeq")
            Me.columnAddendaSeq = MyBase.Columns("AddendaSeq")
            Me.columnClaimedUnits = MyBase.Columns("ClaimedUnits")
            Me.columnClaimedUnitsTotal = MyBase.Columns("ClaimedUnitsTotal")
            Me.columnClaimedQty = MyBase.Columns("ClaimedQty")
            Me.columnClaimedAmt = MyBase.Columns("ClaimedAmt")
            Me.columnPaidQty = MyBase.Columns("PaidQty")
            Me.columnPaidAmt = MyBase.Columns("PaidAmt")
            Me.columnErrorId = MyBase.Columns("ErrorId")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnClaimFileName = New Global.System.Data.DataColumn("ClaimFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaimFileName)
            Me.columnCardAcceptorID = New Global.System.Data.DataColumn("CardAcceptorID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardAcceptorID)
            Me.columnTripSeqID = New Global.System.Data.DataColumn("TripSeqID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTripSeqID)
            Me.columnCat = New Global.System.Data.DataColumn("Cat", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCat)
            Me.columnSubCat = New Global.System.Data.DataColumn("SubCat", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubCat)
            Me.columnUPC = New Global.System.Data.DataColumn("UPC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC)
            Me.columnRecordSeq = New Global.System.Data.DataColumn("RecordSeq", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordSeq)
            Me.columnAddendaSeq = New Global.System.Data.DataColumn("AddendaSeq", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddendaSeq)
            Me.columnClaimedUnits = New Global.System.Data.DataColumn("ClaimedUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaimedUnits)
            Me.columnClaimedUnitsTotal = New Global.System.Data.DataColumn("ClaimedUnitsTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaimedUnitsTotal)
            Me.columnClaimedQty = New Global.System.Data.DataColumn("ClaimedQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaimedQty)
            Me.columnClaimedAmt = New Global.System.Data.DataColumn("ClaimedAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaimedAmt)
            Me.columnPaidQty = New Global.System.Data.DataColumn("PaidQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaidQty)
            Me.columnPaidAmt = New Global.System.Data.DataColumn("PaidAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaidAmt)
            Me.columnErrorId = New Global.System.Data.DataColumn("ErrorId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrorId)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnClaimFileName, Me.columnCardAcceptorID, Me.columnRecordSeq, Me.columnAddendaSeq}, true))
            Me.columnClaimFileName.AllowDBNull = false
            Me.columnClaimFileName.MaxLength = 12
            Me.columnCardAcceptorID.AllowDBNull = false
            Me.columnTripSeqID.AllowDBNull = false
            Me.columnCat.AllowDBNull = false
            Me.columnSubCat.AllowDBNull = false
            Me.columnUPC.AllowDBNull = false
            Me.columnUPC.MaxLength = 17
            Me.columnRecordSeq.AllowDBNull = false
            Me.columnAddendaSeq.AllowDBNull = false
            Me.columnClaimedUnits.AllowDBNull = false
            Me.columnClaimedQty.AllowDBNull = false
            Me.columnClaimedAmt.AllowDBNull = false
            Me.columnErrorId.MaxLength = 4
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewClaimRow() As ClaimRow
            Return CType(Me.NewRow,ClaimRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClaimRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClaimRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ClaimRowChangedEvent) Is Nothing) Then
                RaiseEvent ClaimRowChanged(Me, New ClaimRowChangeEvent(CType(e.Row,ClaimRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ClaimRowChangingEvent) Is Nothing) Then
                RaiseEvent ClaimRowChanging(Me, New ClaimRowChangeEvent(CType(e.Row,ClaimRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ClaimRowDeletedEvent) Is Nothing) Then
                RaiseEvent ClaimRowDeleted(Me, New ClaimRowChangeEvent(CType(e.Row,ClaimRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ClaimRowDeletingEvent) Is Nothing) Then
                RaiseEvent ClaimRowDeleting(Me, New ClaimRowChangeEvent(CType(e.Row,ClaimRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveClaimRow(ByVal row As ClaimRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsClaims = New dsClaims()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ClaimDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class s_ErrorDataTable
        Inherits Global.System.Data.TypedTableBase(Of s_ErrorRow)
        
        Private columnErrorId As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnActive As Global.System.Data.DataColumn
        
        Private columnV2 As Global.System.Data.DataColumn
        
        Private columnV4 As Global.System.Data.DataColumn
        
        Private columnFileLevel As Global.System.Data.DataColumn
        
        Private columnD4Level As Global.System.Data.DataColumn
        
        Private columnE3Level As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "s_Error"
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
        Public ReadOnly Property ErrorIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErrorId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property V2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnV2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property V4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnV4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FileLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D4LevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD4Level
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property E3LevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE3Level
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As s_ErrorRow
            Get
                Return CType(Me.Rows(index),s_ErrorRow)
            End Get
        End Property
        
        Public Event s_ErrorRowChanging As s_ErrorRowChangeEventHandler
        
        Public Event s_ErrorRowChanged As s_ErrorRowChangeEventHandler
        
        Public Event s_ErrorRowDeleting As s_ErrorRowChangeEventHandler
        
        Public Event s_ErrorRowDeleted As s_ErrorRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Adds_ErrorRow(ByVal row As s_ErrorRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Adds_ErrorRow(ByVal ErrorId As String, ByVal Description As String, ByVal Active As Boolean, ByVal V2 As Boolean, ByVal V4 As Boolean, ByVal FileLevel As Boolean, ByVal D4Level As Boolean, ByVal E3Level As Boolean) As s_ErrorRow
            Dim rowAdds_ErrorRow As s_ErrorRow = CType(Me.NewRow,s_ErrorRow)
            Dim columnValuesArray() As Object = New Object() {ErrorId, Description, Active, V2, V4, FileLevel, D4Level, E3Level}
            rowAdds_ErrorRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAdds_ErrorRow)
            Return rowAdds_ErrorRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByErrorId(ByVal ErrorId As String) As s_ErrorRow
            Return CType(Me.Rows.Find(New Object() {ErrorId}),s_ErrorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As s_ErrorDataTable = CType(MyBase.Clone,s_ErrorDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New s_ErrorDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnErrorId = MyBase.Columns("ErrorId")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnV2 = MyBase.Columns("V2")
            Me.columnV4 = MyBase.Columns("V4")
            Me.columnFileLevel = MyBase.Columns("FileLevel")
            Me.columnD4Level = MyBase.Columns("D4Level")
            Me.columnE3Level = MyBase.Columns("E3Level")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnErrorId = New Global.System.Data.DataColumn("ErrorId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrorId)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnV2 = New Global.System.Data.DataColumn("V2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV2)
            Me.columnV4 = New Global.System.Data.DataColumn("V4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV4)
            Me.columnFileLevel = New Global.System.Data.DataColumn("FileLevel", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileLevel)
            Me.columnD4Level = New Global.System.Data.DataColumn("D4Level", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD4Level)
            Me.columnE3Level = New Global.System.Data.DataColumn("E3Level", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE3Level)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnErrorId}, true))
            Me.columnErrorId.AllowDBNull = false
            Me.columnErrorId.Unique = true
            Me.columnErrorId.MaxLength = 4
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 254
            Me.columnActive.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function News_ErrorRow() As s_ErrorRow
            Return CType(Me.NewRow,s_ErrorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New s_ErrorRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(s_ErrorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.s_ErrorRowChangedEvent) Is Nothing) Then
                RaiseEvent s_ErrorRowChanged(Me, New s_ErrorRowChangeEvent(CType(e.Row,s_ErrorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.s_ErrorRowChangingEvent) Is Nothing) Then
                RaiseEvent s_ErrorRowChanging(Me, New s_ErrorRowChangeEvent(CType(e.Row,s_ErrorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.s_ErrorRowDeletedEvent) Is Nothing) Then
                RaiseEvent s_ErrorRowDeleted(Me, New s_ErrorRowChangeEvent(CType(e.Row,s_ErrorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.s_ErrorRowDeletingEvent) Is Nothing) Then
                RaiseEvent s_ErrorRowDeleting(Me, New s_ErrorRowChangeEvent(CType(e.Row,s_ErrorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removes_ErrorRow(ByVal row As s_ErrorRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsClaims = New dsClaims()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "s_ErrorDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ClaimFileRow
        Inherits Global.System.Data.DataRow
        
        Private tableClaimFile As ClaimFileDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableClaimFile = CType(Me.Table,ClaimFileDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaimFileName() As String
            Get
                Return CType(Me(Me.tableClaimFile.ClaimFileNameColumn),String)
            End Get
            Set
                Me(Me.tableClaimFile.ClaimFileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CardAcceptorID() As Integer
            Get
                Return CType(Me(Me.tableClaimFile.CardAcceptorIDColumn),Integer)
            End Get
            Set
                Me(Me.tableClaimFile.CardAcceptorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendorPath() As String
            Get
                Try 
                    Return CType(Me(Me.tableClaimFile.VendorPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendorPath' in table 'ClaimFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClaimFile.VendorPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Disposition() As String
            Get
                Try 
                    Return CType(Me(Me.tableClaimFile.DispositionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disposition' in table 'ClaimFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClaimFile.DispositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PickupDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClaimFile.PickupDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PickupDt' in table 'ClaimFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClaimFile.PickupDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CleanDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClaimFile.CleanDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CleanDt' in table 'ClaimFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClaimFile.CleanDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SettleDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClaimFile.SettleDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettleDt' in table 'ClaimFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClaimFile.SettleDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AutoReconDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClaimFile.AutoReconDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoReconDt' in table 'ClaimFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClaimFile.AutoReconDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AutoReconFileName() As String
            Get
                Try 
                    Return CType(Me(Me.tableClaimFile.AutoReconFileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoReconFileName' in table 'ClaimFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClaimFile.AutoReconFileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AchDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClaimFile.AchDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AchDt' in table 'ClaimFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClaimFile.AchDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AchFileName() As String
            Get
                Try 
                    Return CType(Me(Me.tableClaimFile.AchFileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AchFileName' in table 'ClaimFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClaimFile.AchFileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WicReconDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClaimFile.WicReconDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WicReconDt' in table 'ClaimFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClaimFile.WicReconDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WicReconFileName() As String
            Get
                Try 
                    Return CType(Me(Me.tableClaimFile.WicReconFileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WicReconFileName' in table 'ClaimFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClaimFile.WicReconFileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClaimFile.PostDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostDt' in table 'ClaimFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClaimFile.PostDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormatVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tableClaimFile.FormatVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormatVersion' in table 'ClaimFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClaimFile.FormatVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ForwardingID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableClaimFile.ForwardingIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ForwardingID' in table 'ClaimFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClaimFile.ForwardingIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FileSeq() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableClaimFile.FileSeqColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileSeq' in table 'ClaimFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClaimFile.FileSeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReceivingID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableClaimFile.ReceivingIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReceivingID' in table 'ClaimFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClaimFile.ReceivingIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AcquiringID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableClaimFile.AcquiringIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcquiringID' in table 'ClaimFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClaimFile.AcquiringIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClaimFile.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'ClaimFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClaimFile.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaimDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClaimFile.ClaimDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClaimDate' in table 'ClaimFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClaimFile.ClaimDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubmissionFileName() As String
            Get
                Try 
                    Return CType(Me(Me.tableClaimFile.SubmissionFileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubmissionFileName' in table 'ClaimFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClaimFile.SubmissionFileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExtractionFileName() As String
            Get
                Try 
                    Return CType(Me(Me.tableClaimFile.ExtractionFileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtractionFileName' in table 'ClaimFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClaimFile.ExtractionFileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendorPathNull() As Boolean
            Return Me.IsNull(Me.tableClaimFile.VendorPathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendorPathNull()
            Me(Me.tableClaimFile.VendorPathColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDispositionNull() As Boolean
            Return Me.IsNull(Me.tableClaimFile.DispositionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDispositionNull()
            Me(Me.tableClaimFile.DispositionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPickupDtNull() As Boolean
            Return Me.IsNull(Me.tableClaimFile.PickupDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPickupDtNull()
            Me(Me.tableClaimFile.PickupDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCleanDtNull() As Boolean
            Return Me.IsNull(Me.tableClaimFile.CleanDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCleanDtNull()
            Me(Me.tableClaimFile.CleanDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSettleDtNull() As Boolean
            Return Me.IsNull(Me.tableClaimFile.SettleDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSettleDtNull()
            Me(Me.tableClaimFile.SettleDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAutoReconDtNull() As Boolean
            Return Me.IsNull(Me.tableClaimFile.AutoReconDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAutoReconDtNull()
            Me(Me.tableClaimFile.AutoReconDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAutoReconFileNameNull() As Boolean
            Return Me.IsNull(Me.tableClaimFile.AutoReconFileNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAutoReconFileNameNull()
            Me(Me.tableClaimFile.AutoReconFileNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAchDtNull() As Boolean
            Return Me.IsNull(Me.tableClaimFile.AchDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAchDtNull()
            Me(Me.tableClaimFile.AchDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAchFileNameNull() As Boolean
            Return Me.IsNull(Me.tableClaimFile.AchFileNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAchFileNameNull()
            Me(Me.tableClaimFile.AchFileNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWicReconDtNull() As Boolean
            Return Me.IsNull(Me.tableClaimFile.WicReconDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWicReconDtNull()
            Me(Me.tableClaimFile.WicReconDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWicReconFileNameNull() As Boolean
            Return Me.IsNull(Me.tableClaimFile.WicReconFileNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWicReconFileNameNull()
            Me(Me.tableClaimFile.WicReconFileNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostDtNull() As Boolean
            Return Me.IsNull(Me.tableClaimFile.PostDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostDtNull()
            Me(Me.tableClaimFile.PostDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormatVersionNull() As Boolean
            Return Me.IsNull(Me.tableClaimFile.FormatVersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormatVersionNull()
            Me(Me.tableClaimFile.FormatVersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsForwardingIDNull() As Boolean
            Return Me.IsNull(Me.tableClaimFile.ForwardingIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetForwardingIDNull()
            Me(Me.tableClaimFile.ForwardingIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFileSeqNull() As Boolean
            Return Me.IsNull(Me.tableClaimFile.FileSeqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFileSeqNull()
            Me(Me.tableClaimFile.FileSeqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReceivingIDNull() As Boolean
            Return Me.IsNull(Me.tableClaimFile.ReceivingIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReceivingIDNull()
            Me(Me.tableClaimFile.ReceivingIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcquiringIDNull() As Boolean
            Return Me.IsNull(Me.tableClaimFile.AcquiringIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcquiringIDNull()
            Me(Me.tableClaimFile.AcquiringIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableClaimFile.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableClaimFile.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClaimDateNull() As Boolean
            Return Me.IsNull(Me.tableClaimFile.ClaimDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClaimDateNull()
            Me(Me.tableClaimFile.ClaimDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubmissionFileNameNull() As Boolean
            Return Me.IsNull(Me.tableClaimFile.SubmissionFileNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubmissionFileNameNull()
            Me(Me.tableClaimFile.SubmissionFileNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExtractionFileNameNull() As Boolean
            Return Me.IsNull(Me.tableClaimFile.ExtractionFileNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExtractionFileNameNull()
            Me(Me.tableClaimFile.ExtractionFileNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTripThruLaneRows() As TripThruLaneRow()
            If (Me.Table.ChildRelations("FK_TripThruLane_ClaimFile") Is Nothing) Then
                Return New TripThruLaneRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TripThruLane_ClaimFile")),TripThruLaneRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TripThruLaneRow
        Inherits Global.System.Data.DataRow
        
        Private tableTripThruLane As TripThruLaneDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTripThruLane = CType(Me.Table,TripThruLaneDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaimFileName() As String
            Get
                Return CType(Me(Me.tableTripThruLane.ClaimFileNameColumn),String)
            End Get
            Set
                Me(Me.tableTripThruLane.ClaimFileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CardAcceptorID() As Integer
            Get
                Return CType(Me(Me.tableTripThruLane.CardAcceptorIDColumn),Integer)
            End Get
            Set
                Me(Me.tableTripThruLane.CardAcceptorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TripSeqID() As Integer
            Get
                Return CType(Me(Me.tableTripThruLane.TripSeqIDColumn),Integer)
            End Get
            Set
                Me(Me.tableTripThruLane.TripSeqIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecordSeq() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTripThruLane.RecordSeqColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecordSeq' in table 'TripThruLane' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTripThruLane.RecordSeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MsgType() As String
            Get
                Try 
                    Return CType(Me(Me.tableTripThruLane.MsgTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MsgType' in table 'TripThruLane' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTripThruLane.MsgTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableTripThruLane.PANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAN' in table 'TripThruLane' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTripThruLane.PANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProcessingCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableTripThruLane.ProcessingCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProcessingCode' in table 'TripThruLane' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTripThruLane.ProcessingCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransactionAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTripThruLane.TransactionAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransactionAmt' in table 'TripThruLane' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTripThruLane.TransactionAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SystemTrace() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTripThruLane.SystemTraceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemTrace' in table 'TripThruLane' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTripThruLane.SystemTraceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransmissionDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTripThruLane.TransmissionDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransmissionDt' in table 'TripThruLane' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTripThruLane.TransmissionDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransactionDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTripThruLane.TransactionDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransactionDt' in table 'TripThruLane' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTripThruLane.TransactionDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PosCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableTripThruLane.PosCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PosCode' in table 'TripThruLane' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTripThruLane.PosCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AcquiringId() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTripThruLane.AcquiringIdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcquiringId' in table 'TripThruLane' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTripThruLane.AcquiringIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TerminalId() As String
            Get
                Try 
                    Return CType(Me(Me.tableTripThruLane.TerminalIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TerminalId' in table 'TripThruLane' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTripThruLane.TerminalIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AcceptorId() As String
            Get
                Try 
                    Return CType(Me(Me.tableTripThruLane.AcceptorIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcceptorId' in table 'TripThruLane' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTripThruLane.AcceptorIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acceptor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTripThruLane.AcceptorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acceptor' in table 'TripThruLane' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTripThruLane.AcceptorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalCount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTripThruLane.TotalCountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalCount' in table 'TripThruLane' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTripThruLane.TotalCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IssuingId() As String
            Get
                Try 
                    Return CType(Me(Me.tableTripThruLane.IssuingIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IssuingId' in table 'TripThruLane' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTripThruLane.IssuingIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirstDateToSpend() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTripThruLane.FirstDateToSpendColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstDateToSpend' in table 'TripThruLane' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTripThruLane.FirstDateToSpendColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiscountAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTripThruLane.DiscountAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountAmt' in table 'TripThruLane' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTripThruLane.DiscountAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransSig() As String
            Get
                Try 
                    Return CType(Me(Me.tableTripThruLane.TransSigColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransSig' in table 'TripThruLane' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTripThruLane.TransSigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ErrorId() As String
            Get
                Try 
                    Return CType(Me(Me.tableTripThruLane.ErrorIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ErrorId' in table 'TripThruLane' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTripThruLane.ErrorIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaimFileRowParent() As ClaimFileRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TripThruLane_ClaimFile")),ClaimFileRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TripThruLane_ClaimFile"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecordSeqNull() As Boolean
            Return Me.IsNull(Me.tableTripThruLane.RecordSeqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecordSeqNull()
            Me(Me.tableTripThruLane.RecordSeqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMsgTypeNull() As Boolean
            Return Me.IsNull(Me.tableTripThruLane.MsgTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMsgTypeNull()
            Me(Me.tableTripThruLane.MsgTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPANNull() As Boolean
            Return Me.IsNull(Me.tableTripThruLane.PANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPANNull()
            Me(Me.tableTripThruLane.PANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProcessingCodeNull() As Boolean
            Return Me.IsNull(Me.tableTripThruLane.ProcessingCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProcessingCodeNull()
            Me(Me.tableTripThruLane.ProcessingCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransactionAmtNull() As Boolean
            Return Me.IsNull(Me.tableTripThruLane.TransactionAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransactionAmtNull()
            Me(Me.tableTripThruLane.TransactionAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSystemTraceNull() As Boolean
            Return Me.IsNull(Me.tableTripThruLane.SystemTraceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSystemTraceNull()
            Me(Me.tableTripThruLane.SystemTraceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransmissionDtNull() As Boolean
            Return Me.IsNull(Me.tableTripThruLane.TransmissionDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransmissionDtNull()
            Me(Me.tableTripThruLane.TransmissionDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransactionDtNull() As Boolean
            Return Me.IsNull(Me.tableTripThruLane.TransactionDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransactionDtNull()
            Me(Me.tableTripThruLane.TransactionDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPosCodeNull() As Boolean
            Return Me.IsNull(Me.tableTripThruLane.PosCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPosCodeNull()
            Me(Me.tableTripThruLane.PosCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcquiringIdNull() As Boolean
            Return Me.IsNull(Me.tableTripThruLane.AcquiringIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcquiringIdNull()
            Me(Me.tableTripThruLane.AcquiringIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTerminalIdNull() As Boolean
            Return Me.IsNull(Me.tableTripThruLane.TerminalIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTerminalIdNull()
            Me(Me.tableTripThruLane.TerminalIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcceptorIdNull() As Boolean
            Return Me.IsNull(Me.tableTripThruLane.AcceptorIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcceptorIdNull()
            Me(Me.tableTripThruLane.AcceptorIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcceptorNull() As Boolean
            Return Me.IsNull(Me.tableTripThruLane.AcceptorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcceptorNull()
            Me(Me.tableTripThruLane.AcceptorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalCountNull() As Boolean
            Return Me.IsNull(Me.tableTripThruLane.TotalCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalCountNull()
            Me(Me.tableTripThruLane.TotalCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIssuingIdNull() As Boolean
            Return Me.IsNull(Me.tableTripThruLane.IssuingIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIssuingIdNull()
            Me(Me.tableTripThruLane.IssuingIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirstDateToSpendNull() As Boolean
            Return Me.IsNull(Me.tableTripThruLane.FirstDateToSpendColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirstDateToSpendNull()
            Me(Me.tableTripThruLane.FirstDateToSpendColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiscountAmtNull() As Boolean
            Return Me.IsNull(Me.tableTripThruLane.DiscountAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiscountAmtNull()
            Me(Me.tableTripThruLane.DiscountAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransSigNull() As Boolean
            Return Me.IsNull(Me.tableTripThruLane.TransSigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransSigNull()
            Me(Me.tableTripThruLane.TransSigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsErrorIdNull() As Boolean
            Return Me.IsNull(Me.tableTripThruLane.ErrorIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetErrorIdNull()
            Me(Me.tableTripThruLane.ErrorIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetClaimRows() As ClaimRow()
            If (Me.Table.ChildRelations("FK_Claim_TripThruLane") Is Nothing) Then
                Return New ClaimRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Claim_TripThruLane")),ClaimRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ClaimRow
        Inherits Global.System.Data.DataRow
        
        Private tableClaim As ClaimDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableClaim = CType(Me.Table,ClaimDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaimFileName() As String
            Get
                Return CType(Me(Me.tableClaim.ClaimFileNameColumn),String)
            End Get
            Set
                Me(Me.tableClaim.ClaimFileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CardAcceptorID() As Integer
            Get
                Return CType(Me(Me.tableClaim.CardAcceptorIDColumn),Integer)
            End Get
            Set
                Me(Me.tableClaim.CardAcceptorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TripSeqID() As Integer
            Get
                Return CType(Me(Me.tableClaim.TripSeqIDColumn),Integer)
            End Get
            Set
                Me(Me.tableClaim.TripSeqIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cat() As Integer
            Get
                Return CType(Me(Me.tableClaim.CatColumn),Integer)
            End Get
            Set
                Me(Me.tableClaim.CatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubCat() As Integer
            Get
                Return CType(Me(Me.tableClaim.SubCatColumn),Integer)
            End Get
            Set
                Me(Me.tableClaim.SubCatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UPC() As String
            Get
                Return CType(Me(Me.tableClaim.UPCColumn),String)
            End Get
            Set
                Me(Me.tableClaim.UPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecordSeq() As Integer
            Get
                Return CType(Me(Me.tableClaim.RecordSeqColumn),Integer)
            End Get
            Set
                Me(Me.tableClaim.RecordSeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddendaSeq() As Integer
            Get
                Return CType(Me(Me.tableClaim.AddendaSeqColumn),Integer)
            End Get
            Set
                Me(Me.tableClaim.AddendaSeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaimedUnits() As Decimal
            Get
                Return CType(Me(Me.tableClaim.ClaimedUnitsColumn),Decimal)
            End Get
            Set
                Me(Me.tableClaim.ClaimedUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaimedUnitsTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClaim.ClaimedUnitsTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClaimedUnitsTotal' in table 'Claim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClaim.ClaimedUnitsTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaimedQty() As Decimal
            Get
                Return CType(Me(Me.tableClaim.ClaimedQtyColumn),Decimal)
            End Get
            Set
                Me(Me.tableClaim.ClaimedQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaimedAmt() As Decimal
            Get
                Return CType(Me(Me.tableClaim.ClaimedAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableClaim.ClaimedAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaidQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClaim.PaidQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaidQty' in table 'Claim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClaim.PaidQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaidAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClaim.PaidAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaidAmt' in table 'Claim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClaim.PaidAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ErrorId() As String
            Get
                Try 
                    Return CType(Me(Me.tableClaim.ErrorIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ErrorId' in table 'Claim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClaim.ErrorIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TripThruLaneRowParent() As TripThruLaneRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Claim_TripThruLane")),TripThruLaneRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Claim_TripThruLane"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ErrorRow() As s_ErrorRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Claim_s_Error")),s_ErrorRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Claim_s_Error"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClaimedUnitsTotalNull() As Boolean
            Return Me.IsNull(Me.tableClaim.ClaimedUnitsTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClaimedUnitsTotalNull()
            Me(Me.tableClaim.ClaimedUnitsTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaidQtyNull() As Boolean
            Return Me.IsNull(Me.tableClaim.PaidQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaidQtyNull()
            Me(Me.tableClaim.PaidQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaidAmtNull() As Boolean
            Return Me.IsNull(Me.tableClaim.PaidAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaidAmtNull()
            Me(Me.tableClaim.PaidAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsErrorIdNull() As Boolean
            Return Me.IsNull(Me.tableClaim.ErrorIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetErrorIdNull()
            Me(Me.tableClaim.ErrorIdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class s_ErrorRow
        Inherits Global.System.Data.DataRow
        
        Private tables_Error As s_ErrorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tables_Error = CType(Me.Table,s_ErrorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ErrorId() As String
            Get
                Return CType(Me(Me.tables_Error.ErrorIdColumn),String)
            End Get
            Set
                Me(Me.tables_Error.ErrorIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tables_Error.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tables_Error.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Active() As Boolean
            Get
                Return CType(Me(Me.tables_Error.ActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tables_Error.ActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property V2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tables_Error.V2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V2' in table 's_Error' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tables_Error.V2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property V4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tables_Error.V4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V4' in table 's_Error' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tables_Error.V4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FileLevel() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tables_Error.FileLevelColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileLevel' in table 's_Error' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tables_Error.FileLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D4Level() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tables_Error.D4LevelColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D4Level' in table 's_Error' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tables_Error.D4LevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property E3Level() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tables_Error.E3LevelColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'E3Level' in table 's_Error' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tables_Error.E3LevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsV2Null() As Boolean
            Return Me.IsNull(Me.tables_Error.V2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetV2Null()
            Me(Me.tables_Error.V2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsV4Null() As Boolean
            Return Me.IsNull(Me.tables_Error.V4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetV4Null()
            Me(Me.tables_Error.V4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFileLevelNull() As Boolean
            Return Me.IsNull(Me.tables_Error.FileLevelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFileLevelNull()
            Me(Me.tables_Error.FileLevelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD4LevelNull() As Boolean
            Return Me.IsNull(Me.tables_Error.D4LevelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD4LevelNull()
            Me(Me.tables_Error.D4LevelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsE3LevelNull() As Boolean
            Return Me.IsNull(Me.tables_Error.E3LevelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetE3LevelNull()
            Me(Me.tables_Error.E3LevelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetClaimRows() As ClaimRow()
            If (Me.Table.ChildRelations("FK_Claim_s_Error") Is Nothing) Then
                Return New ClaimRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Claim_s_Error")),ClaimRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ClaimFileRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ClaimFileRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ClaimFileRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ClaimFileRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TripThruLaneRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TripThruLaneRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TripThruLaneRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TripThruLaneRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ClaimRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ClaimRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ClaimRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ClaimRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class s_ErrorRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As s_ErrorRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As s_ErrorRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As s_ErrorRow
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
