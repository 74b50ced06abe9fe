''' <summary>
''' Exercises the typed minutes data set through its table, row, event, schema and serialization
''' members. Each test starts from a fresh set built by WithTwoMinutes, so no rows are shared
''' between tests. The tests pin down the table rules: sno is a unique key; sno, Agenda and
''' dateOfMeeting must be set; three text columns have length limits. Round-trip tests rebuild a set
''' from XML or from DataContractSerializer and check it with AssertTwoMinutes.
''' </summary>
Public Class MINUTESDataSetTests

    ''' <summary>
    ''' Base date for the seed rows; the second row is seven days later, which AssertTwoMinutes
    ''' checks as Meeting.AddDays(7).
    ''' </summary>
    Private Shared ReadOnly Meeting As New Date(2026, 3, 4)

    Private Shared Function WithTwoMinutes() As MINUTESDataSet
        Dim ds As New MINUTESDataSet()
        ds.MINUTES.AddMINUTESRow(1, "Budget", Meeting, "+447700900123", "Approved")
        ds.MINUTES.AddMINUTESRow(2, "Hiring", Meeting.AddDays(7), "0123", "Two posts")
        Return ds
    End Function

    ''' <summary>
    ''' Checks the row count and every field of the sno 2 row, so a round trip that drops or alters
    ''' a value fails here.
    ''' </summary>
    Private Shared Sub AssertTwoMinutes(ds As MINUTESDataSet)
        Assert.Equal(2, ds.MINUTES.Count)
        Dim row = ds.MINUTES.FindBysno(2)
        Assert.Equal("Hiring", row.Agenda)
        Assert.Equal(Meeting.AddDays(7), row.dateOfMeeting)
        Assert.Equal("0123", row.mobileNumber)
        Assert.Equal("Two posts", row.Minutes)
    End Sub

    <Fact>
    Public Sub RecordsMinutesByValuesAndByTypedRow()
        Dim ds = WithTwoMinutes()
        ' NewMINUTESRow gives a detached row, and mobileNumber and Minutes are left unset because
        ' only sno, Agenda and dateOfMeeting must be filled.
        Dim row = ds.MINUTES.NewMINUTESRow()
        row.sno = 3
        row.Agenda = "Premises"
        row.dateOfMeeting = Meeting
        ds.MINUTES.AddMINUTESRow(row)

        Assert.Equal(3, ds.MINUTES.Count)
        Assert.Equal("Budget", ds.MINUTES(0).Agenda)
        Assert.Equal("+447700900123", ds.MINUTES(0).mobileNumber)
        ' The typed overload inserts this exact instance and appends it after the two seed rows,
        ' at index 2.
        Assert.Same(row, ds.MINUTES(2))
        Dim seen As New List(Of Integer)
        For Each r As MINUTESDataSet.MINUTESRow In ds.MINUTES
            seen.Add(r.sno)
        Next
        Assert.Equal({1, 2, 3}, seen)
    End Sub

    <Fact>
    Public Sub RefusesRecordsThatBreakTheTableRules()
        Dim table = WithTwoMinutes().MINUTES
        ' Reusing sno 1 breaks the unique key, while a missing Agenda, sno or dateOfMeeting raises
        ' NoNullAllowedException instead.
        Assert.Throws(Of ConstraintException)(Sub() table.AddMINUTESRow(1, "Again", Meeting, Nothing, Nothing))
        Assert.Throws(Of NoNullAllowedException)(Sub() table.AddMINUTESRow(3, Nothing, Meeting, Nothing, Nothing))
        Dim noSno = table.NewMINUTESRow()
        noSno.Agenda = "No sno"
        noSno.dateOfMeeting = Meeting
        Assert.Throws(Of NoNullAllowedException)(Sub() table.AddMINUTESRow(noSno))
        Dim noDate = table.NewMINUTESRow()
        noDate.sno = 4
        noDate.Agenda = "No date"
        Assert.Throws(Of NoNullAllowedException)(Sub() table.AddMINUTESRow(noDate))

        ' Each value is one character over its column limit: Agenda 21 of 20, mobileNumber 14 of
        ' 13, Minutes 101 of 100.
        Assert.Throws(Of ArgumentException)(Sub() table.AddMINUTESRow(5, New String("a"c, 21), Meeting, Nothing, Nothing))
        Assert.Throws(Of ArgumentException)(Sub() table.AddMINUTESRow(6, "Long number", Meeting, New String("1"c, 14), Nothing))
        Assert.Throws(Of ArgumentException)(Sub() table.AddMINUTESRow(7, "Long minutes", Meeting, Nothing, New String("m"c, 101)))
        ' None of the rejected adds left a row behind.
        Assert.Equal(2, table.Count)

        ' Values exactly at each limit are accepted.
        table.AddMINUTESRow(8, New String("a"c, 20), Meeting, New String("1"c, 13), New String("m"c, 100))
        Assert.Equal(3, table.Count)
    End Sub

    <Fact>
    Public Sub FindsEditsAndRemovesBySno()
        Dim table = WithTwoMinutes().MINUTES
        ' A missing key yields Nothing rather than an exception.
        Assert.Null(table.FindBysno(99))
        Dim row = table.FindBysno(1)
        row.Minutes = "Deferred"
        ' The lookup returns the same row object, so the edit is visible without any extra save
        ' step.
        Assert.Equal("Deferred", table.FindBysno(1).Minutes)
        table.RemoveMINUTESRow(row)
        Assert.Null(table.FindBysno(1))
        Assert.Equal(1, table.Count)
    End Sub

    <Fact>
    Public Sub EmptyOptionalFieldsAreNullAndThrowWhenRead()
        Dim row = WithTwoMinutes().MINUTES.FindBysno(1)
        Assert.False(row.IsmobileNumberNull())
        Assert.False(row.IsMinutesNull())
        ' These store a null in the column, after which the typed getters throw
        ' StrongTypingException with the column name in the message.
        row.SetmobileNumberNull()
        row.SetMinutesNull()
        Assert.True(row.IsmobileNumberNull())
        Assert.True(row.IsMinutesNull())
        Assert.Contains("'mobileNumber'", Assert.Throws(Of StrongTypingException)(Function() row.mobileNumber).Message)
        Assert.Contains("'Minutes'", Assert.Throws(Of StrongTypingException)(Function() row.Minutes).Message)
    End Sub

    <Fact>
    Public Sub RaisesTypedChangeEvents()
        Dim table = New MINUTESDataSet().MINUTES
        Dim seen As New List(Of String)
        Dim rows As New List(Of MINUTESDataSet.MINUTESRow)
        ' Builds a handler that tags each event with its name, so one list records both the kind
        ' and the order of events.
        Dim record = Function(name As String) New MINUTESDataSet.MINUTESRowChangeEventHandler(
            Sub(sender, e)
                seen.Add(name & ":" & e.Action.ToString())
                rows.Add(e.Row)
            End Sub)
        AddHandler table.MINUTESRowChanging, record("Changing")
        AddHandler table.MINUTESRowChanged, record("Changed")
        AddHandler table.MINUTESRowDeleting, record("Deleting")
        AddHandler table.MINUTESRowDeleted, record("Deleted")
        Dim row = table.AddMINUTESRow(5, "Budget", Meeting, Nothing, Nothing)
        row.Delete()
        ' Adding raises Changing then Changed with Action Add, and Delete raises Deleting then
        ' Deleted with Action Delete.
        Assert.Equal({"Changing:Add", "Changed:Add", "Deleting:Delete", "Deleted:Delete"}, seen)
        Assert.All(rows, Sub(r) Assert.Same(row, r))
    End Sub

    <Fact>
    Public Sub SavesAndLoadsXmlWithSchema()
        Dim stream As New MemoryStream()
        WithTwoMinutes().WriteXml(stream, XmlWriteMode.WriteSchema)
        ' Rewind so that ReadXml starts at the schema written at the front of the stream.
        stream.Position = 0
        Dim loaded As New MINUTESDataSet()
        loaded.ReadXml(stream)
        Assert.Equal("MINUTESDataSet", loaded.DataSetName)
        Assert.Equal("http://tempuri.org/MNDataSet.xsd", loaded.Namespace)
        Assert.Same(loaded.Tables("MINUTES"), loaded.MINUTES)
        AssertTwoMinutes(loaded)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub TravelsThroughDataContractSerializer(mode As SchemaSerializationMode)
        Dim ds = WithTwoMinutes()
        ' Both modes must bring back a typed table with all its rows.
        ds.SchemaSerializationMode = mode
        Dim serializer As New DataContractSerializer(GetType(MINUTESDataSet))
        Dim stream As New MemoryStream()
        serializer.WriteObject(stream, ds)
        stream.Position = 0
        Dim back = CType(serializer.ReadObject(stream), MINUTESDataSet)
        ' The table returned by name must be the typed class that the MINUTES property returns.
        Assert.IsType(Of MINUTESDataSet.MINUTESDataTable)(back.Tables("MINUTES"))
        Assert.Same(back.Tables("MINUTES"), back.MINUTES)
        AssertTwoMinutes(back)
    End Sub

    <Fact>
    Public Sub TypedSchemasJoinASchemaSetOnce()
        Dim schemas As New XmlSchemaSet()
        ' The table schema is added first, and adding the data set schema afterwards must not
        ' create a second schema for the same namespace.
        Dim tableType = MINUTESDataSet.MINUTESDataTable.GetTypedTableSchema(schemas)
        MINUTESDataSet.GetTypedDataSetSchema(schemas)
        Assert.Equal(1, schemas.Schemas("http://tempuri.org/MNDataSet.xsd").Count)
        Assert.Contains(tableType.Attributes.Cast(Of XmlSchemaAttribute)(), Function(a) a.FixedValue = "MINUTESDataTable")
    End Sub

    <Fact>
    Public Sub ClonesAreTypedAndEmptyAndRemovalClearsTheTable()
        Dim ds = WithTwoMinutes()
        ' Clone copies the structure and not the rows, and the typed column fields point at the
        ' copy's own columns.
        Dim copy = CType(ds.Clone(), MINUTESDataSet)
        Assert.Equal(0, copy.MINUTES.Count)
        Assert.NotSame(ds.MINUTES, copy.MINUTES)
        Assert.Same(copy.MINUTES.Columns("sno"), copy.MINUTES.snoColumn)
        Dim tableCopy = CType(ds.MINUTES.Clone(), MINUTESDataSet.MINUTESDataTable)
        Assert.Equal(0, tableCopy.Count)
        ' The name lookup with this casing reaches the same column object as dateOfMeetingColumn.
        Assert.Same(tableCopy.Columns("DateOfMeeting"), tableCopy.dateOfMeetingColumn)
        tableCopy.AddMINUTESRow(1, "Budget", Meeting, Nothing, Nothing)
        Assert.Equal("Budget", tableCopy.FindBysno(1).Agenda)

        ' Once the table is removed from the set, the MINUTES property returns Nothing.
        ds.Tables.Remove("MINUTES")
        Assert.Null(ds.MINUTES)
    End Sub
End Class
