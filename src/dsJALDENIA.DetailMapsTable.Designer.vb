Option Strict Off
Option Explicit On

Partial Public Class dsJALDENIA
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DetailDisplayDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDetailDisplayRow( _
                    ByVal InteractionType As String,  _
                    ByVal InteractionDate As Date,  _
                    ByVal Spot1 As String,  _
                    ByVal Spot2 As String,  _
                    ByVal Spot3 As String,  _
                    ByVal Spot4 As String,  _
                    ByVal Spot5 As String,  _
                    ByVal Spot6 As String,  _
                    ByVal Spot7 As String,  _
                    ByVal Spot8 As String,  _
                    ByVal Spot9 As String,  _
                    ByVal Spot10 As String,  _
                    ByVal Spot11 As String,  _
                    ByVal Spot12 As String,  _
                    ByVal Spot13 As String,  _
                    ByVal Spot14 As String,  _
                    ByVal Spot15 As String,  _
                    ByVal Spot16 As String,  _
                    ByVal Spot17 As String,  _
                    ByVal Spot18 As String,  _
                    ByVal Spot19 As String,  _
                    ByVal Spot20 As String,  _
                    ByVal FirstDateToSpend As Date,  _
                    ByVal PAN As String,  _
                    ByVal FirstDateString As String) As DetailDisplayRow
            Dim rowDetailDisplayRow As DetailDisplayRow = CType(Me.NewRow,DetailDisplayRow)
            Dim columnValuesArray() As Object = New Object() {InteractionType, InteractionDate, Spot1, Spot2, Spot3, Spot4, Spot5, Spot6, Spot7, Spot8, Spot9, Spot10, Spot11, Spot12, Spot13, Spot14, Spot15, Spot16, Spot17, Spot18, Spot19, Spot20, FirstDateToSpend, PAN, FirstDateString}
            rowDetailDisplayRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDetailDisplayRow)
            Return rowDetailDisplayRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DetailDisplayDataTable = CType(MyBase.Clone,DetailDisplayDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DetailDisplayDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnInteractionType = MyBase.Columns("InteractionType")
            Me.columnInteractionDate = MyBase.Columns("InteractionDate")
            Me.columnSpot1 = MyBase.Columns("Spot1")
            Me.columnSpot2 = MyBase.Columns("Spot2")
            Me.columnSpot3 = MyBase.Columns("Spot3")
            Me.columnSpot4 = MyBase.Columns("Spot4")
            Me.columnSpot5 = MyBase.Columns("Spot5")
            Me.columnSpot6 = MyBase.Columns("Spot6")
            Me.columnSpot7 = MyBase.Columns("Spot7")
            Me.columnSpot8 = MyBase.Columns("Spot8")
            Me.columnSpot9 = MyBase.Columns("Spot9")
            Me.columnSpot10 = MyBase.Columns("Spot10")
            Me.columnSpot11 = MyBase.Columns("Spot11")
            Me.columnSpot12 = MyBase.Columns("Spot12")
            Me.columnSpot13 = MyBase.Columns("Spot13")
            Me.columnSpot14 = MyBase.Columns("Spot14")
            Me.columnSpot15 = MyBase.Columns("Spot15")
            Me.columnSpot16 = MyBase.Columns("Spot16")
            Me.columnSpot17 = MyBase.Columns("Spot17")
            Me.columnSpot18 = MyBase.Columns("Spot18")
            Me.columnSpot19 = MyBase.Columns("Spot19")
            Me.columnSpot20 = MyBase.Columns("Spot20")
            Me.columnFirstDateToSpend = MyBase.Columns("FirstDateToSpend")
            Me.columnPAN = MyBase.Columns("PAN")
            Me.columnFirstDateString = MyBase.Columns("FirstDateString")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnInteractionType = New Global.System.Data.DataColumn("InteractionType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInteractionType)
            Me.columnInteractionDate = New Global.System.Data.DataColumn("InteractionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInteractionDate)
            Me.columnSpot1 = New Global.System.Data.DataColumn("Spot1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpot1)
            Me.columnSpot2 = New Global.System.Data.DataColumn("Spot2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpot2)
            Me.columnSpot3 = New Global.System.Data.DataColumn("Spot3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpot3)
            Me.columnSpot4 = New Global.System.Data.DataColumn("Spot4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpot4)
            Me.columnSpot5 = New Global.System.Data.DataColumn("Spot5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpot5)
            Me.columnSpot6 = New Global.System.Data.DataColumn("Spot6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpot6)
            Me.columnSpot7 = New Global.System.Data.DataColumn("Spot7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpot7)
            Me.columnSpot8 = New Global.System.Data.DataColumn("Spot8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpot8)
            Me.columnSpot9 = New Global.System.Data.DataColumn("Spot9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpot9)
            Me.columnSpot10 = New Global.System.Data.DataColumn("Spot10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpot10)
            Me.columnSpot11 = New Global.System.Data.DataColumn("Spot11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpot11)
            Me.columnSpot12 = New Global.System.Data.DataColumn("Spot12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpot12)
            Me.columnSpot13 = New Global.System.Data.DataColumn("Spot13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpot13)
            Me.columnSpot14 = New Global.System.Data.DataColumn("Spot14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpot14)
            Me.columnSpot15 = New Global.System.Data.DataColumn("Spot15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpot15)
            Me.columnSpot16 = New Global.System.Data.DataColumn("Spot16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpot16)
            Me.columnSpot17 = New Global.System.Data.DataColumn("Spot17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpot17)
            Me.columnSpot18 = New Global.System.Data.DataColumn("Spot18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpot18)
            Me.columnSpot19 = New Global.System.Data.DataColumn("Spot19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpot19)
            Me.columnSpot20 = New Global.System.Data.DataColumn("Spot20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpot20)
            Me.columnFirstDateToSpend = New Global.System.Data.DataColumn("FirstDateToSpend", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstDateToSpend)
            Me.columnPAN = New Global.System.Data.DataColumn("PAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAN)
            Me.columnFirstDateString = New Global.System.Data.DataColumn("FirstDateString", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstDateString)
            Me.columnSpot1.DefaultValue = CType("0.00",String)
            Me.columnSpot2.DefaultValue = CType("0.00",String)
            Me.columnSpot3.DefaultValue = CType("0.00",String)
            Me.columnSpot4.DefaultValue = CType("0.00",String)
            Me.columnSpot5.DefaultValue = CType("0.00",String)
            Me.columnSpot6.DefaultValue = CType("0.00",String)
            Me.columnSpot7.DefaultValue = CType("0.00",String)
            Me.columnSpot8.DefaultValue = CType("0.00",String)
            Me.columnSpot9.DefaultValue = CType("0.00",String)
            Me.columnSpot10.DefaultValue = CType("0.00",String)
            Me.columnSpot11.DefaultValue = CType("0.00",String)
            Me.columnSpot12.DefaultValue = CType("0.00",String)
            Me.columnSpot13.DefaultValue = CType("0.00",String)
            Me.columnSpot14.DefaultValue = CType("0.00",String)
            Me.columnSpot15.DefaultValue = CType("0.00",String)
            Me.columnSpot16.DefaultValue = CType("0.00",String)
            Me.columnSpot17.DefaultValue = CType("0.00",String)
            Me.columnSpot18.DefaultValue = CType("0.00",String)
            Me.columnSpot19.DefaultValue = CType("0.00",String)
            Me.columnSpot20.DefaultValue = CType("0.00",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDetailDisplayRow() As DetailDisplayRow
            Return CType(Me.NewRow,DetailDisplayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DetailDisplayRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DetailDisplayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DetailDisplayRowChangedEvent) Is Nothing) Then
                RaiseEvent DetailDisplayRowChanged(Me, New DetailDisplayRowChangeEvent(CType(e.Row,DetailDisplayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DetailDisplayRowChangingEvent) Is Nothing) Then
                RaiseEvent DetailDisplayRowChanging(Me, New DetailDisplayRowChangeEvent(CType(e.Row,DetailDisplayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DetailDisplayRowDeletedEvent) Is Nothing) Then
                RaiseEvent DetailDisplayRowDeleted(Me, New DetailDisplayRowChangeEvent(CType(e.Row,DetailDisplayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DetailDisplayRowDeletingEvent) Is Nothing) Then
                RaiseEvent DetailDisplayRowDeleting(Me, New DetailDisplayRowChangeEvent(CType(e.Row,DetailDisplayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDetailDisplayRow(ByVal row As DetailDisplayRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsJALDENIA = New dsJALDENIA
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
            attribute2.FixedValue = "DetailDisplayDataTable"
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
        
        Private Sub DetailDisplayDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.Spot11Column.ColumnName) Then
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DetailMapsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCatSubcat As Global.System.Data.DataColumn
        
        Private columnSpot As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DetailMaps"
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
        Public ReadOnly Property CatSubcatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCatSubcat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpot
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DetailMapsRow
            Get
                Return CType(Me.Rows(index),DetailMapsRow)
            End Get
        End Property
        
        Public Event DetailMapsRowChanging As DetailMapsRowChangeEventHandler
        
        Public Event DetailMapsRowChanged As DetailMapsRowChangeEventHandler
        
        Public Event DetailMapsRowDeleting As DetailMapsRowChangeEventHandler
        
        Public Event DetailMapsRowDeleted As DetailMapsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDetailMapsRow(ByVal row As DetailMapsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDetailMapsRow(ByVal CatSubcat As String, ByVal Spot As Integer) As DetailMapsRow
            Dim rowDetailMapsRow As DetailMapsRow = CType(Me.NewRow,DetailMapsRow)
            Dim columnValuesArray() As Object = New Object() {CatSubcat, Spot}
            rowDetailMapsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDetailMapsRow)
            Return rowDetailMapsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCatSubcat(ByVal CatSubcat As String) As DetailMapsRow
            Return CType(Me.Rows.Find(New Object() {CatSubcat}),DetailMapsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DetailMapsDataTable = CType(MyBase.Clone,DetailMapsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DetailMapsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCatSubcat = MyBase.Columns("CatSubcat")
            Me.columnSpot = MyBase.Columns("Spot")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCatSubcat = New Global.System.Data.DataColumn("CatSubcat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCatSubcat)
            Me.columnSpot = New Global.System.Data.DataColumn("Spot", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpot)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DetailMapsKey1", New Global.System.Data.DataColumn() {Me.columnCatSubcat}, true))
            Me.columnCatSubcat.AllowDBNull = false
            Me.columnCatSubcat.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDetailMapsRow() As DetailMapsRow
            Return CType(Me.NewRow,DetailMapsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DetailMapsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DetailMapsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DetailMapsRowChangedEvent) Is Nothing) Then
                RaiseEvent DetailMapsRowChanged(Me, New DetailMapsRowChangeEvent(CType(e.Row,DetailMapsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DetailMapsRowChangingEvent) Is Nothing) Then
                RaiseEvent DetailMapsRowChanging(Me, New DetailMapsRowChangeEvent(CType(e.Row,DetailMapsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DetailMapsRowDeletedEvent) Is Nothing) Then
                RaiseEvent DetailMapsRowDeleted(Me, New DetailMapsRowChangeEvent(CType(e.Row,DetailMapsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DetailMapsRowDeletingEvent) Is Nothing) Then
                RaiseEvent DetailMapsRowDeleting(Me, New DetailMapsRowChangeEvent(CType(e.Row,DetailMapsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDetailMapsRow(ByVal row As DetailMapsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsJALDENIA = New dsJALDENIA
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
            attribute2.FixedValue = "DetailMapsDataTable"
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
    Partial Public Class CatSubcatDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCat As Global.System.Data.DataColumn
        
        Private columnSubCat As Global.System.Data.DataColumn
        
        Private columnCatDesc As Global.System.Data.DataColumn
        
        Private columnSubCatDesc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CatSubcat"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event CatSubcatRowChanging As CatSubcatRowChangeEventHandler
        
        Public Event CatSubcatRowChanged As CatSubcatRowChangeEventHandler
        
        Public Event CatSubcatRowDeleting As CatSubcatRowChangeEventHandler
        
        Public Event CatSubcatRowDeleted As CatSubcatRowChangeEventHandler
        
    End Class
    
End Class
