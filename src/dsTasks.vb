' Holds scheduled tasks in memory as a typed DataSet with one table, "ScheduleTasks". Each row is
' a task keyed by a unique, non-null TaskName, with start and end times, an enabled flag, an
' interval in minutes, one flag per weekday, a last-execution time and a daily flag. The outer
' class builds the schema in InitClass. InitVars re-binds its cached table reference and the
' table's cached column fields whenever the schema is rebuilt: after binary or XML
' deserialization, after XML reads, after cloning, and after a table or relation is removed. The
' table class hands out typed rows, finds a row by TaskName, and re-raises its row events as typed
' events carrying ScheduleTasksRowChangeEvent. The row class reads and writes through those cached
' columns, so InitVars must run after the columns exist and before rows are used.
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
 Global.System.Xml.Serialization.XmlRootAttribute("dsTasks"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class dsTasks
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached typed reference to the table held in MyBase.Tables. InitClass sets it, and InitVars
    ''' looks it up again by name. It becomes Nothing once no table called "ScheduleTasks" remains,
    ''' and the ScheduleTasks property then returns Nothing.
    ''' </summary>
    Private tableScheduleTasks As ScheduleTasksDataTable
    
    ''' <summary>
    ''' Backing store for the SchemaSerializationMode override. It starts as IncludeSchema,
    ''' InitClass sets the same value, and Clone copies it to the clone because the base DataSet
    ''' does not know about this field.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' BeginInit and EndInit wrap InitClass so the dataset name, namespace, table, columns and
    ''' constraints are set up as one initialization. The handlers are attached only after InitClass
    ''' has added the table. They keep tableScheduleTasks current if a table or relation is later
    ''' removed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One handler serves both the Tables and the Relations collections, because SchemaChanged
        ' ignores the sender and only looks at the action.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Rebuilds the dataset from serialized state along one of two paths. In the binary path the
    ''' base constructor has already restored the tables. In the XML path the schema is read from
    ''' the "XmlSchema" entry, then the row data is loaded by GetSerializationData. Both paths end
    ''' with the SchemaChanged handlers attached.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false as the third argument stops the base constructor from building the schema
        ' itself, so the rest of this constructor decides how the schema is restored.
        MyBase.New(info, context, false)
        ' In the binary path the restored typed table has already bound its own columns in its
        ' serialization constructor. InitVars(false) therefore only re-binds the dataset's table
        ' reference. The handlers are attached here because the Return skips the lines at the end.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema comes back as an XSD string stored under the "XmlSchema" key. Both branches
        ' below parse it through a StringReader.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is loaded into a plain DataSet first. This class then
        ' adds its own typed table, copies the dataset-level settings, and merges. Otherwise the
        ' schema is read straight into this instance.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("ScheduleTasks")) Is Nothing) Then
                ' The DataTable-taking constructor copies only table-level settings, not columns.
                ' The typed table is therefore empty here, and its columns arrive through the
                ' Merge below.
                MyBase.Tables.Add(New ScheduleTasksDataTable(ds.Tables("ScheduleTasks")))
            End If
            ' Dataset-level properties are copied one by one. Merge does not carry the name,
            ' prefix, namespace, locale, case sensitivity or constraint enforcement from the
            ' source set.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges false and MissingSchemaAction.Add adds every column and
            ' constraint from the parsed schema to the matching typed table, and any other tables
            ' or relations as new ones.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' This has to follow Merge. Before the merge the typed table had no columns, so
            ' InitVars would leave every column field Nothing and the row properties would fail.
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the serialized rows into the tables that now exist, so it has to run after the
        ' schema is in place in both branches.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed entry point to the single table. It returns the same object as Tables("ScheduleTasks")
    ''' but needs no cast. It is hidden from the property browser, and the designer serializes its
    ''' contents rather than the reference.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ScheduleTasks() As ScheduleTasksDataTable
        Get
            Return Me.tableScheduleTasks
        End Get
    End Property
    
    ''' <summary>
    ''' The value is stored locally. On deserialization the constructor and ReadXmlSerializable
    ''' branch on the mode read from the incoming data, not on this field. The field only governs
    ''' what this instance writes.
    ''' </summary>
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
    
    ''' <summary>
    ''' Returns the base collection unchanged. It is redeclared only to mark it Hidden for designer
    ''' serialization, together with ShouldSerializeTables returning false.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Like Tables, this returns the base collection unchanged and is redeclared only to hide it
    ''' from designer serialization.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' The base DataSet calls this override to get the typed schema. It runs the same BeginInit,
    ''' InitClass and EndInit steps as the default constructor, but attaches no SchemaChanged
    ''' handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone builds a new dsTasks and copies the structure into it, with new table and
    ''' column objects. InitVars re-points the clone's cached references at its own objects; without
    ''' it, they would not match the clone's table. The serialization mode is copied by hand because
    ''' it lives in a field of this class.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsTasks = CType(MyBase.Clone,dsTasks)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning false keeps the designer from writing the Tables collection. The table is written
    ''' through the ScheduleTasks property instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning false keeps the designer from writing the Relations collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads the dataset from XML when it is being deserialized as IXmlSerializable. When the
    ''' stream carries its own schema, the steps match the deserialization constructor: parse into a
    ''' plain DataSet, add the typed table, copy settings, merge, then InitVars. When it does not,
    ''' the XML is read into the existing schema and the cached references are refreshed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset removes the table built by InitClass. Without it, adding a second
            ' "ScheduleTasks" table at the next step would clash with the one already present.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml on the plain DataSet takes in both the inline schema and the row data. The
            ' Merge below therefore copies rows as well as structure.
            ds.ReadXml(reader)
            If (Not (ds.Tables("ScheduleTasks")) Is Nothing) Then
                MyBase.Tables.Add(New ScheduleTasksDataTable(ds.Tables("ScheduleTasks")))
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
            ' The existing typed schema takes in the data. InitVars is still called, in case the
            ' read changed the Tables collection.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Converts the dataset's schema into an XmlSchema object. It writes the XSD into a memory
    ''' stream, rewinds the stream and parses it back. Resetting Position to 0 matters: after
    ''' writing, the position sits at the end, and reading from there would find no content.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Shorthand that re-binds both the table reference and every column field of that table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks the table up by name and casts it to the typed class. A table of that name that is
    ''' only a plain DataTable would make the cast throw. With initTable true, the table's column
    ''' fields are re-bound too. When the table is absent, the reference becomes Nothing and the
    ''' column step is skipped.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableScheduleTasks = CType(MyBase.Tables("ScheduleTasks"),ScheduleTasksDataTable)
        If (initTable = true) Then
            If (Not (Me.tableScheduleTasks) Is Nothing) Then
                Me.tableScheduleTasks.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the dataset name, prefix, namespace and serialization mode. It also creates the one
    ''' table and adds it to the collection. EnforceConstraints is true, so the TaskName primary key
    ''' is checked as rows are added or changed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsTasks"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsTasks.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableScheduleTasks = New ScheduleTasksDataTable()
        MyBase.Tables.Add(Me.tableScheduleTasks)
    End Sub
    
    ''' <summary>
    ''' The designer finds this method by the ShouldSerialize-plus-property-name convention.
    ''' Returning false means the ScheduleTasks property itself is never written as a value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeScheduleTasks() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Only removals matter, because a removed table would leave tableScheduleTasks pointing at an
    ''' object no longer in the set. For example, after Tables.Remove("ScheduleTasks"), InitVars
    ''' finds no such table, sets the reference to Nothing and skips column binding. Additions are
    ''' ignored, because every path that adds the typed table calls InitVars itself.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in the class attribute, which XmlSerializer calls to describe this
    ''' type. It returns a complex type whose sequence holds a single wildcard in the dataset's
    ''' namespace. It also makes sure the full dataset schema is in the schema set. A temporary
    ''' dsTasks supplies both the namespace and the schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsTasks = New dsTasks()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If the set already has schemas for this namespace, each one is written out and compared
        ' byte for byte with this one, to avoid registering the same schema twice. For example, a
        ' second call against the same set finds the earlier copy, returns at the match and adds
        ' nothing.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                ' Only schemas in the same target namespace are candidates. Schemas in other
                ' namespaces cannot collide with this one.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is reused for every candidate. Truncating it first keeps bytes from a
                    ' longer earlier candidate from trailing after the shorter current one.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' A length mismatch rules out a match without reading any bytes. For example,
                    ' a 900-byte candidate against an 880-byte schema is skipped at once.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Both streams advance one byte per pass while the bytes agree. AndAlso
                        ' makes sure no byte is read once s1 is exhausted. The loop body is empty
                        ' because the condition does all the work.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 is treated as a match. The type is returned
                        ' without adding the schema to the set again.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both memory streams on every exit from the Try,
                ' including the early Return inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace was not in the set or no candidate matched. The schema is
        ' then added so the returned type's wildcard can be resolved.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Shared delegate type for the four typed row events on ScheduleTasksDataTable. Each carries
    ''' the typed row and the DataRowAction.
    ''' </summary>
    Public Delegate Sub ScheduleTasksRowChangeEventHandler(ByVal sender As Object, ByVal e As ScheduleTasksRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ScheduleTasksDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' These column fields are set in one of two ways. InitClass creates them for a brand-new
        ''' table. InitVars looks them up by name for a table whose columns came from a merge,
        ''' deserialization or clone. Every row property reads through them, so a field left Nothing
        ''' would make that property fail.
        ''' </summary>
        Private columnTaskName As Global.System.Data.DataColumn
        
        Private columnTaskNameLong As Global.System.Data.DataColumn
        
        Private columnStartTime As Global.System.Data.DataColumn
        
        Private columnEndTime As Global.System.Data.DataColumn
        
        Private columnEnabled As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column that allows nulls. The interval value read through IntervalMinutes is not
        ''' limited to any range.
        ''' </summary>
        Private columnIntervalMinutes As Global.System.Data.DataColumn
        
        Private columnSunday As Global.System.Data.DataColumn
        
        Private columnMonday As Global.System.Data.DataColumn
        
        Private columnTuesday As Global.System.Data.DataColumn
        
        Private columnWednesday As Global.System.Data.DataColumn
        
        Private columnThursday As Global.System.Data.DataColumn
        
        Private columnFriday As Global.System.Data.DataColumn
        
        Private columnSaturday As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Date column whose default comes from columnLastExec_defaultValue. New rows therefore
        ''' start with that date rather than DBNull.
        ''' </summary>
        Private columnLastExec As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column that defaults to False, so a row made by NewRow reads Daily as False
        ''' until it is changed.
        ''' </summary>
        Private columnDaily As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Parsed once, when the class is initialized, using the current culture. InitClass uses it
        ''' as the LastExec column default.
        ''' </summary>
        Private Shared columnLastExec_defaultValue As Date = Date.Parse("01/01/1990 00:00:00")
        
        ''' <summary>
        ''' The table name is set before InitClass builds the columns and the primary key. BeginInit
        ''' and EndInit group that setup as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ScheduleTasks"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Used by the dataset when it rebuilds its schema from a parsed copy. It copies case
        ''' sensitivity, locale and namespace only where the source table overrides its own dataset,
        ''' so otherwise the values come from the dataset this table joins. No columns are created
        ''' here; the caller has to Merge and then run InitVars. The source table must belong to a
        ''' DataSet, as both callers' tables do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name as strings, not by object identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns from the serialized data. InitVars then binds
        ''' the typed column fields to them. This is why the dataset's binary path can call
        ''' InitVars(false).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the cached field. That field is Nothing until InitClass or
        ''' InitVars has run on this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaskNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaskName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaskNameLongColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaskNameLong
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnabledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnabled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IntervalMinutesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntervalMinutes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SundayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSunday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MondayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TuesdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTuesday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WednesdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWednesday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ThursdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnThursday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FridayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFriday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaturdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaturday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastExecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastExec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DailyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaily
            End Get
        End Property
        
        ''' <summary>
        ''' Returns Rows.Count. This includes rows marked Deleted that have not yet been accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows by position and casts to the typed row. The cast holds because
        ''' NewRowFromBuilder creates only ScheduleTasksRow instances. An index outside 0 to Count
        ''' minus 1 makes the Rows indexer throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ScheduleTasksRow
            Get
                Return CType(Me.Rows(index),ScheduleTasksRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events below are raised from the OnRow overrides, after the base handlers
        ''' have run, and only when a handler is attached.
        ''' </summary>
        Public Event ScheduleTasksRowChanging As ScheduleTasksRowChangeEventHandler
        
        Public Event ScheduleTasksRowChanged As ScheduleTasksRowChangeEventHandler
        
        Public Event ScheduleTasksRowDeleting As ScheduleTasksRowChangeEventHandler
        
        Public Event ScheduleTasksRowDeleted As ScheduleTasksRowChangeEventHandler
        
        ''' <summary>
        ''' The row must have been made by this table's NewScheduleTasksRow. Adding it checks the
        ''' TaskName primary key and the non-null rules on TaskName and Enabled.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddScheduleTasksRow(ByVal row As ScheduleTasksRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row from fifteen values, assigns them all through ItemArray, then adds it.
        ''' Every column is set explicitly, so the LastExec and Daily defaults do not apply on this
        ''' path. A TaskName that is already present makes Rows.Add throw a constraint error, and
        ''' the row is not added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddScheduleTasksRow( _
                    ByVal TaskName As String,  _
                    ByVal TaskNameLong As String,  _
                    ByVal StartTime As Date,  _
                    ByVal EndTime As Date,  _
                    ByVal Enabled As Boolean,  _
                    ByVal IntervalMinutes As Integer,  _
                    ByVal Sunday As Boolean,  _
                    ByVal Monday As Boolean,  _
                    ByVal Tuesday As Boolean,  _
                    ByVal Wednesday As Boolean,  _
                    ByVal Thursday As Boolean,  _
                    ByVal Friday As Boolean,  _
                    ByVal Saturday As Boolean,  _
                    ByVal LastExec As Date,  _
                    ByVal Daily As Boolean) As ScheduleTasksRow
            Dim rowScheduleTasksRow As ScheduleTasksRow = CType(Me.NewRow,ScheduleTasksRow)
            ' The array order must match the column order in InitClass. ItemArray assigns by
            ' position, so reordering columns there without updating this line would store values
            ' in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {TaskName, TaskNameLong, StartTime, EndTime, Enabled, IntervalMinutes, Sunday, Monday, Tuesday, Wednesday, Thursday, Friday, Saturday, LastExec, Daily}
            rowScheduleTasksRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowScheduleTasksRow)
            Return rowScheduleTasksRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches on the primary key set up in InitClass, which is TaskName alone. It
        ''' returns Nothing when no row matches. Whether "backup" matches "Backup" follows the
        ''' table's CaseSensitive setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByTaskName(ByVal TaskName As String) As ScheduleTasksRow
            Return CType(Me.Rows.Find(New Object() {TaskName}),ScheduleTasksRow)
        End Function
        
        ''' <summary>
        ''' Enumerates Rows, so For Each over the table yields ScheduleTasksRow objects, typed as
        ''' Object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the structure but no rows, and builds the clone through
        ''' CreateInstance. InitVars then binds the clone's column fields to the clone's own
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ScheduleTasksDataTable = CType(MyBase.Clone,ScheduleTasksDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base Clone and Copy call this, which is why they produce a ScheduleTasksDataTable
        ''' rather than a plain DataTable. The new instance already has every column from InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ScheduleTasksDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each field by column name. The names here must match those used in InitClass. A
        ''' missing name leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTaskName = MyBase.Columns("TaskName")
            Me.columnTaskNameLong = MyBase.Columns("TaskNameLong")
            Me.columnStartTime = MyBase.Columns("StartTime")
            Me.columnEndTime = MyBase.Columns("EndTime")
            Me.columnEnabled = MyBase.Columns("Enabled")
            Me.columnIntervalMinutes = MyBase.Columns("IntervalMinutes")
            Me.columnSunday = MyBase.Columns("Sunday")
            Me.columnMonday = MyBase.Columns("Monday")
            Me.columnTuesday = MyBase.Columns("Tuesday")
            Me.columnWednesday = MyBase.Columns("Wednesday")
            Me.columnThursday = MyBase.Columns("Thursday")
            Me.columnFriday = MyBase.Columns("Friday")
            Me.columnSaturday = MyBase.Columns("Saturday")
            Me.columnLastExec = MyBase.Columns("LastExec")
            Me.columnDaily = MyBase.Columns("Daily")
        End Sub
        
        ''' <summary>
        ''' Creates the fifteen columns in the order ItemArray relies on, then adds the constraints
        ''' and defaults. Only TaskName and Enabled reject DBNull. Every other column can hold
        ''' DBNull, and its typed getter throws StrongTypingException in that case.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTaskName = New Global.System.Data.DataColumn("TaskName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaskName)
            Me.columnTaskNameLong = New Global.System.Data.DataColumn("TaskNameLong", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaskNameLong)
            Me.columnStartTime = New Global.System.Data.DataColumn("StartTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartTime)
            Me.columnEndTime = New Global.System.Data.DataColumn("EndTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndTime)
            Me.columnEnabled = New Global.System.Data.DataColumn("Enabled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnabled)
            Me.columnIntervalMinutes = New Global.System.Data.DataColumn("IntervalMinutes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntervalMinutes)
            Me.columnSunday = New Global.System.Data.DataColumn("Sunday", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSunday)
            Me.columnMonday = New Global.System.Data.DataColumn("Monday", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonday)
            Me.columnTuesday = New Global.System.Data.DataColumn("Tuesday", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTuesday)
            Me.columnWednesday = New Global.System.Data.DataColumn("Wednesday", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWednesday)
            Me.columnThursday = New Global.System.Data.DataColumn("Thursday", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThursday)
            Me.columnFriday = New Global.System.Data.DataColumn("Friday", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFriday)
            Me.columnSaturday = New Global.System.Data.DataColumn("Saturday", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaturday)
            Me.columnLastExec = New Global.System.Data.DataColumn("LastExec", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastExec)
            Me.columnDaily = New Global.System.Data.DataColumn("Daily", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaily)
            ' The final true makes this unique constraint the primary key. FindByTaskName depends
            ' on that.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("dsTasksKey1", New Global.System.Data.DataColumn() {Me.columnTaskName}, true))
            Me.columnTaskName.AllowDBNull = false
            Me.columnTaskName.Unique = true
            Me.columnEnabled.AllowDBNull = false
            ' NewRow fills these defaults into new rows, so LastExec and Daily start with values
            ' rather than DBNull.
            Me.columnLastExec.DefaultValue = CType(ScheduleTasksDataTable.columnLastExec_defaultValue,Object)
            Me.columnDaily.DefaultValue = CType(false,Object)
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with the defaults filled in and DBNull in every other column.
        ''' TaskName and Enabled must be given values before the row is passed to
        ''' AddScheduleTasksRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewScheduleTasksRow() As ScheduleTasksRow
            Return CType(Me.NewRow,ScheduleTasksRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this. It makes every row in this table a ScheduleTasksRow, which
        ''' all the row casts in this class rely on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ScheduleTasksRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row type to use when it creates row arrays for this
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ScheduleTasksRow)
        End Function
        
        ''' <summary>
        ''' The base method runs first, so plain RowChanged handlers fire before the typed event.
        ''' ScheduleTasksRowChangedEvent is the implicit backing field VB creates for the event, and
        ''' testing it for Nothing avoids building event args when no handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ScheduleTasksRowChangedEvent) Is Nothing) Then
                RaiseEvent ScheduleTasksRowChanged(Me, New ScheduleTasksRowChangeEvent(CType(e.Row,ScheduleTasksRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as OnRowChanged, for the change that is about to happen. e.Action tells an
        ''' add apart from a change or a rollback.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ScheduleTasksRowChangingEvent) Is Nothing) Then
                RaiseEvent ScheduleTasksRowChanging(Me, New ScheduleTasksRowChangeEvent(CType(e.Row,ScheduleTasksRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern, after a row has been deleted. The row passed on is the one now marked
        ''' Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ScheduleTasksRowDeletedEvent) Is Nothing) Then
                RaiseEvent ScheduleTasksRowDeleted(Me, New ScheduleTasksRowChangeEvent(CType(e.Row,ScheduleTasksRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern, before the deletion takes place.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ScheduleTasksRowDeletingEvent) Is Nothing) Then
                RaiseEvent ScheduleTasksRowDeleting(Me, New ScheduleTasksRowChangeEvent(CType(e.Row,ScheduleTasksRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once, rather than marking it Deleted,
        ''' so it no longer counts in Count or Item.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveScheduleTasksRow(ByVal row As ScheduleTasksRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table type. The sequence allows any number of elements from the
        ''' XML Schema namespace, for an inline schema, followed by exactly one element from the
        ''' diffgram namespace. Both use lax validation. Two fixed attributes record the dataset
        ''' namespace and the table type name. The full dataset schema is then added to the set with
        ''' the same byte comparison as GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsTasks = New dsTasks()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue as MaxOccurs is how the schema object model writes an unbounded
            ' maximum.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1, with MaxOccurs left at its default of 1, requires exactly one diffgram
            ' element.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ScheduleTasksDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same duplicate check as GetTypedDataSetSchema. A schema for this namespace that
            ' matches byte for byte returns early, and anything else ends with xs.Add below.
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
            ' Reached when no identical schema was found in the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ScheduleTasksRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set once in the constructor from the owning table. Every property reads its column
        ''' through this reference rather than by name.
        ''' </summary>
        Private tableScheduleTasks As ScheduleTasksDataTable
        
        ''' <summary>
        ''' Rows are created only through the table's NewRowFromBuilder. The owning table is known
        ''' here and is cast to the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableScheduleTasks = CType(Me.Table,ScheduleTasksDataTable)
        End Sub
        
        ''' <summary>
        ''' The getter has no DBNull guard because the column rejects nulls once a row is added. On
        ''' a new row whose name has not been set, the cast raises InvalidCastException directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaskName() As String
            Get
                Return CType(Me(Me.tableScheduleTasks.TaskNameColumn),String)
            End Get
            Set
                Me(Me.tableScheduleTasks.TaskNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading DBNull makes the cast throw InvalidCastException. That is rethrown as
        ''' StrongTypingException with the original as the inner exception. Callers should check
        ''' IsTaskNameLongNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaskNameLong() As String
            Get
                Try 
                    Return CType(Me(Me.tableScheduleTasks.TaskNameLongColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaskNameLong' in table 'ScheduleTasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScheduleTasks.TaskNameLongColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull-to-StrongTypingException pattern, for a Date. DBNull cannot become a Date,
        ''' so the cast throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableScheduleTasks.StartTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartTime' in table 'ScheduleTasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScheduleTasks.StartTimeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as StartTime. No check in this class ties EndTime to StartTime.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableScheduleTasks.EndTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndTime' in table 'ScheduleTasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScheduleTasks.EndTimeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No DBNull guard is needed once the row is in the table, because the Enabled column
        ''' rejects nulls. On a detached new row that has not been given a value, the cast throws
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enabled() As Boolean
            Get
                Return CType(Me(Me.tableScheduleTasks.EnabledColumn),Boolean)
            End Get
            Set
                Me(Me.tableScheduleTasks.EnabledColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded pattern, for an Integer. Any integer value is stored as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IntervalMinutes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableScheduleTasks.IntervalMinutesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IntervalMinutes' in table 'ScheduleTasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScheduleTasks.IntervalMinutesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The seven weekday properties from here to Saturday all follow the same guarded Boolean
        ''' pattern. A day left as DBNull throws on read rather than reading as False, so
        ''' IsSundayNull and its siblings are the way to test for an unset day.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sunday() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableScheduleTasks.SundayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sunday' in table 'ScheduleTasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScheduleTasks.SundayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Monday() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableScheduleTasks.MondayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Monday' in table 'ScheduleTasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScheduleTasks.MondayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tuesday() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableScheduleTasks.TuesdayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tuesday' in table 'ScheduleTasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScheduleTasks.TuesdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Wednesday() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableScheduleTasks.WednesdayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wednesday' in table 'ScheduleTasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScheduleTasks.WednesdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Thursday() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableScheduleTasks.ThursdayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Thursday' in table 'ScheduleTasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScheduleTasks.ThursdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Friday() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableScheduleTasks.FridayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Friday' in table 'ScheduleTasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScheduleTasks.FridayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Saturday() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableScheduleTasks.SaturdayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Saturday' in table 'ScheduleTasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScheduleTasks.SaturdayColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A row from NewRow starts with the column default, so this getter throws only after
        ''' SetLastExecNull, or when the value was loaded as DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastExec() As Date
            Get
                Try 
                    Return CType(Me(Me.tableScheduleTasks.LastExecColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastExec' in table 'ScheduleTasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScheduleTasks.LastExecColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to False on new rows. DBNull appears only through SetDailyNull or loaded data.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Daily() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableScheduleTasks.DailyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Daily' in table 'ScheduleTasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScheduleTasks.DailyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Is/Set pairs from here down exist only for columns that accept DBNull; there are
        ''' none for TaskName or Enabled. Each Set writes DBNull, after which the matching property
        ''' getter throws StrongTypingException until a value is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaskNameLongNull() As Boolean
            Return Me.IsNull(Me.tableScheduleTasks.TaskNameLongColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaskNameLongNull()
            Me(Me.tableScheduleTasks.TaskNameLongColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableScheduleTasks.StartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartTimeNull()
            Me(Me.tableScheduleTasks.StartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableScheduleTasks.EndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndTimeNull()
            Me(Me.tableScheduleTasks.EndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIntervalMinutesNull() As Boolean
            Return Me.IsNull(Me.tableScheduleTasks.IntervalMinutesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIntervalMinutesNull()
            Me(Me.tableScheduleTasks.IntervalMinutesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSundayNull() As Boolean
            Return Me.IsNull(Me.tableScheduleTasks.SundayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSundayNull()
            Me(Me.tableScheduleTasks.SundayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMondayNull() As Boolean
            Return Me.IsNull(Me.tableScheduleTasks.MondayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMondayNull()
            Me(Me.tableScheduleTasks.MondayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTuesdayNull() As Boolean
            Return Me.IsNull(Me.tableScheduleTasks.TuesdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTuesdayNull()
            Me(Me.tableScheduleTasks.TuesdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWednesdayNull() As Boolean
            Return Me.IsNull(Me.tableScheduleTasks.WednesdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWednesdayNull()
            Me(Me.tableScheduleTasks.WednesdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsThursdayNull() As Boolean
            Return Me.IsNull(Me.tableScheduleTasks.ThursdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetThursdayNull()
            Me(Me.tableScheduleTasks.ThursdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFridayNull() As Boolean
            Return Me.IsNull(Me.tableScheduleTasks.FridayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFridayNull()
            Me(Me.tableScheduleTasks.FridayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaturdayNull() As Boolean
            Return Me.IsNull(Me.tableScheduleTasks.SaturdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaturdayNull()
            Me(Me.tableScheduleTasks.SaturdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True after SetLastExecNull, or when data loaded with DBNull. A fresh row holds the
        ''' default date and returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastExecNull() As Boolean
            Return Me.IsNull(Me.tableScheduleTasks.LastExecColumn)
        End Function
        
        ''' <summary>
        ''' Replaces the default date with DBNull. This is the only way a row made by NewRow ends up
        ''' with no LastExec.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastExecNull()
            Me(Me.tableScheduleTasks.LastExecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDailyNull() As Boolean
            Return Me.IsNull(Me.tableScheduleTasks.DailyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDailyNull()
            Me(Me.tableScheduleTasks.DailyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ScheduleTasksRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row and action are set once in the constructor and exposed read-only, so handlers
        ''' cannot reassign them.
        ''' </summary>
        Private eventRow As ScheduleTasksRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the table's OnRow overrides from the base event args. The row is cast to the
        ''' typed class there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ScheduleTasksRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ScheduleTasksRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRowAction from the base event, for example Add, Change, Delete or Rollback.
        ''' Handlers use it to tell apart the cases that share one event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
