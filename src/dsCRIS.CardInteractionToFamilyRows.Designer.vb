Partial Public Class dsCRIS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CatSubcatDataTable
        Inherits Global.System.Data.TypedTableBase(Of CatSubcatRow)
        
        Public Event CatSubcatRowChanging As CatSubcatRowChangeEventHandler
        
        Public Event CatSubcatRowChanged As CatSubcatRowChangeEventHandler
        
        Public Event CatSubcatRowDeleting As CatSubcatRowChangeEventHandler
        
        Public Event CatSubcatRowDeleted As CatSubcatRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCatSubcatRow(ByVal row As CatSubcatRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCatSubcatRow(ByVal Cat As Integer, ByVal Subcat As Integer, ByVal CatDesc As String, ByVal SubcatDesc As String, ByVal UOM As String) As CatSubcatRow
            Dim rowCatSubcatRow As CatSubcatRow = CType(Me.NewRow,CatSubcatRow)
            ' The values must follow the column order set in InitClass. A duplicate Cat and Subcat
            ' pair makes Rows.Add throw, and the row is then not in the table.
            Dim columnValuesArray() As Object = New Object() {Cat, Subcat, CatDesc, SubcatDesc, UOM}
            rowCatSubcatRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCatSubcatRow)
            Return rowCatSubcatRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCatSubcat(ByVal Cat As Integer, ByVal Subcat As Integer) As CatSubcatRow
            ' Key values go in primary key order, Cat then Subcat. Returns Nothing when no row has
            ' that pair.
            Return CType(Me.Rows.Find(New Object() {Cat, Subcat}),CatSubcatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base clone builds the copy through CreateInstance and copies the columns.
            ' InitVars then rebinds the column fields by name to the copy's own columns.
            Dim cln As CatSubcatDataTable = CType(MyBase.Clone,CatSubcatDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CatSubcatDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCat = MyBase.Columns("Cat")
            Me.columnSubcat = MyBase.Columns("Subcat")
            Me.columnCatDesc = MyBase.Columns("CatDesc")
            Me.columnSubcatDesc = MyBase.Columns("SubcatDesc")
            Me.columnUOM = MyBase.Columns("UOM")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Columns are added in the order Cat, Subcat, CatDesc, SubcatDesc, UOM.
            ' AddCatSubcatRow fills ItemArray in this same order, so reordering them here would
            ' put values in the wrong columns.
            Me.columnCat = New Global.System.Data.DataColumn("Cat", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCat)
            Me.columnSubcat = New Global.System.Data.DataColumn("Subcat", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubcat)
            Me.columnCatDesc = New Global.System.Data.DataColumn("CatDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCatDesc)
            Me.columnSubcatDesc = New Global.System.Data.DataColumn("SubcatDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubcatDesc)
            Me.columnUOM = New Global.System.Data.DataColumn("UOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM)
            ' The last argument marks this constraint as the primary key. Rows.Find in
            ' FindByCatSubcat needs a primary key, and adding a second row with the same Cat and
            ' Subcat raises a ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCat, Me.columnSubcat}, true))
            ' Both key columns reject DBNull, so a row cannot be added until Cat and Subcat are
            ' set.
            Me.columnCat.AllowDBNull = false
            Me.columnSubcat.AllowDBNull = false
            ' Strings longer than the limit are rejected when assigned. For example, a
            ' 51-character CatDesc or an 11-character UOM throws instead of being cut short.
            Me.columnCatDesc.MaxLength = 50
            Me.columnSubcatDesc.MaxLength = 100
            Me.columnUOM.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCatSubcatRow() As CatSubcatRow
            ' The row is detached until it is added with AddCatSubcatRow. Key columns must be set
            ' first because they reject DBNull.
            Return CType(Me.NewRow,CatSubcatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This is how every row in this table becomes a CatSubcatRow, which the casts in the
            ' row events and in FindByCatSubcat rely on.
            Return New CatSubcatRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CatSubcatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first. The typed event is raised only when it has subscribers,
            ' and it wraps the row cast to CatSubcatRow with the same action.
            MyBase.OnRowChanged(e)
            If (Not (Me.CatSubcatRowChangedEvent) Is Nothing) Then
                RaiseEvent CatSubcatRowChanged(Me, New CatSubcatRowChangeEvent(CType(e.Row,CatSubcatRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CatSubcatRowChangingEvent) Is Nothing) Then
                RaiseEvent CatSubcatRowChanging(Me, New CatSubcatRowChangeEvent(CType(e.Row,CatSubcatRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CatSubcatRowDeletedEvent) Is Nothing) Then
                RaiseEvent CatSubcatRowDeleted(Me, New CatSubcatRowChangeEvent(CType(e.Row,CatSubcatRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the row is marked deleted, so handlers still see its values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.CatSubcatRowDeletingEvent) Is Nothing) Then
                RaiseEvent CatSubcatRowDeleting(Me, New CatSubcatRowChangeEvent(CType(e.Row,CatSubcatRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCatSubcatRow(ByVal row As CatSubcatRow)
            ' Removes the row outright rather than marking it deleted, so no deleted row remains
            ' to be sent back to a data source.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the schema type that describes this table when it is serialized on its own.
            ' The dataset's full schema is added to xs only if an identical copy is not already
            ' there.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCRIS = New dsCRIS()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Any number of XML Schema elements may come first, so an inline schema can travel
            ' with the data. Lax processing validates them only when a matching definition is
            ' known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Exactly one diffgram element is required, which carries the row data together with
            ' its row states.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The namespace and table type name are fixed attributes, so a reader can find this
            ' typed table inside the dataset's schema.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CatSubcatDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' xs may already hold schemas under the same target namespace. Each one is written out
            ' and compared byte for byte with this dataset's schema, so the same schema is never
            ' added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied for each candidate, so its length reflects only the schema
                        ' being compared now.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot be identical, which skips the byte
                        ' loop for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first differing byte or
                            ' at the end. Both streams have the same length, so reaching the end
                            ' of s1 means every byte matched.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' An identical schema is already in xs, so the type is returned
                                ' without adding a duplicate.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed even when writing or reading a schema throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema in xs matched, including when xs had nothing under this
            ' namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CardInteractionRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed row for card activity at a clinic. FamilyID, ClinicID and ClinicName may be
        ''' DBNull. The other getters cast directly, so a DBNull there surfaces as an
        ''' InvalidCastException rather than a StrongTypingException.
        ''' </summary>
        Private tableCardInteraction As CardInteractionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cached once, so each accessor reaches its column object without
            ' looking it up by name.
            Me.tableCardInteraction = CType(Me.Table,CardInteractionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FamilyID() As Long
            Get
                Try 
                    ' DBNull cannot be cast to Long, so the cast fails and is rethrown with the
                    ' column name. Check IsFamilyIDNull before reading.
                    Return CType(Me(Me.tableCardInteraction.FamilyIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FamilyID' in table 'CardInteraction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardInteraction.FamilyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAN() As String
            Get
                Return CType(Me(Me.tableCardInteraction.PANColumn),String)
            End Get
            Set
                Me(Me.tableCardInteraction.PANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InteractionDate() As Date
            Get
                Return CType(Me(Me.tableCardInteraction.InteractionDateColumn),Date)
            End Get
            Set
                Me(Me.tableCardInteraction.InteractionDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClinicID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCardInteraction.ClinicIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClinicID' in table 'CardInteraction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardInteraction.ClinicIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClinicName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCardInteraction.ClinicNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClinicName' in table 'CardInteraction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardInteraction.ClinicNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CardReaderID() As Integer
            Get
                Return CType(Me(Me.tableCardInteraction.CardReaderIDColumn),Integer)
            End Get
            Set
                Me(Me.tableCardInteraction.CardReaderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Username() As String
            Get
                Return CType(Me(Me.tableCardInteraction.UsernameColumn),String)
            End Get
            Set
                Me(Me.tableCardInteraction.UsernameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InteractionType() As Integer
            Get
                Return CType(Me(Me.tableCardInteraction.InteractionTypeColumn),Integer)
            End Get
            Set
                Me(Me.tableCardInteraction.InteractionTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFamilyIDNull() As Boolean
            Return Me.IsNull(Me.tableCardInteraction.FamilyIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFamilyIDNull()
            ' Stores DBNull, which is the only way to clear a value-type column through this row.
            Me(Me.tableCardInteraction.FamilyIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClinicIDNull() As Boolean
            Return Me.IsNull(Me.tableCardInteraction.ClinicIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClinicIDNull()
            Me(Me.tableCardInteraction.ClinicIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClinicNameNull() As Boolean
            Return Me.IsNull(Me.tableCardInteraction.ClinicNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClinicNameNull()
            Me(Me.tableCardInteraction.ClinicNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class IssuanceRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed row for a benefit issuance. Only UniqueID and InteractionType have null checks.
        ''' FirstDateToSpend and LastDateToSpend are read as Date with no null handling.
        ''' </summary>
        Private tableIssuance As IssuanceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIssuance = CType(Me.Table,IssuanceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FamilyID() As Long
            Get
                Return CType(Me(Me.tableIssuance.FamilyIDColumn),Long)
            End Get
            Set
                Me(Me.tableIssuance.FamilyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAN() As String
            Get
                Return CType(Me(Me.tableIssuance.PANColumn),String)
            End Get
            Set
                Me(Me.tableIssuance.PANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InteractionDate() As Date
            Get
                Return CType(Me(Me.tableIssuance.InteractionDateColumn),Date)
            End Get
            Set
                Me(Me.tableIssuance.InteractionDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirstDateToSpend() As Date
            Get
                Return CType(Me(Me.tableIssuance.FirstDateToSpendColumn),Date)
            End Get
            Set
                Me(Me.tableIssuance.FirstDateToSpendColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastDateToSpend() As Date
            Get
                Return CType(Me(Me.tableIssuance.LastDateToSpendColumn),Date)
            End Get
            Set
                Me(Me.tableIssuance.LastDateToSpendColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UniqueID() As String
            Get
                Try 
                    ' Throws StrongTypingException when UniqueID is DBNull. Use IsUniqueIDNull to
                    ' test it first.
                    Return CType(Me(Me.tableIssuance.UniqueIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UniqueID' in table 'Issuance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIssuance.UniqueIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InteractionType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIssuance.InteractionTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InteractionType' in table 'Issuance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIssuance.InteractionTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUniqueIDNull() As Boolean
            Return Me.IsNull(Me.tableIssuance.UniqueIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUniqueIDNull()
            Me(Me.tableIssuance.UniqueIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInteractionTypeNull() As Boolean
            Return Me.IsNull(Me.tableIssuance.InteractionTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInteractionTypeNull()
            Me(Me.tableIssuance.InteractionTypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class IssuanceDetailRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed row for one line item of an issuance: a Cat and SubCat pair with a Decimal
        ''' quantity. No getter here has a null check, so reading an unset column throws
        ''' InvalidCastException.
        ''' </summary>
        Private tableIssuanceDetail As IssuanceDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIssuanceDetail = CType(Me.Table,IssuanceDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FamilyID() As Long
            Get
                Return CType(Me(Me.tableIssuanceDetail.FamilyIDColumn),Long)
            End Get
            Set
                Me(Me.tableIssuanceDetail.FamilyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAN() As String
            Get
                Return CType(Me(Me.tableIssuanceDetail.PANColumn),String)
            End Get
            Set
                Me(Me.tableIssuanceDetail.PANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InteractionDate() As Date
            Get
                Return CType(Me(Me.tableIssuanceDetail.InteractionDateColumn),Date)
            End Get
            Set
                Me(Me.tableIssuanceDetail.InteractionDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirstDateToSpend() As Date
            Get
                Return CType(Me(Me.tableIssuanceDetail.FirstDateToSpendColumn),Date)
            End Get
            Set
                Me(Me.tableIssuanceDetail.FirstDateToSpendColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cat() As Integer
            Get
                Return CType(Me(Me.tableIssuanceDetail.CatColumn),Integer)
            End Get
            Set
                Me(Me.tableIssuanceDetail.CatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubCat() As Integer
            Get
                Return CType(Me(Me.tableIssuanceDetail.SubCatColumn),Integer)
            End Get
            Set
                Me(Me.tableIssuanceDetail.SubCatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantity() As Decimal
            Get
                ' Quantity is Decimal, so fractional amounts are kept exactly rather than rounded
                ' as binary floating point would.
                Return CType(Me(Me.tableIssuanceDetail.QuantityColumn),Decimal)
            End Get
            Set
                Me(Me.tableIssuanceDetail.QuantityColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FamilyRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed row for a household and its head-of-household details. The name getters never
        ''' throw on DBNull, but FamilyID and HOHDOB do.
        ''' </summary>
        Private tableFamily As FamilyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFamily = CType(Me.Table,FamilyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FamilyID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFamily.FamilyIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FamilyID' in table 'Family' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamily.FamilyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HOHFirstName() As String
            Get
                ' A DBNull name reads as String.Empty. An unset name and an empty name therefore
                ' look the same through this property, and only IsHOHFirstNameNull tells them
                ' apart.
                If Me.IsHOHFirstNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableFamily.HOHFirstNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tableFamily.HOHFirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HOHLastName() As String
            Get
                If Me.IsHOHLastNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableFamily.HOHLastNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tableFamily.HOHLastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HOHMiddleName() As String
            Get
                If Me.IsHOHMiddleNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableFamily.HOHMiddleNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tableFamily.HOHMiddleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HOHDOB() As Date
            Get
                Try 
                    ' Throws StrongTypingException when the date of birth is DBNull. Check
                    ' IsHOHDOBNull first.
                    Return CType(Me(Me.tableFamily.HOHDOBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HOHDOB' in table 'Family' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamily.HOHDOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFamilyIDNull() As Boolean
            Return Me.IsNull(Me.tableFamily.FamilyIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFamilyIDNull()
            Me(Me.tableFamily.FamilyIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHOHFirstNameNull() As Boolean
            Return Me.IsNull(Me.tableFamily.HOHFirstNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHOHFirstNameNull()
            Me(Me.tableFamily.HOHFirstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHOHLastNameNull() As Boolean
            Return Me.IsNull(Me.tableFamily.HOHLastNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHOHLastNameNull()
            Me(Me.tableFamily.HOHLastNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHOHMiddleNameNull() As Boolean
            Return Me.IsNull(Me.tableFamily.HOHMiddleNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHOHMiddleNameNull()
            Me(Me.tableFamily.HOHMiddleNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHOHDOBNull() As Boolean
            Return Me.IsNull(Me.tableFamily.HOHDOBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHOHDOBNull()
            Me(Me.tableFamily.HOHDOBColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ParticipantRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableParticipant = CType(Me.Table,ParticipantDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FamilyID() As Long
            Get
                Return CType(Me(Me.tableParticipant.FamilyIDColumn),Long)
            End Get
            Set
                Me(Me.tableParticipant.FamilyIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
