Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Serialization
Imports ADOadddelete
Imports Xunit

Public Class DsStudentTests

    ''' <summary>
    ''' TwoStudents fills every column of Ann's row but sets only idno and name on Bob's row, so
    ''' Bob's other columns stay null and each round trip below can also check that a null survives.
    ''' </summary>
    Private Shared Function TwoStudents() As DsStudent
        Dim ds As New DsStudent()
        ds.tablestu.AddtablestuRow("Fall River", 30, 3.5!, "1111", "CI", "Ann Smith", "MA", "2000")
        Dim row As DsStudent.tablestuRow = ds.tablestu.NewtablestuRow()
        row.idno = "2222"
        row.name = "Bob Jones"
        ds.tablestu.AddtablestuRow(row)
        Return ds
    End Function

    ''' <summary>
    ''' Checks a copy against the TwoStudents content: two rows, Ann's typed values (credits as
    ''' Short, gpa as Single) and Bob's city still null.
    ''' </summary>
    Private Shared Sub AssertSameStudents(ByVal copy As DsStudent)
        Assert.Equal(2, copy.tablestu.Count)
        Dim ann As DsStudent.tablestuRow = copy.tablestu.FindByidno("1111")
        Assert.Equal("Ann Smith", ann.name)
        Assert.Equal(CShort(30), ann.credits)
        Assert.Equal(3.5!, ann.gpa)
        Assert.Equal("2000", ann.yrentered)
        Dim bob As DsStudent.tablestuRow = copy.tablestu.FindByidno("2222")
        Assert.Equal("Bob Jones", bob.name)
        Assert.True(bob.IscityNull())
    End Sub

    <Fact>
    Public Sub KeepsStudents()
        Dim ds As DsStudent = TwoStudents()
        Dim ann As DsStudent.tablestuRow = ds.tablestu.FindByidno("1111")
        Assert.Equal("Fall River", ann.city)
        ' FindByidno returns Nothing for an idno that no row holds, rather than throwing.
        Assert.Null(ds.tablestu.FindByidno("9999"))

        ' Removing Ann drops the count from 2 to 1 and moves Bob to index 0.
        ds.tablestu.RemovetablestuRow(ann)
        Assert.Null(ds.tablestu.FindByidno("1111"))
        Assert.Equal(1, ds.tablestu.Count)
        Assert.Equal("Bob Jones", ds.tablestu(0).name)
    End Sub

    <Fact>
    Public Sub ConstraintRefusesDuplicateOrMissingIdno()
        Dim ds As DsStudent = TwoStudents()
        ' A second "1111" breaks the unique idno key and throws ConstraintException, and a fresh
        ' NewtablestuRow has a null idno, which the column refuses with NoNullAllowedException;
        ' neither failed add changes the count.
        Assert.Throws(Of ConstraintException)(
            Sub() ds.tablestu.AddtablestuRow("Boston", 12, 2.0!, "1111", "CI", "Ann Again", "MA", "2001"))
        Assert.Throws(Of NoNullAllowedException)(
            Sub() ds.tablestu.AddtablestuRow(ds.tablestu.NewtablestuRow()))
        Assert.Equal(2, ds.tablestu.Count)
    End Sub

    <Fact>
    Public Sub TypedFieldsReadAndWriteTheirColumns()
        Dim row As DsStudent.tablestuRow = TwoStudents().tablestu.FindByidno("2222")
        row.city = "Providence"
        row.state = "RI"
        row.major = "BU"
        row.credits = 45
        row.gpa = 2.75!
        row.yrentered = "1999"
        ' ItemArray follows column order, which is also the argument order of AddtablestuRow:
        ' city, credits, gpa, idno, major, name, state, yrentered.
        Assert.Equal(New Object() {"Providence", CShort(45), 2.75!, "2222", "BU", "Bob Jones", "RI", "1999"}, row.ItemArray)
        Assert.Equal("RI", row.state)
        Assert.Equal(CShort(45), row.credits)
    End Sub

    <Fact>
    Public Sub NullFieldThrowsStrongTypingException()
        Dim row As DsStudent.tablestuRow = TwoStudents().tablestu.FindByidno("1111")
        Assert.False(row.IsgpaNull())
        ' After SetgpaNull or SetcityNull, the typed getter throws StrongTypingException instead
        ' of returning a default, so IsgpaNull is the check to make before reading; untouched
        ' columns such as name still read normally.
        row.SetgpaNull()
        row.SetcityNull()
        Assert.True(row.IsgpaNull())
        Assert.Throws(Of StrongTypingException)(Function() row.gpa)
        Assert.Throws(Of StrongTypingException)(Function() row.city)
        Assert.Equal("Ann Smith", row.name)
    End Sub

    <Fact>
    Public Sub ChangeEventsReachHandlersWithTypedRow()
        Dim ds As New DsStudent()
        Dim row As DsStudent.tablestuRow = Nothing
        Dim seen As New List(Of String)
        ' Each handler logs its own label, the event's Action and whether e.Row is the very row
        ' object that AddtablestuRow returned.
        Dim record = Function(name As String) New DsStudent.tablestuRowChangeEventHandler(
            Sub(sender, e) seen.Add(name & " " & e.Action.ToString() & " " & (e.Row Is row).ToString()))
        AddHandler ds.tablestu.tablestuRowChanging, record("Changing")
        AddHandler ds.tablestu.tablestuRowChanged, record("Changed")
        AddHandler ds.tablestu.tablestuRowDeleting, record("Deleting")
        AddHandler ds.tablestu.tablestuRowDeleted, record("Deleted")

        row = ds.tablestu.AddtablestuRow("Fall River", 30, 3.5!, "1111", "CI", "Ann Smith", "MA", "2000")
        ' AcceptChanges and Clear drop the events from the add, so only the edit (Changing then
        ' Changed, action Change) and the delete (Deleting then Deleted, action Delete) are
        ' checked.
        row.AcceptChanges()
        seen.Clear()
        row.name = "Ann Jones"
        row.Delete()
        Assert.Equal(New String() {"Changing Change True", "Changed Change True", "Deleting Delete True", "Deleted Delete True"}, seen.ToArray())
    End Sub

    <Fact>
    Public Sub CloneKeepsTheTypedSchema()
        ' Clone copies the typed schema and its idno key but no rows, so the copy starts empty and
        ' FindByidno still works on it.
        Dim copy As DsStudent = CType(TwoStudents().Clone(), DsStudent)
        Assert.Equal(0, copy.tablestu.Count)
        copy.tablestu.AddtablestuRow("Boston", 12, 2.0!, "3333", "CI", "Cal Lee", "MA", "2001")
        Assert.Equal("Cal Lee", copy.tablestu.FindByidno("3333").name)
    End Sub

    <Fact>
    Public Sub XmlWithSchemaReadsBackIntoNewSet()
        Dim text As New StringWriter()
        ' With WriteSchema the XML carries the schema inline, and ReadXml loads the rows into the
        ' empty typed set.
        TwoStudents().WriteXml(text, XmlWriteMode.WriteSchema)
        Dim copy As New DsStudent()
        copy.ReadXml(New StringReader(text.ToString()))
        AssertSameStudents(copy)
    End Sub

    <Fact>
    Public Sub XmlSerializerRoundTrip()
        Dim serializer As New XmlSerializer(GetType(DsStudent))
        Dim text As New StringWriter()
        serializer.Serialize(text, TwoStudents())
        AssertSameStudents(CType(serializer.Deserialize(New StringReader(text.ToString())), DsStudent))
    End Sub

    <Fact>
    Public Sub BinarySerializationRoundTrip()
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, TwoStudents())
        ' The stream must be rewound to the start before Deserialize, since Serialize leaves the
        ' position at the end.
        stream.Position = 0
        AssertSameStudents(CType(formatter.Deserialize(stream), DsStudent))
    End Sub

End Class
