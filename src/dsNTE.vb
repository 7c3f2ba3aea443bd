'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsNTE"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class dsNTE
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed handle to the table named NteCalculation inside MyBase.Tables. InitClass creates it,
    ''' and InitVars looks it up again by name, so after a removal or a reload it either points at
    ''' the table now in the collection or is Nothing.
    ''' </summary>
    Private tableNteCalculation As NteCalculationDataTable
    
    ''' <summary>
    ''' Typed handle to the NteCalculationUPC table. InitVars refreshes it the same way, with a
    ''' direct cast of whatever table is stored under that name.
    ''' </summary>
    Private tableNteCalculationUPC As NteCalculationUPCDataTable
    
    ''' <summary>
    ''' Typed handle to the NteDisplay table. It is the one table here that InitClass gives no key,
    ''' so it has no Find method.
    ''' </summary>
    Private tableNteDisplay As NteDisplayDataTable
    
    ''' <summary>
    ''' Typed handle to the NTEs table, keyed on PeerGroup plus UPC. The NTEs property returns it,
    ''' and it becomes Nothing if that table is removed and SchemaChanged runs InitVars.
    ''' </summary>
    Private tableNTEs As NTEsDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property. It starts as
    ''' IncludeSchema, InitClass sets the same value again, and Clone copies it onto the new
    ''' instance, because this private field is not carried over by the base clone.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass, so the four tables, their columns and their
        ' unique constraints are added as one initialization batch rather than one by one.
        Me.BeginInit
        Me.InitClass
        ' One handler instance is attached to both Tables and Relations. SchemaChanged reacts only
        ' to removals, so the additions InitClass made just before need no handling.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false asks the base not to build a schema itself. This constructor rebuilds it
        ' below from the serialized XML schema, or lets the binary path restore it.
        MyBase.New(info, context, false)
        ' For binary-format data the base constructor has already restored the tables. Each typed
        ' table's serialization constructor calls its own InitVars, so its column fields are bound
        ' before control reaches here.
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' False means only the four dataset-level fields are rebound; the tables' column
            ' fields were set during their own deserialization, as noted above.
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Returning here skips the schema parsing and the GetSerializationData call below,
            ' which only the XML-based paths need.
            Return
        End If
        ' The serialized schema arrives as one string under the key XmlSchema. It is read before
        ' the mode check because the IncludeSchema branch and the ReadXmlSchema branch both use
        ' it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' The mode recorded in the stream picks the path. IncludeSchema rebuilds typed tables from
        ' the parsed schema; the other mode reads the schema directly into this instance.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' A scratch untyped DataSet parses the schema first, so the typed tables can be
            ' created empty and then receive their columns through Merge.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' A table is created only if the parsed schema contains a table by that exact name. A
            ' schema lacking, say, NteDisplay leaves that typed field Nothing after InitVars.
            If (Not (ds.Tables("NteCalculation")) Is Nothing) Then
                ' The Friend constructor copies only the name, case sensitivity, locale,
                ' namespace, prefix and minimum capacity. The new table has no columns until the
                ' Merge below adds them.
                MyBase.Tables.Add(New NteCalculationDataTable(ds.Tables("NteCalculation")))
            End If
            If (Not (ds.Tables("NteCalculationUPC")) Is Nothing) Then
                MyBase.Tables.Add(New NteCalculationUPCDataTable(ds.Tables("NteCalculationUPC")))
            End If
            If (Not (ds.Tables("NteDisplay")) Is Nothing) Then
                MyBase.Tables.Add(New NteDisplayDataTable(ds.Tables("NteDisplay")))
            End If
            If (Not (ds.Tables("NTEs")) Is Nothing) Then
                MyBase.Tables.Add(New NTEsDataTable(ds.Tables("NTEs")))
            End If
            ' Dataset-wide settings are copied from the parsed schema onto this instance,
            ' including EnforceConstraints, which decides whether the unique keys are checked.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add copies the scratch
            ' tables' columns and constraints into the typed tables of the same names. The scratch
            ' set holds only schema here, so no rows move at this point.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' The parameterless InitVars passes True, so the dataset fields and each typed table's
            ' column fields are bound now that the merged columns exist. Calling it before the
            ' Merge would leave the column fields Nothing.
            Me.InitVars
        Else
            ' In the other mode the schema string is applied straight to this instance, without
            ' the scratch DataSet and typed-table steps.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is restored only after the schema is in place, because the rows need their
        ' columns to exist first.
        Me.GetSerializationData(info, context)
        ' The removal handler is attached last, after both the schema work and the data load are
        ' done.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached typed table rather than looking it up. Browsable(False) hides it from
    ''' property grids, and Content visibility tells the designer to persist the table's contents
    ''' instead of the reference.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NteCalculation() As NteCalculationDataTable
        Get
            Return Me.tableNteCalculation
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the cached NteCalculationUPC table; its rows are unique on UPC, Cat and SubCat
    ''' together.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NteCalculationUPC() As NteCalculationUPCDataTable
        Get
            Return Me.tableNteCalculationUPC
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the cached NteDisplay table. Its rows carry no key, so duplicates are accepted.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NteDisplay() As NteDisplayDataTable
        Get
            Return Me.tableNteDisplay
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the cached NTEs table, or Nothing if that table was removed and SchemaChanged has
    ''' since run InitVars.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NTEs() As NTEsDataTable
        Get
            Return Me.tableNTEs
        End Get
    End Property
    
    ''' <summary>
    ''' Overridden so the value lives in this class's own field, which Clone copies. The
    ''' deserializing constructor branches on the mode that was recorded when the instance was
    ''' serialized.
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
    ''' Shadows the base property only to mark it Hidden for designer serialization. It returns the
    ''' same collection as MyBase.Tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Hidden from designer serialization like Tables. InitClass adds no relations, so the four
    ''' tables are independent of one another.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' When the base DataSet invokes this override, the fixed schema is rebuilt through InitClass
    ''' inside a BeginInit/EndInit pair, in the same way the public constructor builds it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base clone copies structure, not rows. InitVars then binds the clone's typed fields
        ' and column fields by name; without it, the clone's fields would not be bound to its own
        ' tables.
        Dim cln As dsNTE = CType(MyBase.Clone,dsNTE)
        cln.InitVars
        ' Copied explicitly because the value sits in a private field that the base clone does not
        ' carry.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the designer from writing out the Tables collection itself; the
        ' typed table properties carry the content instead.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' As with Tables, the designer does not persist the Relations collection; there are no
        ' relations to persist in any case.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' The reader is checked for an inline schema. Only IncludeSchema data goes through the
        ' rebuild of typed tables from a scratch DataSet.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the current tables, so the typed fields point at detached tables until
            ' InitVars runs at the end of this branch.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The scratch DataSet reads both the inline schema and the rows from the reader.
            ds.ReadXml(reader)
            ' As in the deserializing constructor, a typed table is added only for each name that
            ' the incoming XML actually defines.
            If (Not (ds.Tables("NteCalculation")) Is Nothing) Then
                MyBase.Tables.Add(New NteCalculationDataTable(ds.Tables("NteCalculation")))
            End If
            If (Not (ds.Tables("NteCalculationUPC")) Is Nothing) Then
                MyBase.Tables.Add(New NteCalculationUPCDataTable(ds.Tables("NteCalculationUPC")))
            End If
            If (Not (ds.Tables("NteDisplay")) Is Nothing) Then
                MyBase.Tables.Add(New NteDisplayDataTable(ds.Tables("NteDisplay")))
            End If
            If (Not (ds.Tables("NTEs")) Is Nothing) Then
                MyBase.Tables.Add(New NTEsDataTable(ds.Tables("NTEs")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Here the scratch set holds data, so Merge brings the rows as well as the columns
            ' into the typed tables. Duplicate keys would raise a constraint error while
            ' EnforceConstraints is True.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an inline schema, ReadXml fills the tables already present from InitClass,
            ' and InitVars then refreshes the cached fields.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written to a memory stream and parsed back, producing an XmlSchema object
        ' that describes exactly what WriteXmlSchema emits for the current tables.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' Passing Nothing as the encoding makes XmlTextWriter write UTF-8.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream is rewound, because WriteXmlSchema leaves the position at the end and
        ' XmlSchema.Read would otherwise see no input.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        ' Shorthand for the full refresh: dataset fields plus each table's column fields.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' CType on a reference throws InvalidCastException if a table of this name exists but is
        ' not the typed class. A missing table simply yields Nothing.
        Me.tableNteCalculation = CType(MyBase.Tables("NteCalculation"),NteCalculationDataTable)
        ' With initTable False, only the dataset field changes; the table keeps whatever column
        ' fields it already has.
        If (initTable = true) Then
            If (Not (Me.tableNteCalculation) Is Nothing) Then
                Me.tableNteCalculation.InitVars
            End If
        End If
        ' Same lookup for NteCalculationUPC. Its InitVars binds ten columns by name, UPC first.
        Me.tableNteCalculationUPC = CType(MyBase.Tables("NteCalculationUPC"),NteCalculationUPCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNteCalculationUPC) Is Nothing) Then
                Me.tableNteCalculationUPC.InitVars
            End If
        End If
        ' Same lookup for NteDisplay. Its InitVars binds eight columns, none of them key columns.
        Me.tableNteDisplay = CType(MyBase.Tables("NteDisplay"),NteDisplayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNteDisplay) Is Nothing) Then
                Me.tableNteDisplay.InitVars
            End If
        End If
        ' Same lookup for NTEs, the last of the four tables refreshed.
        Me.tableNTEs = CType(MyBase.Tables("NTEs"),NTEsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNTEs) Is Nothing) Then
                Me.tableNTEs.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        ' The dataset name and namespace set here appear in the written schema.
        ' GetTypedDataSetSchema and each GetTypedTableSchema read the namespace back from a fresh
        ' instance.
        Me.DataSetName = "dsNTE"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsNTE.xsd"
        ' With EnforceConstraints True, the per-table unique keys and non-null key columns are
        ' checked as rows are added or edited.
        Me.EnforceConstraints = true
        ' Set to the same IncludeSchema value as the field's initializer.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Tables are added in a fixed order: NteCalculation, NteCalculationUPC, NteDisplay, NTEs.
        ' That order becomes their index order in Tables and their order in the written schema.
        Me.tableNteCalculation = New NteCalculationDataTable()
        MyBase.Tables.Add(Me.tableNteCalculation)
        Me.tableNteCalculationUPC = New NteCalculationUPCDataTable()
        MyBase.Tables.Add(Me.tableNteCalculationUPC)
        Me.tableNteDisplay = New NteDisplayDataTable()
        MyBase.Tables.Add(Me.tableNteDisplay)
        Me.tableNTEs = New NTEsDataTable()
        MyBase.Tables.Add(Me.tableNTEs)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeNteCalculation() As Boolean
        ' The designer finds methods named ShouldSerialize plus a property name and calls them,
        ' even when they are private. False keeps it from persisting the NteCalculation property
        ' separately.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeNteCalculationUPC() As Boolean
        ' Same designer convention for the NteCalculationUPC property.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeNteDisplay() As Boolean
        ' Same designer convention for the NteDisplay property.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeNTEs() As Boolean
        ' Same designer convention for the NTEs property.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only Remove triggers a refresh. For example, removing NteDisplay from Tables runs
        ' InitVars, which sets tableNteDisplay to Nothing and re-runs InitVars on the three tables
        ' still present.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance supplies the namespace and the serialized schema. Building it runs
        ' InitClass, so the schema always reflects the four fixed tables.
        Dim ds As dsNTE = New dsNTE()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The returned complex type is a sequence with one wildcard element in the dataset's
        ' namespace, so the element content is described by the dataset schema added to xs.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The dataset schema is produced once and compared with any schemas already registered
        ' under the same target namespace.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Comparison only happens when xs already has a schema for this target namespace;
        ' otherwise the schema is added directly at the end.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The dataset schema is serialized once into s1; each candidate is serialized into
                ' s2, which SetLength(0) empties before every write.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Streams of different lengths are skipped without reading bytes. For example,
                    ' 1480 bytes against 1476 moves straight on to the next candidate.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Both streams advance one byte per test while their bytes agree and s1
                        ' has bytes left. The loop body is empty because ReadByte does the
                        ' advancing.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 returns the type without calling xs.Add, so an
                        ' already-registered copy of this schema is not added a second time.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both memory streams on every exit: the early Return,
                ' normal completion of the loop, or an exception from Write.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no registered schema under this namespace led to an early return. The
        ' dataset schema is added to the set, and the wildcard type refers to it.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature for the NteCalculation row events; handlers receive the table as sender and a
    ''' typed event argument.
    ''' </summary>
    Public Delegate Sub NteCalculationRowChangeEventHandler(ByVal sender As Object, ByVal e As NteCalculationRowChangeEvent)
    
    ''' <summary>
    ''' Signature for the NteCalculationUPC row events.
    ''' </summary>
    Public Delegate Sub NteCalculationUPCRowChangeEventHandler(ByVal sender As Object, ByVal e As NteCalculationUPCRowChangeEvent)
    
    ''' <summary>
    ''' Signature for the NteDisplay row events.
    ''' </summary>
    Public Delegate Sub NteDisplayRowChangeEventHandler(ByVal sender As Object, ByVal e As NteDisplayRowChangeEvent)
    
    ''' <summary>
    ''' Signature for the NTEs row events.
    ''' </summary>
    Public Delegate Sub NTEsRowChangeEventHandler(ByVal sender As Object, ByVal e As NTEsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class NteCalculationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached Cat column: Integer, non-null, and the first part of the two-column key.
        ''' InitClass creates it and InitVars refetches it by name.
        ''' </summary>
        Private columnCat As Global.System.Data.DataColumn
        
        Private columnSubCat As Global.System.Data.DataColumn
        
        Private columnSubCatDesc As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Cached Ct column: Integer, nullable, outside the key.
        ''' </summary>
        Private columnCt As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The first of five Decimal columns after Ct. All five are nullable, and each has matching
        ''' Is…Null and Set…Null methods on the row class.
        ''' </summary>
        Private columnAvgClaimedPrice As Global.System.Data.DataColumn
        
        Private columnAvgClaimedPriceStDev As Global.System.Data.DataColumn
        
        Private columnAvgClaimedPriceStDevP As Global.System.Data.DataColumn
        
        Private columnAvgPlus1 As Global.System.Data.DataColumn
        
        Private columnAvgPlus2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass. It is the name under which the dataset's
            ' InitVars and the deserializing paths look the table up.
            Me.TableName = "NteCalculation"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' A setting is copied only where the source table overrides its DataSet's value. For
            ' example, a table with CaseSensitive False inside a DataSet with CaseSensitive True
            ' gets False here; matching values are left to be inherited.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, so two culture objects with the same name
            ' count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
            ' above.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores columns and rows from the stream. InitVars then
            ' rebinds the cached column fields, which deserialization does not fill.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Like the other column accessors, this returns the cached field. It is Nothing until
        ''' InitClass or InitVars has run.
        ''' </summary>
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
        Public ReadOnly Property SubCatDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubCatDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AvgClaimedPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvgClaimedPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AvgClaimedPriceStDevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvgClaimedPriceStDev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AvgClaimedPriceStDevPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvgClaimedPriceStDevP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AvgPlus1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvgPlus1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AvgPlus2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvgPlus2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Same value as Rows.Count. It counts every row in the collection, including rows
                ' marked deleted but not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As NteCalculationRow
            Get
                ' The cast succeeds because NewRowFromBuilder creates NteCalculationRow instances.
                ' An index outside 0 to Count minus 1 throws from the Rows indexer.
                Return CType(Me.Rows(index),NteCalculationRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events. The On… overrides below raise them after the
        ''' base handlers have run.
        ''' </summary>
        Public Event NteCalculationRowChanging As NteCalculationRowChangeEventHandler
        
        Public Event NteCalculationRowChanged As NteCalculationRowChangeEventHandler
        
        Public Event NteCalculationRowDeleting As NteCalculationRowChangeEventHandler
        
        Public Event NteCalculationRowDeleted As NteCalculationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddNteCalculationRow(ByVal row As NteCalculationRow)
            ' Adds a row built earlier with NewNteCalculationRow. A duplicate Cat and SubCat pair,
            ' or a null in either, is rejected by the table's constraints.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddNteCalculationRow(ByVal Cat As Integer, ByVal SubCat As Integer, ByVal SubCatDesc As String, ByVal Ct As Integer, ByVal AvgClaimedPrice As Decimal, ByVal AvgClaimedPriceStDev As Decimal, ByVal AvgClaimedPriceStDevP As Decimal, ByVal AvgPlus1 As Decimal, ByVal AvgPlus2 As Decimal) As NteCalculationRow
            ' The row comes from NewRow, so it is already the typed row class, which is needed for
            ' the cast.
            Dim rowNteCalculationRow As NteCalculationRow = CType(Me.NewRow,NteCalculationRow)
            ' The values must follow the column order set in InitClass. For example, (3, 12, desc,
            ' 40, 9.5D, …) puts 3 in Cat and 12 in SubCat; a shorter array leaves the trailing
            ' columns at their defaults.
            Dim columnValuesArray() As Object = New Object() {Cat, SubCat, SubCatDesc, Ct, AvgClaimedPrice, AvgClaimedPriceStDev, AvgClaimedPriceStDevP, AvgPlus1, AvgPlus2}
            rowNteCalculationRow.ItemArray = columnValuesArray
            ' The row is validated against the unique key when it is added, not when ItemArray is
            ' set. A clash throws and leaves the row detached.
            Me.Rows.Add(rowNteCalculationRow)
            Return rowNteCalculationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCatSubCat(ByVal Cat As Integer, ByVal SubCat As Integer) As NteCalculationRow
            ' Find uses the primary key that the UniqueConstraint created, in its column order:
            ' Cat first, then SubCat. It returns Nothing when no row matches, for example
            ' FindByCatSubCat(3, 99) on a table without that pair.
            Return CType(Me.Rows.Find(New Object() {Cat, SubCat}),NteCalculationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Lets For Each run directly over the table. Items come out typed as Object and hold
            ' NteCalculationRow instances.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base clone copies structure without rows. InitVars binds the copy's column
            ' fields to its own columns rather than leaving them unset.
            Dim cln As NteCalculationDataTable = CType(MyBase.Clone,NteCalculationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this when it needs a new table of the same kind, for example
            ' while cloning, so the copy is the typed class.
            Return New NteCalculationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Columns are looked up by name. A column missing from a loaded schema leaves its
            ' field Nothing, and the matching row property then fails when used.
            Me.columnCat = MyBase.Columns("Cat")
            Me.columnSubCat = MyBase.Columns("SubCat")
            Me.columnSubCatDesc = MyBase.Columns("SubCatDesc")
            Me.columnCt = MyBase.Columns("Ct")
            Me.columnAvgClaimedPrice = MyBase.Columns("AvgClaimedPrice")
            Me.columnAvgClaimedPriceStDev = MyBase.Columns("AvgClaimedPriceStDev")
            Me.columnAvgClaimedPriceStDevP = MyBase.Columns("AvgClaimedPriceStDevP")
            Me.columnAvgPlus1 = MyBase.Columns("AvgPlus1")
            Me.columnAvgPlus2 = MyBase.Columns("AvgPlus2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Columns are created in the same order that AddNteCalculationRow's value array
            ' assumes. Reordering them here would shift every value added through that method.
            Me.columnCat = New Global.System.Data.DataColumn("Cat", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCat)
            Me.columnSubCat = New Global.System.Data.DataColumn("SubCat", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubCat)
            Me.columnSubCatDesc = New Global.System.Data.DataColumn("SubCatDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubCatDesc)
            Me.columnCt = New Global.System.Data.DataColumn("Ct", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCt)
            Me.columnAvgClaimedPrice = New Global.System.Data.DataColumn("AvgClaimedPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvgClaimedPrice)
            Me.columnAvgClaimedPriceStDev = New Global.System.Data.DataColumn("AvgClaimedPriceStDev", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvgClaimedPriceStDev)
            Me.columnAvgClaimedPriceStDevP = New Global.System.Data.DataColumn("AvgClaimedPriceStDevP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvgClaimedPriceStDevP)
            Me.columnAvgPlus1 = New Global.System.Data.DataColumn("AvgPlus1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvgPlus1)
            Me.columnAvgPlus2 = New Global.System.Data.DataColumn("AvgPlus2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvgPlus2)
            ' True marks the constraint as the primary key, which gives FindByCatSubCat its lookup
            ' and forbids a second row with the same Cat and SubCat.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCat, Me.columnSubCat}, true))
            ' Key columns must hold values. The row getters for Cat and SubCat therefore read the
            ' value without a DBNull guard.
            Me.columnCat.AllowDBNull = false
            Me.columnSubCat.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewNteCalculationRow() As NteCalculationRow
            ' Creates a detached typed row with the table's columns. The row is not in Rows until
            ' AddNteCalculationRow or Rows.Add is called.
            Return CType(Me.NewRow,NteCalculationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base class calls this whenever it creates a row; it makes every row in this
            ' table an NteCalculationRow.
            Return New NteCalculationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base, which uses it when building row arrays.
            Return GetType(NteCalculationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, then the typed event carries the same row, cast to the
            ' typed class, and the same action.
            MyBase.OnRowChanged(e)
            RaiseEvent NteCalculationRowChanged(Me, New NteCalculationRowChangeEvent(CType(e.Row,NteCalculationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Raised before a change is committed, after the base handler has run. A handler that
            ' throws here stops the change from being applied.
            RaiseEvent NteCalculationRowChanging(Me, New NteCalculationRowChangeEvent(CType(e.Row,NteCalculationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' Raised once a deletion has been applied, with the row cast to its typed class.
            RaiseEvent NteCalculationRowDeleted(Me, New NteCalculationRowChangeEvent(CType(e.Row,NteCalculationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Raised before a row is deleted, with the same row and action as the base event.
            RaiseEvent NteCalculationRowDeleting(Me, New NteCalculationRowChangeEvent(CType(e.Row,NteCalculationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveNteCalculationRow(ByVal row As NteCalculationRow)
            ' Rows.Remove takes the row out of the table at once. This is unlike Delete, which
            ' only marks the row until changes are accepted.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A full dsNTE is built only to read its namespace and its serialized schema, so each
            ' call runs the whole InitClass.
            Dim ds As dsNTE = New dsNTE()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue as MaxOccurs is the schema object model's way of saying unbounded,
            ' so any number of schema elements may precede the data.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard, required once, admits the diffgram element that holds the
            ' table's rows and their change state.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A fixed attribute value ties the table type to the dataset namespace set in
            ' InitClass.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The table's class name is fixed as an attribute, so schema readers can tell which
            ' typed table the element represents.
            attribute2.FixedValue = "NteCalculationDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' As in the dataset-level method, the dataset schema is added to xs only if no
            ' already-registered schema under the same namespace ends the comparison early.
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
                            
                            ' The byte comparison advances both streams together. Equal lengths
                            ' are checked first, so s2 cannot run out before s1 does.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are released whether the method returns early from inside the
                    ' loop or falls through to xs.Add.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' The schema added here is the whole dataset schema, not a table-only piece, because
            ' the table lives inside the dataset element.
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
    Public Class NteCalculationUPCDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached UPC column: String, non-null, and the first of the three key columns.
        ''' </summary>
        Private columnUPC As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Cached Cat column, second in the key; it holds the same kind of value as Cat in
        ''' NteCalculation.
        ''' </summary>
        Private columnCat As Global.System.Data.DataColumn
        
        Private columnSubCat As Global.System.Data.DataColumn
        
        Private columnSubCatDesc As Global.System.Data.DataColumn
        
        Private columnCt As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The first of five Decimal columns that mirror NteCalculation's value columns; all five
        ''' are nullable.
        ''' </summary>
        Private columnAvgClaimedPrice As Global.System.Data.DataColumn
        
        Private columnAvgClaimedPriceStDev As Global.System.Data.DataColumn
        
        Private columnAvgClaimedPriceStDevP As Global.System.Data.DataColumn
        
        Private columnAvgPlus1 As Global.System.Data.DataColumn
        
        Private columnAvgPlus2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The name must be exactly NteCalculationUPC, because the dataset's InitVars and both
            ' deserializing paths look the table up under it.
            Me.TableName = "NteCalculationUPC"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity matters more here because UPC is a string key. Copying an override
            ' of CaseSensitive changes whether values differing only in letter case count as
            ' duplicates.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and capacity are copied whatever the parent DataSet holds.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' Columns are restored by the base class; InitVars refreshes all ten cached column
            ' fields, UPC through AvgPlus2.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPC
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
        Public ReadOnly Property SubCatDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubCatDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AvgClaimedPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvgClaimedPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AvgClaimedPriceStDevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvgClaimedPriceStDev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AvgClaimedPriceStDevPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvgClaimedPriceStDevP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AvgPlus1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvgPlus1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AvgPlus2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvgPlus2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts all rows in the collection, deleted-but-not-accepted ones included.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As NteCalculationUPCRow
            Get
                ' The cast relies on NewRowFromBuilder, which creates only NteCalculationUPCRow
                ' objects for this table.
                Return CType(Me.Rows(index),NteCalculationUPCRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events for this table. Handlers receive NteCalculationUPCRowChangeEvent values
        ''' built in the overrides further down.
        ''' </summary>
        Public Event NteCalculationUPCRowChanging As NteCalculationUPCRowChangeEventHandler
        
        Public Event NteCalculationUPCRowChanged As NteCalculationUPCRowChangeEventHandler
        
        Public Event NteCalculationUPCRowDeleting As NteCalculationUPCRowChangeEventHandler
        
        Public Event NteCalculationUPCRowDeleted As NteCalculationUPCRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddNteCalculationUPCRow(ByVal row As NteCalculationUPCRow)
            ' Appends a prepared row. The key is checked here, so a second row with the same UPC,
            ' Cat and SubCat is rejected.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddNteCalculationUPCRow(ByVal UPC As String, ByVal Cat As Integer, ByVal SubCat As Integer, ByVal SubCatDesc As String, ByVal Ct As Integer, ByVal AvgClaimedPrice As Decimal, ByVal AvgClaimedPriceStDev As Decimal, ByVal AvgClaimedPriceStDevP As Decimal, ByVal AvgPlus1 As Decimal, ByVal AvgPlus2 As Decimal) As NteCalculationUPCRow
            Dim rowNteCalculationUPCRow As NteCalculationUPCRow = CType(Me.NewRow,NteCalculationUPCRow)
            ' UPC comes first in the value array, matching InitClass. For example, ("0123", 4, 7,
            ' desc, 12, …) stores "0123" in UPC, 4 in Cat and 7 in SubCat.
            Dim columnValuesArray() As Object = New Object() {UPC, Cat, SubCat, SubCatDesc, Ct, AvgClaimedPrice, AvgClaimedPriceStDev, AvgClaimedPriceStDevP, AvgPlus1, AvgPlus2}
            rowNteCalculationUPCRow.ItemArray = columnValuesArray
            ' Adding is where the key and the non-null rules are checked; a failure leaves the new
            ' row detached.
            Me.Rows.Add(rowNteCalculationUPCRow)
            Return rowNteCalculationUPCRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByUPCCatSubCat(ByVal UPC As String, ByVal Cat As Integer, ByVal SubCat As Integer) As NteCalculationUPCRow
            ' The key values must be given in the order UPC, Cat, SubCat. Whether string matching
            ' on UPC ignores letter case follows the table's CaseSensitive setting, which defaults
            ' from the DataSet.
            Return CType(Me.Rows.Find(New Object() {UPC, Cat, SubCat}),NteCalculationUPCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates Rows, so For Each over the table yields its NteCalculationUPCRow objects.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' Structure-only copy, followed by rebinding of the copy's ten column fields.
            Dim cln As NteCalculationUPCDataTable = CType(MyBase.Clone,NteCalculationUPCDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Gives the base class a typed instance whenever it must create another table like
            ' this one.
            Return New NteCalculationUPCDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Fields are rebound by column name; a name missing from the loaded schema leaves that
            ' field Nothing.
            Me.columnUPC = MyBase.Columns("UPC")
            Me.columnCat = MyBase.Columns("Cat")
            Me.columnSubCat = MyBase.Columns("SubCat")
            Me.columnSubCatDesc = MyBase.Columns("SubCatDesc")
            Me.columnCt = MyBase.Columns("Ct")
            Me.columnAvgClaimedPrice = MyBase.Columns("AvgClaimedPrice")
            Me.columnAvgClaimedPriceStDev = MyBase.Columns("AvgClaimedPriceStDev")
            Me.columnAvgClaimedPriceStDevP = MyBase.Columns("AvgClaimedPriceStDevP")
            Me.columnAvgPlus1 = MyBase.Columns("AvgPlus1")
            Me.columnAvgPlus2 = MyBase.Columns("AvgPlus2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' The UPC column is created first, matching both the value array in
            ' AddNteCalculationUPCRow and the key order used by FindByUPCCatSubCat.
            Me.columnUPC = New Global.System.Data.DataColumn("UPC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC)
            Me.columnCat = New Global.System.Data.DataColumn("Cat", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCat)
            Me.columnSubCat = New Global.System.Data.DataColumn("SubCat", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubCat)
            Me.columnSubCatDesc = New Global.System.Data.DataColumn("SubCatDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubCatDesc)
            Me.columnCt = New Global.System.Data.DataColumn("Ct", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCt)
            Me.columnAvgClaimedPrice = New Global.System.Data.DataColumn("AvgClaimedPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvgClaimedPrice)
            Me.columnAvgClaimedPriceStDev = New Global.System.Data.DataColumn("AvgClaimedPriceStDev", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvgClaimedPriceStDev)
            Me.columnAvgClaimedPriceStDevP = New Global.System.Data.DataColumn("AvgClaimedPriceStDevP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvgClaimedPriceStDevP)
            Me.columnAvgPlus1 = New Global.System.Data.DataColumn("AvgPlus1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvgPlus1)
            Me.columnAvgPlus2 = New Global.System.Data.DataColumn("AvgPlus2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvgPlus2)
            ' Primary key over UPC, Cat and SubCat: the same Cat and SubCat may repeat across
            ' different UPCs, but not within one UPC.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUPC, Me.columnCat, Me.columnSubCat}, true))
            ' The three key columns reject DBNull, so their row getters cast directly.
            Me.columnUPC.AllowDBNull = false
            Me.columnCat.AllowDBNull = false
            Me.columnSubCat.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewNteCalculationUPCRow() As NteCalculationUPCRow
            ' Returns a detached typed row for the caller to fill before adding it.
            Return CType(Me.NewRow,NteCalculationUPCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Row factory invoked by the base table; it ensures the typed casts in this class
            ' succeed.
            Return New NteCalculationUPCRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Exposes the typed row class to the base table.
            Return GetType(NteCalculationUPCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The typed Changed event fires after the base processing and exposes the row as
            ' NteCalculationUPCRow.
            RaiseEvent NteCalculationUPCRowChanged(Me, New NteCalculationUPCRowChangeEvent(CType(e.Row,NteCalculationUPCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' The typed Changing event runs before the change is applied. An exception from a
            ' handler aborts the change.
            RaiseEvent NteCalculationUPCRowChanging(Me, New NteCalculationUPCRowChangeEvent(CType(e.Row,NteCalculationUPCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' Fires after a row of this table has been deleted.
            RaiseEvent NteCalculationUPCRowDeleted(Me, New NteCalculationUPCRowChangeEvent(CType(e.Row,NteCalculationUPCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Fires before a row of this table is deleted.
            RaiseEvent NteCalculationUPCRowDeleting(Me, New NteCalculationUPCRowChangeEvent(CType(e.Row,NteCalculationUPCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveNteCalculationUPCRow(ByVal row As NteCalculationUPCRow)
            ' Removes the row outright rather than marking it deleted.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new dsNTE is built on every call. Its InitClass supplies the namespace used in the
            ' fixed attribute and the schema compared below.
            Dim ds As dsNTE = New dsNTE()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The diffgram wildcard must appear exactly once, after zero or more schema elements.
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
            ' Fixed to this table's class name, so the generated schema identifies it as the
            ' UPC-level table.
            attribute2.FixedValue = "NteCalculationUPCDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The candidate schemas come from xs.Schemas for the dataset's target namespace. If
            ' none is found with matching bytes, the schema is added after the loop.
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
                        ' Equal length is needed before comparing bytes. For example, a 2100-byte
                        ' candidate against a 2100-byte dataset schema goes on to the byte loop,
                        ' while 2099 bytes is skipped.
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
                    ' Closing in Finally covers exceptions thrown by XmlSchema.Write as well as
                    ' normal returns.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Adds the dataset's schema to the caller's set; the complex type returned below
            ' refers to it through the namespace attribute.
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
    Public Class NteDisplayDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached Display column: String and nullable. No column in this table is part of a key or
        ''' marked non-null.
        ''' </summary>
        Private columnDisplay As Global.System.Data.DataColumn
        
        Private columnCt As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The Avg, AvgPlus, CurrentNTE, Max and Min columns are Strings, unlike the Decimal values
        ''' in the calculation tables, so any text can be stored in them.
        ''' </summary>
        Private columnAvg As Global.System.Data.DataColumn
        
        Private columnAvgPlus As Global.System.Data.DataColumn
        
        Private columnCurrentNTE As Global.System.Data.DataColumn
        
        Private columnMax As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' PeerGroup is an Integer here and nullable; in NTEs the same column name is part of the
        ''' key.
        ''' </summary>
        Private columnPeerGroup As Global.System.Data.DataColumn
        
        Private columnMin As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The name NteDisplay is the one the dataset looks the table up by.
            Me.TableName = "NteDisplay"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Only overrides are copied: when the source table's CaseSensitive equals its
            ' DataSet's, the new table keeps inheriting.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and minimum capacity are taken as-is from the source table.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base class restores schema and rows from the stream; InitVars then refreshes the
            ' eight column fields.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DisplayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AvgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AvgPlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvgPlus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CurrentNTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrentNTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PeerGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeerGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Returns the number of rows in the collection.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As NteDisplayRow
            Get
                ' Typed indexer. An index outside the row range throws from the underlying Rows
                ' collection.
                Return CType(Me.Rows(index),NteDisplayRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events for the display table, raised from the On… overrides.
        ''' </summary>
        Public Event NteDisplayRowChanging As NteDisplayRowChangeEventHandler
        
        Public Event NteDisplayRowChanged As NteDisplayRowChangeEventHandler
        
        Public Event NteDisplayRowDeleting As NteDisplayRowChangeEventHandler
        
        Public Event NteDisplayRowDeleted As NteDisplayRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddNteDisplayRow(ByVal row As NteDisplayRow)
            ' Appends a prepared row. With no key or non-null rule, the only checks are the column
            ' types.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddNteDisplayRow(ByVal Display As String, ByVal Ct As Integer, ByVal Avg As String, ByVal AvgPlus As String, ByVal CurrentNTE As String, ByVal Max As String, ByVal PeerGroup As Integer, ByVal Min As String) As NteDisplayRow
            Dim rowNteDisplayRow As NteDisplayRow = CType(Me.NewRow,NteDisplayRow)
            ' Order follows InitClass: Display, Ct, Avg, AvgPlus, CurrentNTE, Max, PeerGroup, Min.
            ' For example, PeerGroup is the seventh value and Min the eighth.
            Dim columnValuesArray() As Object = New Object() {Display, Ct, Avg, AvgPlus, CurrentNTE, Max, PeerGroup, Min}
            rowNteDisplayRow.ItemArray = columnValuesArray
            ' Identical rows can be added repeatedly, because this table has no unique constraint.
            Me.Rows.Add(rowNteDisplayRow)
            Return rowNteDisplayRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' For Each over the table yields the NteDisplayRow objects in Rows.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The cloned table has the same eight columns and no rows; InitVars points its cached
            ' fields at those columns.
            Dim cln As NteDisplayDataTable = CType(MyBase.Clone,NteDisplayDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Typed factory used by the base table when it needs a new empty instance.
            Return New NteDisplayDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Rebinds by name. A loaded schema that renames a column leaves the matching field
            ' Nothing.
            Me.columnDisplay = MyBase.Columns("Display")
            Me.columnCt = MyBase.Columns("Ct")
            Me.columnAvg = MyBase.Columns("Avg")
            Me.columnAvgPlus = MyBase.Columns("AvgPlus")
            Me.columnCurrentNTE = MyBase.Columns("CurrentNTE")
            Me.columnMax = MyBase.Columns("Max")
            Me.columnPeerGroup = MyBase.Columns("PeerGroup")
            Me.columnMin = MyBase.Columns("Min")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Column creation order defines the value order for AddNteDisplayRow.
            Me.columnDisplay = New Global.System.Data.DataColumn("Display", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplay)
            Me.columnCt = New Global.System.Data.DataColumn("Ct", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCt)
            Me.columnAvg = New Global.System.Data.DataColumn("Avg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvg)
            Me.columnAvgPlus = New Global.System.Data.DataColumn("AvgPlus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvgPlus)
            Me.columnCurrentNTE = New Global.System.Data.DataColumn("CurrentNTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentNTE)
            Me.columnMax = New Global.System.Data.DataColumn("Max", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMax)
            Me.columnPeerGroup = New Global.System.Data.DataColumn("PeerGroup", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeerGroup)
            ' InitClass ends without a constraint, so the table has no primary key and no Find
            ' method.
            Me.columnMin = New Global.System.Data.DataColumn("Min", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMin)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewNteDisplayRow() As NteDisplayRow
            ' Creates a typed, detached row for the display table.
            Return CType(Me.NewRow,NteDisplayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Ensures every row created by the base table is an NteDisplayRow.
            Return New NteDisplayRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row class it holds.
            Return GetType(NteDisplayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Raised after the base Changed handling, with the typed row.
            RaiseEvent NteDisplayRowChanged(Me, New NteDisplayRowChangeEvent(CType(e.Row,NteDisplayRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Raised before a change is applied; a throwing handler cancels it.
            RaiseEvent NteDisplayRowChanging(Me, New NteDisplayRowChangeEvent(CType(e.Row,NteDisplayRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' Raised once a display row has been deleted.
            RaiseEvent NteDisplayRowDeleted(Me, New NteDisplayRowChangeEvent(CType(e.Row,NteDisplayRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Raised before a display row is deleted.
            RaiseEvent NteDisplayRowDeleting(Me, New NteDisplayRowChangeEvent(CType(e.Row,NteDisplayRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveNteDisplayRow(ByVal row As NteDisplayRow)
            ' Detaches the row from the table immediately.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new dsNTE supplies the namespace and schema, so the output for this table matches
            ' what the dataset itself writes.
            Dim ds As dsNTE = New dsNTE()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' MaxOccurs set to Decimal.MaxValue is the unbounded marker, so the schema elements
            ' may repeat without limit.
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
            ' Identifies the display table type in the generated schema.
            attribute2.FixedValue = "NteDisplayDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Reuse check: when xs already holds a schema under the dataset's target namespace,
            ' the loop below compares serialized bytes before anything is added.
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
                            
                            ' Bytes are read pairwise until s1 is exhausted or a pair differs.
                            ' Exhausting s1 leads to the early return below.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed in every exit path from the Try block.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Adds the dataset schema for the display table's type to resolve against.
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
    Public Class NTEsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached PeerGroup column: Integer, non-null, and the first of the two key columns.
        ''' </summary>
        Private columnPeerGroup As Global.System.Data.DataColumn
        
        Private columnUPC As Global.System.Data.DataColumn
        
        Private columnCat As Global.System.Data.DataColumn
        
        Private columnSubCat As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' NTECatSubcat and NTEUpc are nullable Decimal columns. InitClass gives them captions that
        ''' differ from their names, but lookups here use the column names.
        ''' </summary>
        Private columnNTECatSubcat As Global.System.Data.DataColumn
        
        Private columnNTEUpc As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Generic is a nullable Boolean. Its getter throws a StrongTypingException for DBNull, so
        ''' callers check IsGenericNull first.
        ''' </summary>
        Private columnGeneric As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The fixed name NTEs must match the lookups in the dataset's InitVars and rebuild
            ' paths.
            Me.TableName = "NTEs"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Inherited settings stay inherited; only a CaseSensitive value that differs from the
            ' DataSet's is copied.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and capacity are copied without comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base class restores columns; InitVars rebinds the seven cached column fields.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PeerGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeerGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPC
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
        Public ReadOnly Property NTECatSubcatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNTECatSubcat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NTEUpcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNTEUpc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GenericColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGeneric
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Number of rows currently in the collection, whatever their row state.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As NTEsRow
            Get
                ' Rows are NTEsRow objects because NewRowFromBuilder creates them, so this cast
                ' holds for rows in this table.
                Return CType(Me.Rows(index),NTEsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events raised from the overrides below, each after the base handling.
        ''' </summary>
        Public Event NTEsRowChanging As NTEsRowChangeEventHandler
        
        Public Event NTEsRowChanged As NTEsRowChangeEventHandler
        
        Public Event NTEsRowDeleting As NTEsRowChangeEventHandler
        
        Public Event NTEsRowDeleted As NTEsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddNTEsRow(ByVal row As NTEsRow)
            ' Appends a prepared row. A repeated PeerGroup and UPC pair, or a null in PeerGroup,
            ' UPC, Cat or SubCat, is rejected.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddNTEsRow(ByVal PeerGroup As Integer, ByVal UPC As String, ByVal Cat As Integer, ByVal SubCat As Integer, ByVal NTECatSubcat As Decimal, ByVal NTEUpc As Decimal, ByVal Generic As Boolean) As NTEsRow
            Dim rowNTEsRow As NTEsRow = CType(Me.NewRow,NTEsRow)
            ' Order follows InitClass: PeerGroup, UPC, Cat, SubCat, NTECatSubcat, NTEUpc, Generic.
            ' For example, (2, "0456", 4, 7, 10.5D, 11.25D, True) stores 2 as PeerGroup and True
            ' as Generic.
            Dim columnValuesArray() As Object = New Object() {PeerGroup, UPC, Cat, SubCat, NTECatSubcat, NTEUpc, Generic}
            rowNTEsRow.ItemArray = columnValuesArray
            ' Constraint checks happen on add; a duplicate key throws and the row stays detached.
            Me.Rows.Add(rowNTEsRow)
            Return rowNTEsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPeerGroupUPC(ByVal PeerGroup As Integer, ByVal UPC As String) As NTEsRow
            ' The key order is PeerGroup then UPC. The method returns Nothing when no row has that
            ' pair; string matching on UPC follows the table's CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {PeerGroup, UPC}),NTEsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' For Each over the table enumerates its NTEsRow objects.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' Copies structure only; InitVars binds the copy's seven column fields.
            Dim cln As NTEsDataTable = CType(MyBase.Clone,NTEsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returns the typed table class when the base needs a new instance.
            Return New NTEsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Name-based rebinding; fields for missing columns become Nothing.
            Me.columnPeerGroup = MyBase.Columns("PeerGroup")
            Me.columnUPC = MyBase.Columns("UPC")
            Me.columnCat = MyBase.Columns("Cat")
            Me.columnSubCat = MyBase.Columns("SubCat")
            Me.columnNTECatSubcat = MyBase.Columns("NTECatSubcat")
            Me.columnNTEUpc = MyBase.Columns("NTEUpc")
            Me.columnGeneric = MyBase.Columns("Generic")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' PeerGroup is created first, matching both the value array and the key order used by
            ' FindByPeerGroupUPC.
            Me.columnPeerGroup = New Global.System.Data.DataColumn("PeerGroup", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeerGroup)
            Me.columnUPC = New Global.System.Data.DataColumn("UPC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC)
            Me.columnCat = New Global.System.Data.DataColumn("Cat", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCat)
            Me.columnSubCat = New Global.System.Data.DataColumn("SubCat", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubCat)
            Me.columnNTECatSubcat = New Global.System.Data.DataColumn("NTECatSubcat", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNTECatSubcat)
            Me.columnNTEUpc = New Global.System.Data.DataColumn("NTEUpc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNTEUpc)
            Me.columnGeneric = New Global.System.Data.DataColumn("Generic", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeneric)
            ' Primary key over PeerGroup and UPC: one UPC may appear once per peer group.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPeerGroup, Me.columnUPC}, true))
            Me.columnPeerGroup.AllowDBNull = false
            Me.columnUPC.AllowDBNull = false
            ' Cat and SubCat are non-null even though they are outside the key, so their getters
            ' cast without a DBNull guard.
            Me.columnCat.AllowDBNull = false
            Me.columnSubCat.AllowDBNull = false
            ' Caption affects only display; the column is still named NTECatSubcat, and that name
            ' is what InitVars and the row properties use.
            Me.columnNTECatSubcat.Caption = "AvgClaimedPrice"
            Me.columnNTEUpc.Caption = "AvgClaimedPriceStDev"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewNTEsRow() As NTEsRow
            ' Creates a detached NTEsRow that has the table's columns.
            Return CType(Me.NewRow,NTEsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Ensures the base table builds NTEsRow objects.
            Return New NTEsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Declares NTEsRow as this table's row type.
            Return GetType(NTEsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Typed Changed event, raised after the base handling.
            RaiseEvent NTEsRowChanged(Me, New NTEsRowChangeEvent(CType(e.Row,NTEsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Typed Changing event; a handler that throws stops the change.
            RaiseEvent NTEsRowChanging(Me, New NTEsRowChangeEvent(CType(e.Row,NTEsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' Typed Deleted event for NTEs rows.
            RaiseEvent NTEsRowDeleted(Me, New NTEsRowChangeEvent(CType(e.Row,NTEsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Typed Deleting event for NTEs rows.
            RaiseEvent NTEsRowDeleting(Me, New NTEsRowChangeEvent(CType(e.Row,NTEsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveNTEsRow(ByVal row As NTEsRow)
            ' Takes the row out of Rows at once instead of marking it deleted.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A full dsNTE is constructed per call to obtain the namespace and the serialized
            ' dataset schema.
            Dim ds As dsNTE = New dsNTE()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 makes the diffgram element required, while the schema wildcard before it
            ' is optional.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Fixed to NTEsDataTable, identifying this table type in the exported schema.
            attribute2.FixedValue = "NTEsDataTable"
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
                        ' Length is compared before any bytes are read. For example, two 1800-byte
                        ' serializations go on to the byte loop, while 1800 against 1790 does not.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' An exhausted s1 means the loop agreed to the end of the dataset
                            ' schema, and the method returns without adding.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Releasing the streams in Finally covers the early return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' The dataset schema is registered only after the loop has found no reason to return
            ' early.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class NteCalculationRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached owning table, set once in the constructor and used by every property to reach its
        ''' column objects.
        ''' </summary>
        Private tableNteCalculation As NteCalculationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is the table whose builder created the row. The cast holds because only
            ' NteCalculationDataTable's NewRowFromBuilder calls this constructor.
            Me.tableNteCalculation = CType(Me.Table,NteCalculationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cat() As Integer
            Get
                ' Cat is a non-null key column, so it is read with a plain cast and no DBNull
                ' handling.
                Return CType(Me(Me.tableNteCalculation.CatColumn),Integer)
            End Get
            Set
                ' Changing Cat on a row already in the table re-checks the key; a value that
                ' duplicates another row's Cat and SubCat throws.
                Me(Me.tableNteCalculation.CatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubCat() As Integer
            Get
                Return CType(Me(Me.tableNteCalculation.SubCatColumn),Integer)
            End Get
            Set
                Me(Me.tableNteCalculation.SubCatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubCatDesc() As String
            Get
                ' Nullable columns are read inside Try. A DBNull value fails the cast with
                ' InvalidCastException, which is rethrown as StrongTypingException naming the
                ' column; IsSubCatDescNull avoids the exception.
                Try 
                    Return CType(Me(Me.tableNteCalculation.SubCatDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubCatDesc' in table 'NteCalculation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNteCalculation.SubCatDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ct() As Integer
            Get
                Try 
                    ' Ct is nullable. When IsCtNull returns True, this getter throws instead of
                    ' returning 0.
                    Return CType(Me(Me.tableNteCalculation.CtColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ct' in table 'NteCalculation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNteCalculation.CtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AvgClaimedPrice() As Decimal
            Get
                Try 
                    ' AvgClaimedPrice holds a Decimal. A DBNull value surfaces as a
                    ' StrongTypingException whose inner exception is the failed cast.
                    Return CType(Me(Me.tableNteCalculation.AvgClaimedPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvgClaimedPrice' in table 'NteCalculation' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableNteCalculation.AvgClaimedPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AvgClaimedPriceStDev() As Decimal
            Get
                Try 
                    ' Same guarded read for AvgClaimedPriceStDev; check IsAvgClaimedPriceStDevNull
                    ' first when the value may be absent.
                    Return CType(Me(Me.tableNteCalculation.AvgClaimedPriceStDevColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvgClaimedPriceStDev' in table 'NteCalculation' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNteCalculation.AvgClaimedPriceStDevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AvgClaimedPriceStDevP() As Decimal
            Get
                Try 
                    ' Same guarded read for AvgClaimedPriceStDevP.
                    Return CType(Me(Me.tableNteCalculation.AvgClaimedPriceStDevPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvgClaimedPriceStDevP' in table 'NteCalculation' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNteCalculation.AvgClaimedPriceStDevPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AvgPlus1() As Decimal
            Get
                Try 
                    ' Guarded read for AvgPlus1; a DBNull value turns into a
                    ' StrongTypingException.
                    Return CType(Me(Me.tableNteCalculation.AvgPlus1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvgPlus1' in table 'NteCalculation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNteCalculation.AvgPlus1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AvgPlus2() As Decimal
            Get
                Try 
                    ' Guarded read for AvgPlus2, the last value column.
                    Return CType(Me(Me.tableNteCalculation.AvgPlus2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvgPlus2' in table 'NteCalculation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNteCalculation.AvgPlus2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubCatDescNull() As Boolean
            ' IsNull checks the current value for DBNull; callers use it before reading SubCatDesc
            ' to avoid the typed exception.
            Return Me.IsNull(Me.tableNteCalculation.SubCatDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubCatDescNull()
            ' Writes DBNull, after which the SubCatDesc getter throws until a value is assigned
            ' again.
            Me(Me.tableNteCalculation.SubCatDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCtNull() As Boolean
            ' True when Ct holds DBNull.
            Return Me.IsNull(Me.tableNteCalculation.CtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCtNull()
            ' Clears Ct to DBNull; this is allowed because Ct is not a key column.
            Me(Me.tableNteCalculation.CtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAvgClaimedPriceNull() As Boolean
            ' True when AvgClaimedPrice is DBNull.
            Return Me.IsNull(Me.tableNteCalculation.AvgClaimedPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAvgClaimedPriceNull()
            ' Stores DBNull in AvgClaimedPrice.
            Me(Me.tableNteCalculation.AvgClaimedPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAvgClaimedPriceStDevNull() As Boolean
            ' DBNull test for AvgClaimedPriceStDev.
            Return Me.IsNull(Me.tableNteCalculation.AvgClaimedPriceStDevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAvgClaimedPriceStDevNull()
            ' Stores DBNull in AvgClaimedPriceStDev.
            Me(Me.tableNteCalculation.AvgClaimedPriceStDevColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAvgClaimedPriceStDevPNull() As Boolean
            ' DBNull test for AvgClaimedPriceStDevP.
            Return Me.IsNull(Me.tableNteCalculation.AvgClaimedPriceStDevPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAvgClaimedPriceStDevPNull()
            ' Stores DBNull in AvgClaimedPriceStDevP.
            Me(Me.tableNteCalculation.AvgClaimedPriceStDevPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAvgPlus1Null() As Boolean
            ' DBNull test for AvgPlus1.
            Return Me.IsNull(Me.tableNteCalculation.AvgPlus1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAvgPlus1Null()
            ' Stores DBNull in AvgPlus1.
            Me(Me.tableNteCalculation.AvgPlus1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAvgPlus2Null() As Boolean
            ' DBNull test for AvgPlus2.
            Return Me.IsNull(Me.tableNteCalculation.AvgPlus2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAvgPlus2Null()
            ' Stores DBNull in AvgPlus2.
            Me(Me.tableNteCalculation.AvgPlus2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class NteCalculationUPCRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning table, cast once in the constructor and used to reach the ten column objects.
        ''' </summary>
        Private tableNteCalculationUPC As NteCalculationUPCDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast holds because rows of this class are created only by
            ' NteCalculationUPCDataTable's row factory.
            Me.tableNteCalculationUPC = CType(Me.Table,NteCalculationUPCDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UPC() As String
            Get
                ' UPC is a non-null key column, so its getter casts directly to String.
                Return CType(Me(Me.tableNteCalculationUPC.UPCColumn),String)
            End Get
            Set
                ' Assigning UPC re-checks the three-column key for a row already in the table; a
                ' clash throws.
                Me(Me.tableNteCalculationUPC.UPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cat() As Integer
            Get
                ' Cat is part of the key and non-null, so it is read without a guard.
                Return CType(Me(Me.tableNteCalculationUPC.CatColumn),Integer)
            End Get
            Set
                Me(Me.tableNteCalculationUPC.CatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubCat() As Integer
            Get
                ' SubCat completes the key; it is non-null and read without a guard.
                Return CType(Me(Me.tableNteCalculationUPC.SubCatColumn),Integer)
            End Get
            Set
                Me(Me.tableNteCalculationUPC.SubCatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubCatDesc() As String
            Get
                Try 
                    ' SubCatDesc may be DBNull; the failed cast is wrapped in a
                    ' StrongTypingException naming this table.
                    Return CType(Me(Me.tableNteCalculationUPC.SubCatDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubCatDesc' in table 'NteCalculationUPC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNteCalculationUPC.SubCatDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ct() As Integer
            Get
                Try 
                    ' Ct is nullable here too. Reading it when IsCtNull is True throws rather than
                    ' returning 0.
                    Return CType(Me(Me.tableNteCalculationUPC.CtColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ct' in table 'NteCalculationUPC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNteCalculationUPC.CtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AvgClaimedPrice() As Decimal
            Get
                Try 
                    ' Guarded Decimal read; the message names the NteCalculationUPC table.
                    Return CType(Me(Me.tableNteCalculationUPC.AvgClaimedPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvgClaimedPrice' in table 'NteCalculationUPC' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNteCalculationUPC.AvgClaimedPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AvgClaimedPriceStDev() As Decimal
            Get
                Try 
                    ' Guarded Decimal read for the standard-deviation column.
                    Return CType(Me(Me.tableNteCalculationUPC.AvgClaimedPriceStDevColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvgClaimedPriceStDev' in table 'NteCalculationUPC' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNteCalculationUPC.AvgClaimedPriceStDevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AvgClaimedPriceStDevP() As Decimal
            Get
                Try 
                    ' Guarded Decimal read for AvgClaimedPriceStDevP.
                    Return CType(Me(Me.tableNteCalculationUPC.AvgClaimedPriceStDevPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvgClaimedPriceStDevP' in table 'NteCalculationUPC' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNteCalculationUPC.AvgClaimedPriceStDevPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AvgPlus1() As Decimal
            Get
                Try 
                    ' Guarded Decimal read for AvgPlus1.
                    Return CType(Me(Me.tableNteCalculationUPC.AvgPlus1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvgPlus1' in table 'NteCalculationUPC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNteCalculationUPC.AvgPlus1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AvgPlus2() As Decimal
            Get
                Try 
                    ' Guarded Decimal read for AvgPlus2.
                    Return CType(Me(Me.tableNteCalculationUPC.AvgPlus2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvgPlus2' in table 'NteCalculationUPC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNteCalculationUPC.AvgPlus2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubCatDescNull() As Boolean
            ' Lets callers test SubCatDesc before reading it.
            Return Me.IsNull(Me.tableNteCalculationUPC.SubCatDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubCatDescNull()
            ' Stores DBNull in SubCatDesc.
            Me(Me.tableNteCalculationUPC.SubCatDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCtNull() As Boolean
            ' DBNull test for Ct.
            Return Me.IsNull(Me.tableNteCalculationUPC.CtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCtNull()
            ' Stores DBNull in Ct.
            Me(Me.tableNteCalculationUPC.CtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAvgClaimedPriceNull() As Boolean
            ' DBNull test for AvgClaimedPrice.
            Return Me.IsNull(Me.tableNteCalculationUPC.AvgClaimedPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAvgClaimedPriceNull()
            ' Stores DBNull in AvgClaimedPrice.
            Me(Me.tableNteCalculationUPC.AvgClaimedPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAvgClaimedPriceStDevNull() As Boolean
            ' DBNull test for AvgClaimedPriceStDev.
            Return Me.IsNull(Me.tableNteCalculationUPC.AvgClaimedPriceStDevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAvgClaimedPriceStDevNull()
            ' Stores DBNull in AvgClaimedPriceStDev.
            Me(Me.tableNteCalculationUPC.AvgClaimedPriceStDevColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAvgClaimedPriceStDevPNull() As Boolean
            ' DBNull test for AvgClaimedPriceStDevP.
            Return Me.IsNull(Me.tableNteCalculationUPC.AvgClaimedPriceStDevPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAvgClaimedPriceStDevPNull()
            ' Stores DBNull in AvgClaimedPriceStDevP.
            Me(Me.tableNteCalculationUPC.AvgClaimedPriceStDevPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAvgPlus1Null() As Boolean
            ' DBNull test for AvgPlus1.
            Return Me.IsNull(Me.tableNteCalculationUPC.AvgPlus1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAvgPlus1Null()
            ' Stores DBNull in AvgPlus1.
            Me(Me.tableNteCalculationUPC.AvgPlus1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAvgPlus2Null() As Boolean
            ' DBNull test for AvgPlus2.
            Return Me.IsNull(Me.tableNteCalculationUPC.AvgPlus2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAvgPlus2Null()
            ' Stores DBNull in AvgPlus2.
            Me(Me.tableNteCalculationUPC.AvgPlus2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class NteDisplayRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning display table, used to reach the eight column objects.
        ''' </summary>
        Private tableNteDisplay As NteDisplayDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Valid because only NteDisplayDataTable's row factory creates this row class.
            Me.tableNteDisplay = CType(Me.Table,NteDisplayDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Display() As String
            Get
                Try 
                    ' Every column in this table is nullable, so each getter except Min guards its
                    ' cast and reports DBNull as a StrongTypingException.
                    Return CType(Me(Me.tableNteDisplay.DisplayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Display' in table 'NteDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNteDisplay.DisplayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ct() As Integer
            Get
                Try 
                    ' Ct is an Integer. Reading it when IsCtNull is True throws rather than
                    ' returning 0.
                    Return CType(Me(Me.tableNteDisplay.CtColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ct' in table 'NteDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNteDisplay.CtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Avg() As String
            Get
                Try 
                    ' Avg is stored as text, so the getter returns whatever string was assigned,
                    ' without numeric conversion.
                    Return CType(Me(Me.tableNteDisplay.AvgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Avg' in table 'NteDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNteDisplay.AvgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AvgPlus() As String
            Get
                Try 
                    ' AvgPlus is text as well, and a DBNull value throws.
                    Return CType(Me(Me.tableNteDisplay.AvgPlusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvgPlus' in table 'NteDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNteDisplay.AvgPlusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CurrentNTE() As String
            Get
                Try 
                    ' CurrentNTE is text; a DBNull value throws.
                    Return CType(Me(Me.tableNteDisplay.CurrentNTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentNTE' in table 'NteDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNteDisplay.CurrentNTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Max() As String
            Get
                Try 
                    ' Max is text. A DBNull value throws here, whereas the Min getter returns an
                    ' empty string in the same case.
                    Return CType(Me(Me.tableNteDisplay.MaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Max' in table 'NteDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNteDisplay.MaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PeerGroup() As Integer
            Get
                Try 
                    ' PeerGroup is a nullable Integer here, unlike the non-null key column of the
                    ' same name in NTEs.
                    Return CType(Me(Me.tableNteDisplay.PeerGroupColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeerGroup' in table 'NteDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNteDisplay.PeerGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Min() As String
            Get
                ' Min is handled differently from the other getters: a DBNull value returns
                ' String.Empty instead of throwing. For example, after SetMinNull, Min returns an
                ' empty string while IsMinNull returns True.
                If Me.IsMinNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableNteDisplay.MinColumn),String)
                End If
            End Get
            Set
                ' Assigning a string replaces the DBNull, after which IsMinNull returns False.
                Me(Me.tableNteDisplay.MinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisplayNull() As Boolean
            ' DBNull test for Display.
            Return Me.IsNull(Me.tableNteDisplay.DisplayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisplayNull()
            ' Stores DBNull in Display.
            Me(Me.tableNteDisplay.DisplayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCtNull() As Boolean
            ' DBNull test for Ct.
            Return Me.IsNull(Me.tableNteDisplay.CtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCtNull()
            ' Stores DBNull in Ct.
            Me(Me.tableNteDisplay.CtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAvgNull() As Boolean
            ' DBNull test for Avg.
            Return Me.IsNull(Me.tableNteDisplay.AvgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAvgNull()
            ' Stores DBNull in Avg.
            Me(Me.tableNteDisplay.AvgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAvgPlusNull() As Boolean
            ' DBNull test for AvgPlus.
            Return Me.IsNull(Me.tableNteDisplay.AvgPlusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAvgPlusNull()
            ' Stores DBNull in AvgPlus.
            Me(Me.tableNteDisplay.AvgPlusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrentNTENull() As Boolean
            ' DBNull test for CurrentNTE.
            Return Me.IsNull(Me.tableNteDisplay.CurrentNTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrentNTENull()
            ' Stores DBNull in CurrentNTE.
            Me(Me.tableNteDisplay.CurrentNTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaxNull() As Boolean
            ' DBNull test for Max; callers use it before reading Max.
            Return Me.IsNull(Me.tableNteDisplay.MaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaxNull()
            ' Stores DBNull in Max.
            Me(Me.tableNteDisplay.MaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPeerGroupNull() As Boolean
            ' DBNull test for PeerGroup.
            Return Me.IsNull(Me.tableNteDisplay.PeerGroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPeerGroupNull()
            ' Stores DBNull in PeerGroup; this is allowed because this table has no non-null
            ' columns.
            Me(Me.tableNteDisplay.PeerGroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinNull() As Boolean
            ' Distinguishes a stored DBNull in Min from an assigned empty string, since the Min
            ' getter returns an empty string in both cases.
            Return Me.IsNull(Me.tableNteDisplay.MinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinNull()
            ' Stores DBNull in Min; the Min getter then returns String.Empty.
            Me(Me.tableNteDisplay.MinColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class NTEsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning NTEs table, used to reach the seven column objects.
        ''' </summary>
        Private tableNTEs As NTEsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast holds because only NTEsDataTable's row factory builds this class.
            Me.tableNTEs = CType(Me.Table,NTEsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PeerGroup() As Integer
            Get
                ' PeerGroup is a non-null key column, read with a direct cast.
                Return CType(Me(Me.tableNTEs.PeerGroupColumn),Integer)
            End Get
            Set
                ' Changing PeerGroup on a row already in the table re-checks the PeerGroup and UPC
                ' key.
                Me(Me.tableNTEs.PeerGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UPC() As String
            Get
                ' UPC is the second key column and non-null, so no guard is needed.
                Return CType(Me(Me.tableNTEs.UPCColumn),String)
            End Get
            Set
                Me(Me.tableNTEs.UPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cat() As Integer
            Get
                ' Cat is non-null but outside the key, so it is read directly.
                Return CType(Me(Me.tableNTEs.CatColumn),Integer)
            End Get
            Set
                Me(Me.tableNTEs.CatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubCat() As Integer
            Get
                ' SubCat is non-null but outside the key, and likewise read directly.
                Return CType(Me(Me.tableNTEs.SubCatColumn),Integer)
            End Get
            Set
                Me(Me.tableNTEs.SubCatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NTECatSubcat() As Decimal
            Get
                Try 
                    ' NTECatSubcat is nullable; a DBNull value becomes a StrongTypingException
                    ' naming the NTEs table.
                    Return CType(Me(Me.tableNTEs.NTECatSubcatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NTECatSubcat' in table 'NTEs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNTEs.NTECatSubcatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NTEUpc() As Decimal
            Get
                Try 
                    ' NTEUpc is nullable and guarded the same way.
                    Return CType(Me(Me.tableNTEs.NTEUpcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NTEUpc' in table 'NTEs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNTEs.NTEUpcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Generic() As Boolean
            Get
                Try 
                    ' Generic is a nullable Boolean. Reading DBNull throws instead of returning
                    ' False, so IsGenericNull tells "absent" apart from False.
                    Return CType(Me(Me.tableNTEs.GenericColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Generic' in table 'NTEs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNTEs.GenericColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNTECatSubcatNull() As Boolean
            ' DBNull test for NTECatSubcat.
            Return Me.IsNull(Me.tableNTEs.NTECatSubcatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNTECatSubcatNull()
            ' Stores DBNull in NTECatSubcat.
            Me(Me.tableNTEs.NTECatSubcatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNTEUpcNull() As Boolean
            ' DBNull test for NTEUpc.
            Return Me.IsNull(Me.tableNTEs.NTEUpcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNTEUpcNull()
            ' Stores DBNull in NTEUpc.
            Me(Me.tableNTEs.NTEUpcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGenericNull() As Boolean
            ' DBNull test for Generic.
            Return Me.IsNull(Me.tableNTEs.GenericColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGenericNull()
            ' Stores DBNull in Generic; the getter then throws until a Boolean is assigned.
            Me(Me.tableNTEs.GenericColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class NteCalculationRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row that the event concerns, fixed at construction and exposed read-only.
        ''' </summary>
        Private eventRow As NteCalculationRow
        
        ''' <summary>
        ''' What happened to the row, taken from the base event's Action.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As NteCalculationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Both values are set once here. The class offers no setters, so handlers cannot
            ' change them.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As NteCalculationRow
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
    Public Class NteCalculationUPCRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' NteCalculationUPC row carried by the event.
        ''' </summary>
        Private eventRow As NteCalculationUPCRow
        
        ''' <summary>
        ''' Row action copied from the base event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As NteCalculationUPCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Set once; the read-only properties expose them to handlers.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As NteCalculationUPCRow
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
    Public Class NteDisplayRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' NteDisplay row carried by the event.
        ''' </summary>
        Private eventRow As NteDisplayRow
        
        ''' <summary>
        ''' Row action copied from the base event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As NteDisplayRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Set once at construction; no setters exist.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As NteDisplayRow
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
    Public Class NTEsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' NTEs row carried by the event.
        ''' </summary>
        Private eventRow As NTEsRow
        
        ''' <summary>
        ''' Row action copied from the base event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As NTEsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Row and action are fixed here and only read afterwards.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As NTEsRow
            Get
                ' Returns the row given at construction, the same object the table's override cast
                ' from the base event.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the action given at construction, matching the base event's action.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
