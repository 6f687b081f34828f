Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Serialization

Public Class excelDataSetTests

    ''' <summary>
    ''' Builds one root row and two children linked to it, shared by the serialization tests below.
    ''' </summary>
    Private Shared Function Sample() As excelDataSet
        Dim ds As New excelDataSet()
        ' Passing Nothing as the parent leaves DataColumn2 null, so this row has no parent.
        Dim parent = ds.DataTable2.AddDataTable2Row("p", Nothing, "root")
        ds.DataTable2.AddDataTable2Row("c1", parent, "x")
        ds.DataTable2.AddDataTable2Row("c2", parent, "y")
        Return ds
    End Function

    ''' <summary>
    ''' Checks child order, the child-to-parent link by index, and a plain column value, so any lost
    ''' row, value or relation fails.
    ''' </summary>
    Private Shared Sub AssertSample(ds As excelDataSet)
        Dim parent = ds.DataTable2(0)
        Assert.Equal({"c1", "c2"}, parent.GetDataTable2Rows().Select(Function(r) r.DataColumn1))
        Assert.Same(parent, ds.DataTable2(2).DataTable2RowParent)
        Assert.Equal("y", ds.DataTable2(2).DataColumn3)
    End Sub

    <Fact>
    Public Sub ParentWithTwoChildren()
        Dim table = New excelDataSet().DataTable2
        Dim parent = table.AddDataTable2Row("p", Nothing, "root")
        Dim first = table.AddDataTable2Row("c1", parent, "x")
        ' The row is added with no parent, then linked after it is already in the table.
        Dim second = table.NewDataTable2Row()
        second.DataColumn1 = "c2"
        table.AddDataTable2Row(second)
        second.DataTable2RowParent = parent

        ' Linking a child copies the parent's DataColumn1 into the child's DataColumn2, which is
        ' how the relation matches rows.
        Assert.Equal("p", first.DataColumn2)
        Assert.Same(parent, first.DataTable2RowParent)
        Assert.Equal({first, second}, parent.GetDataTable2Rows())
        Assert.Null(parent.DataTable2RowParent)

        ' Removing a child drops it from the parent's child list.
        table.RemoveDataTable2Row(first)
        Assert.Equal({second}, parent.GetDataTable2Rows())
    End Sub

    <Fact>
    Public Sub NullColumnThrowsStrongTypingException()
        Dim row = New excelDataSet().DataTable2.AddDataTable2Row("a", Nothing, "c")
        Assert.True(row.IsDataColumn2Null())
        ' Reading a null typed column throws rather than returning Nothing; IsDataColumn2Null is
        ' the way to test first.
        Assert.Throws(Of StrongTypingException)(Function() row.DataColumn2)

        row.SetDataColumn3Null()
        Assert.True(row.IsDataColumn3Null())
        Assert.False(row.IsDataColumn1Null())
    End Sub

    <Fact>
    Public Sub TypedRowEvents()
        Dim table = New excelDataSet().DataTable2
        Dim seen As New List(Of String)
        AddHandler table.DataTable2RowChanging, Sub(s, e) seen.Add("Changing " & e.Action.ToString())
        AddHandler table.DataTable2RowChanged, Sub(s, e) seen.Add("Changed " & e.Row.DataColumn1)
        AddHandler table.DataTable2RowDeleting, Sub(s, e) seen.Add("Deleting " & e.Row.DataColumn1)
        AddHandler table.DataTable2RowDeleted, Sub(s, e) seen.Add("Deleted " & e.Action.ToString())

        ' Adding fires Changing and Changed; deleting fires Deleting and Deleted, in that order.
        table.AddDataTable2Row("a", Nothing, Nothing).Delete()

        Assert.Equal({"Changing Add", "Changed a", "Deleting a", "Deleted Delete"}, seen)
    End Sub

    <Fact>
    Public Sub XmlSerializerKeepsRowsAndRelation()
        Dim serializer As New XmlSerializer(GetType(excelDataSet))
        Dim stream As New MemoryStream()
        serializer.Serialize(stream, Sample())
        stream.Position = 0

        AssertSample(CType(serializer.Deserialize(stream), excelDataSet))
    End Sub

    <Fact>
    Public Sub WriteXmlAndReadXmlKeepRowsAndRelation()
        Dim stream As New MemoryStream()
        ' WriteSchema embeds the schema next to the rows before ReadXml loads them into a fresh
        ' typed set.
        Sample().WriteXml(stream, XmlWriteMode.WriteSchema)
        stream.Position = 0
        Dim ds As New excelDataSet()
        ds.ReadXml(stream)

        AssertSample(ds)
    End Sub

    ''' <summary>
    ''' Covers XML remoting with and without schema, and binary remoting with schema.
    ''' </summary>
    <Theory>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.IncludeSchema)>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.ExcludeSchema)>
    <InlineData(SerializationFormat.Binary, SchemaSerializationMode.IncludeSchema)>
    Public Sub BinarySerializationKeepsRowsAndRelation(format As SerializationFormat, mode As SchemaSerializationMode)
        Dim ds = Sample()
        ds.RemotingFormat = format
        ds.SchemaSerializationMode = mode
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        ' The stream carries the data set's RemotingFormat and SchemaSerializationMode settings.
        formatter.Serialize(stream, ds)
        stream.Position = 0

        AssertSample(CType(formatter.Deserialize(stream), excelDataSet))
    End Sub

    <Fact>
    Public Sub CloneKeepsTypedTableAndRelation()
        Dim ds = Sample()
        ' Clone must carry this mode over along with the table and relation.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema

        Dim clone = CType(ds.Clone(), excelDataSet)
        ' Clone copies structure only, so the cloned table has no rows.
        Assert.Equal(0, clone.DataTable2.Count)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)
        ' Copy carries both rows and the parent links.
        AssertSample(CType(ds.Copy(), excelDataSet))
    End Sub

End Class
