Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports Xunit

''' <summary>
''' Tests of the typed set bcchuan that reach all 22 columns by name through CallByName, so a
''' renamed or reordered column or typed member fails the loops below, not just the few members
''' named in the code.
''' </summary>
Public Class bcchuanTests
    ''' <summary>
    ''' Column names in table order: cot1, cot2, then c3 through c22 from Range(3, 20), which makes
    ''' 22 in all, so index i is column i; for example Names(0) is cot1 and Names(21) is c22.
    ''' </summary>
    Private Shared ReadOnly Names() As String = New String() {"cot1", "cot2"}.Concat(Enumerable.Range(3, 20).Select(Function(i) "c" & i)).ToArray()

    ' A report's data: one row of 22 values through AddDataTable1Row, one row with only cot1 through NewDataTable1Row.
    Private Shared Function Filled() As bcchuan
        Dim ds As New bcchuan()
        ' The 22-argument overload fills the columns in order, so column i gets "v" & (i + 1),
        ' which is the value AssertFilled expects.
        ds.DataTable1.AddDataTable1Row("v1", "v2", "v3", "v4", "v5", "v6", "v7", "v8", "v9", "v10", "v11", "v12", "v13", "v14", "v15", "v16", "v17", "v18", "v19", "v20", "v21", "v22")
        ' The new row stays detached until it is added, and only cot1 is set, so its other 21
        ' cells stay DBNull.
        Dim row As bcchuan.DataTable1Row = ds.DataTable1.NewDataTable1Row()
        row.cot1 = "Binh"
        ds.DataTable1.AddDataTable1Row(row)
        Return ds
    End Function

    Private Shared Sub AssertFilled(ds As bcchuan)
        ' Assert.Same, not Equal: the typed property must point at the very table held in Tables,
        ' which a copy, load or round trip could break by rebuilding the collection without
        ' rebinding the property.
        Assert.Same(ds.Tables("DataTable1"), ds.DataTable1)
        Assert.Equal(2, ds.DataTable1.Count)
        For i As Integer = 0 To 21
            ' Reads each typed property by its name; for example, i = 2 reads c3 and expects v3.
            Assert.Equal("v" & (i + 1), CStr(CallByName(ds.DataTable1(0), Names(i), CallType.Get)))
        Next
        Assert.Equal("Binh", ds.DataTable1(1).cot1)
        Assert.True(ds.DataTable1(1).Isc22Null())
    End Sub

    <Fact>
    Public Sub FillsTheReportTable()
        Dim ds As bcchuan = Filled()
        AssertFilled(ds)
        Dim t As bcchuan.DataTable1DataTable = ds.DataTable1
        For i As Integer = 0 To 21
            Assert.Equal(Names(i), t.Columns(i).ColumnName)
            ' Each typed column property, such as c22Column, must return the very column object
            ' found at that index.
            Assert.Same(t.Columns(i), CallByName(t, Names(i) & "Column", CallType.Get))
            ' Writes through the typed property and reads back by index; for example, c5 is index
            ' 4 and gets s4, which proves each setter writes its own column.
            CallByName(t(1), Names(i), CallType.Let, "s" & i)
            Assert.Equal("s" & i, CStr(t(1)(i)))
        Next
    End Sub

    <Fact>
    Public Sub EmptyCellsAreDBNull()
        Dim t As New bcchuan.DataTable1DataTable()
        Dim row As bcchuan.DataTable1Row = t.NewDataTable1Row()
        t.AddDataTable1Row(row)
        For Each name As String In Names
            Assert.True(CBool(CallByName(row, "Is" & name & "Null", CallType.Method)))
            ' On a DBNull cell, the typed getter throws StrongTypingException with the column name
            ' in quotes.
            Dim ex = Assert.Throws(Of StrongTypingException)(Sub() CallByName(row, name, CallType.Get))
            Assert.Contains("'" & name & "'", ex.Message)
            CallByName(row, name, CallType.Let, "x")
            Assert.False(CBool(CallByName(row, "Is" & name & "Null", CallType.Method)))
            ' SetXNull puts DBNull back, which the untyped IsNull sees by column name.
            CallByName(row, "Set" & name & "Null", CallType.Method)
            Assert.True(row.IsNull(name))
        Next
    End Sub

    <Fact>
    Public Sub RemovingARowRaisesTypedEvents()
        Dim t As New bcchuan.DataTable1DataTable()
        Dim row As bcchuan.DataTable1Row = t.NewDataTable1Row()
        Dim seen As New List(Of String)
        ' Builds one handler per event; each checks that the event's row is the test row and logs
        ' the event name with its action.
        Dim record = Function(name As String) New bcchuan.DataTable1RowChangeEventHandler(
            Sub(sender, e)
                Assert.Same(row, e.Row)
                seen.Add(name & " " & e.Action.ToString())
            End Sub)
        AddHandler t.DataTable1RowChanging, record("Changing")
        AddHandler t.DataTable1RowChanged, record("Changed")
        AddHandler t.DataTable1RowDeleting, record("Deleting")
        AddHandler t.DataTable1RowDeleted, record("Deleted")
        t.AddDataTable1Row(row)
        t.RemoveDataTable1Row(row)
        Assert.Equal(0, t.Count)
        ' The order proves Changing fires before Changed on add and Deleting before Deleted on
        ' removal; because Count is 0, the row is gone rather than left marked Deleted.
        Assert.Equal({"Changing Add", "Changed Add", "Deleting Delete", "Deleted Delete"}, seen)
    End Sub

    <Fact>
    Public Sub CloneAndCopyStayTyped()
        Dim ds As bcchuan = Filled()
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        ' Clone copies the schema without the rows, yet it must stay typed, bind its own columns
        ' and keep the non-default mode set above.
        Dim cln = Assert.IsType(Of bcchuan)(ds.Clone())
        Assert.Same(cln.Tables("DataTable1"), cln.DataTable1)
        Assert.Same(cln.DataTable1.Columns("c22"), cln.DataTable1.c22Column)
        Assert.Equal(0, cln.DataTable1.Count)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, cln.SchemaSerializationMode)
        ' Copy carries the rows as well, so the full AssertFilled check applies.
        AssertFilled(Assert.IsType(Of bcchuan)(ds.Copy()))
        Dim t = Assert.IsType(Of bcchuan.DataTable1DataTable)(ds.DataTable1.Clone())
        Assert.Same(t.Columns("cot2"), t.cot2Column)
        Assert.Equal(0, t.Count)
        ds.Tables.Remove(ds.DataTable1)
        ' The typed property follows the collection, so removing the table leaves it Nothing.
        Assert.Null(ds.DataTable1)
    End Sub

    <Fact>
    Public Sub SavesAndLoadsXml()
        Dim xml As New StringWriter()
        Filled().WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim back As New bcchuan()
        ' The schema is embedded by WriteSchema, and the rows load into the fresh set's existing
        ' typed table.
        back.ReadXml(New StringReader(xml.ToString()))
        AssertFilled(back)
    End Sub

    ''' <summary>
    ''' Serializes to a string and back; the result is a new instance, so checks on it test only
    ''' what the serializer carried.
    ''' </summary>
    Private Shared Function XmlRoundTrip(Of T)(value As T) As T
        Dim serializer As New XmlSerializer(GetType(T))
        Dim xml As New StringWriter()
        serializer.Serialize(xml, value)
        Return CType(serializer.Deserialize(New StringReader(xml.ToString())), T)
    End Function

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializerPassesTheSet(mode As SchemaSerializationMode)
        Dim ds As bcchuan = Filled()
        ds.SchemaSerializationMode = mode
        ' Both modes must restore the rows and the property binding, whether or not the schema
        ' travels.
        AssertFilled(XmlRoundTrip(ds))
    End Sub

    <Fact>
    Public Sub XmlSerializerPassesTheTableAndTheSchemaOnce()
        Dim t As New bcchuan.DataTable1DataTable()
        t.AddDataTable1Row(t.NewDataTable1Row())
        t(0).c22 = "end"
        Dim back As bcchuan.DataTable1DataTable = XmlRoundTrip(t)
        Assert.Equal("end", back(0).c22)
        Assert.True(back(0).Iscot1Null())
        Dim xs As New XmlSchemaSet()
        bcchuan.GetTypedDataSetSchema(xs)
        ' A second call with the same set adds nothing, so Count stays 1.
        bcchuan.GetTypedDataSetSchema(xs)
        Assert.Equal(1, xs.Count)
        Assert.True(xs.Contains("http://tempuri.org/bcchuan.xsd"))
    End Sub

#Disable Warning SYSLIB0011
    Private Shared Function BinaryRoundTrip(Of T)(value As T) As T
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, value)
        ' Rewound before reading, because Serialize leaves the position at the end of the stream.
        stream.Position = 0
        Return CType(formatter.Deserialize(stream), T)
    End Function
#Enable Warning SYSLIB0011

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema, SerializationFormat.Xml)>
    <InlineData(SchemaSerializationMode.ExcludeSchema, SerializationFormat.Xml)>
    <InlineData(SchemaSerializationMode.IncludeSchema, SerializationFormat.Binary)>
    Public Sub BinaryFormatterPassesTheSet(mode As SchemaSerializationMode, format As SerializationFormat)
        ' Set before serializing so that the Binary remoting format case can run.
        AppContext.SetSwitch("Switch.System.Data.AllowUnsafeSerializationFormatBinary", True)
        Dim ds As bcchuan = Filled()
        ds.SchemaSerializationMode = mode
        ds.RemotingFormat = format
        AssertFilled(BinaryRoundTrip(ds))
    End Sub

    <Fact>
    Public Sub BinaryFormatterPassesTheTable()
        ' The empty table is round-tripped first, so creating and adding rows must still work on
        ' the deserialized table; the second round trip then checks that the row's c22 value
        ' survives.
        Dim t As bcchuan.DataTable1DataTable = BinaryRoundTrip(New bcchuan.DataTable1DataTable())
        t.AddDataTable1Row(t.NewDataTable1Row())
        t(0).c22 = "end"
        Assert.Equal("end", BinaryRoundTrip(t)(0).c22)
    End Sub
End Class
