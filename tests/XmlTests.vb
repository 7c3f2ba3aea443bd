' Every DataSet written and read as XML, through XmlSerializer, and cloned.
Public Class XmlTests

    ''' <summary>
    ''' The theory runs once for each dataset type listed here.
    ''' </summary>
    Public Shared ReadOnly Property DataSets As TheoryData(Of Type)
        Get
            Return New TheoryData(Of Type) From {GetType(dsCRIS), GetType(dsTasks), GetType(dsClaims), GetType(dsHot), GetType(dsJALDENIA), GetType(dsNTE), GetType(dsSettle), GetType(dsUpcCatSubcat), GetType(dsVendor), GetType(dsAddress)}
        End Get
    End Property

    ' One row in every table, each column given a value of its type.
    Private Shared Function Filled(ByVal type As Type) As DataSet
        Dim ds As DataSet = CType(Activator.CreateInstance(type), DataSet)
        For Each table As DataTable In ds.Tables
            Dim row As DataRow = table.NewRow()
            For Each column As DataColumn In table.Columns
                ' Strings get "7", dates a fixed date and Booleans True. Every other type gets 7
                ' converted to it, for example 7D for Decimal or 7S for Short.
                Select Case column.DataType
                    Case GetType(String) : row(column) = "7"
                    Case GetType(Date) : row(column) = New Date(2024, 3, 1)
                    Case GetType(Boolean) : row(column) = True
                    Case Else : row(column) = Convert.ChangeType(7, column.DataType)
                End Select
            Next
            table.Rows.Add(row)
        Next
        Return ds
    End Function

    ' The copy holds a table of the same typed class under each name, and its typed properties
    ' point at those tables.
    Private Shared Sub AssertTypedTables(ByVal expected As DataSet, ByVal actual As DataSet)
        Assert.IsType(expected.GetType(), actual)
        Assert.Equal(expected.Tables.Count, actual.Tables.Count)
        For Each table As DataTable In expected.Tables
            Assert.IsType(table.GetType(), actual.Tables(table.TableName))
        Next
        ' Every public property typed as a DataTable must, on the copy, return the very table
        ' stored under the same name, which proves the typed properties were rebound.
        For Each typedTable In expected.GetType().GetProperties().Where(Function(p) GetType(DataTable).IsAssignableFrom(p.PropertyType))
            Assert.Same(actual.Tables(CType(typedTable.GetValue(expected), DataTable).TableName), typedTable.GetValue(actual))
        Next
    End Sub

    Private Shared Sub AssertSameTypedContent(ByVal expected As DataSet, ByVal actual As DataSet)
        AssertTypedTables(expected, actual)
        For Each table As DataTable In expected.Tables
            Dim copy As DataTable = actual.Tables(table.TableName)
            Assert.Equal(1, copy.Rows.Count)
            Assert.IsType(table.Rows(0).GetType(), copy.Rows(0))
            ' ItemArray compares every value in column order, so a lost or retyped column fails
            ' here.
            Assert.Equal(table.Rows(0).ItemArray, copy.Rows(0).ItemArray)
        Next
    End Sub

    <Theory, MemberData(NameOf(DataSets))>
    Public Sub DataSetRoundTripsAsXmlAndKeepsItsTypedTables(ByVal type As Type)
        Dim ds As DataSet = Filled(type)

        Dim xml As New StringWriter()
        ds.WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim read As DataSet = CType(Activator.CreateInstance(type), DataSet)
        read.ReadXml(New StringReader(xml.ToString()))
        AssertSameTypedContent(ds, read)

        Dim serializer As New Xml.Serialization.XmlSerializer(type)
        Dim stream As New MemoryStream()
        serializer.Serialize(stream, ds)
        ' The stream is rewound to the start so Deserialize reads what Serialize just wrote.
        stream.Position = 0
        AssertSameTypedContent(ds, CType(serializer.Deserialize(stream), DataSet))

        Dim schemas As New Xml.Schema.XmlSchemaSet()
        Dim provider As Reflection.MethodInfo = type.GetMethod("GetTypedDataSetSchema")
        provider.Invoke(Nothing, {schemas})
        ' The second call on the same set must not add a second schema, so the count stays at 1.
        provider.Invoke(Nothing, {schemas})
        Assert.Equal(1, schemas.Count)

        ' Clone copies only the structure and no rows, so only the typed tables are compared.
        AssertTypedTables(ds, ds.Clone())
    End Sub

End Class
