''' <summary>
''' Tests the typed Users table. It covers how IDs are given out, lookup by ID, nulls in the four
''' string columns, typed row events, length limits and the read-only ID. It also covers Clone
''' against Copy for both the data set and the table, and what Users returns once its table is gone.
''' Each test builds its own data set, most of them from TwoUsers.
''' </summary>
Public Class UsersTableTests

    <Fact>
    Public Sub RecordUsers_TableGivesIdsAndTypedRows()
        Dim ds As New RFIDDataSet()
        ds.Users.AddUsersRow("04A1B2C3D4", "Ada", "Lovelace", "Notes")
        ' NewUsersRow gives a row that belongs to no table yet; only two of its fields are set
        ' before the row overload of AddUsersRow attaches it.
        Dim row As RFIDDataSet.UsersRow = ds.Users.NewUsersRow()
        row.TagNumber = "04E5F6A7B8"
        row.FirstName = "Alan"
        ds.Users.AddUsersRow(row)
        ds.Users.AddUsersRow("0411223344", "Grace", "Hopper", "Compilers")

        Assert.Equal(3, ds.Users.Count)
        Assert.Equal("Alan", ds.Users(1).FirstName)
        Dim ids As New List(Of Integer)
        For Each user As RFIDDataSet.UsersRow In ds.Users
            ids.Add(user.ID)
        Next
        ' IDs start at 0 and step by 1 in the order rows are added, whichever overload adds them.
        Assert.Equal({0, 1, 2}, ids)
    End Sub

    <Fact>
    Public Sub FindByID_GivesTheUser_OrNothingForAnUnknownID()
        Dim ds As RFIDDataSet = TwoUsers()
        AssertTwoUsers(ds)
        ' Only IDs 0 and 1 exist, so an unknown ID gives Nothing rather than an exception.
        Assert.Null(ds.Users.FindByID(2))
    End Sub

    <Fact>
    Public Sub EmptyFields_AreNull_AndReadingThemThrows()
        Dim ds As New RFIDDataSet()
        Dim empty As RFIDDataSet.UsersRow = ds.Users.NewUsersRow()
        ' A row with no values set is accepted, so all four string columns allow DBNull.
        ds.Users.AddUsersRow(empty)
        Assert.True(empty.IsTagNumberNull() AndAlso empty.IsFirstNameNull() AndAlso empty.IsLastNameNull() AndAlso empty.IsBookNameNull())
        Dim reads As New Dictionary(Of String, Func(Of String)) From {
            {"TagNumber", Function() empty.TagNumber}, {"FirstName", Function() empty.FirstName},
            {"LastName", Function() empty.LastName}, {"BookName", Function() empty.BookName}}
        For Each read In reads
            Dim ex As StrongTypingException = Assert.Throws(Of StrongTypingException)(Function() read.Value.Invoke())
            ' The message names both the column and the table.
            Assert.Equal("The value for column '" & read.Key & "' in table 'Users' is DBNull.", ex.Message)
        Next

        ' The Set…Null methods turn values that were already set back into nulls.
        Dim user As RFIDDataSet.UsersRow = TwoUsers().Users(0)
        user.SetTagNumberNull()
        user.SetFirstNameNull()
        user.SetLastNameNull()
        user.SetBookNameNull()
        Assert.True(user.IsTagNumberNull() AndAlso user.IsFirstNameNull() AndAlso user.IsLastNameNull() AndAlso user.IsBookNameNull())
    End Sub

    <Fact>
    Public Sub ChangeAndRemove_RaiseTypedRowEvents()
        Dim ds As RFIDDataSet = TwoUsers()
        ' AcceptChanges makes the rows Unchanged. Because of that, Delete only marks the first row
        ' Deleted and keeps it in the table, where a newly added row would be dropped outright.
        ds.AcceptChanges()
        Dim seen As New List(Of String)
        Dim rows As New List(Of RFIDDataSet.UsersRow)
        Dim record = Sub(name As String, e As RFIDDataSet.UsersRowChangeEvent)
                         seen.Add(name & " " & e.Action.ToString())
                         rows.Add(e.Row)
                     End Sub
        AddHandler ds.Users.UsersRowChanging, Sub(s, e) record("Changing", e)
        AddHandler ds.Users.UsersRowChanged, Sub(s, e) record("Changed", e)
        AddHandler ds.Users.UsersRowDeleting, Sub(s, e) record("Deleting", e)
        AddHandler ds.Users.UsersRowDeleted, Sub(s, e) record("Deleted", e)
        Dim first As RFIDDataSet.UsersRow = ds.Users(0)
        Dim second As RFIDDataSet.UsersRow = ds.Users(1)

        first.BookName = "Analytical Engine"
        first.Delete()
        ds.Users.RemoveUsersRow(second)

        ' The property set raises the Change pair and Delete raises the Delete pair.
        ' RemoveUsersRow raises a Delete pair and then a Commit pair, because removing also
        ' accepts the deletion.
        Assert.Equal({"Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete",
                      "Deleting Delete", "Deleted Delete", "Changing Commit", "Changed Commit"}, seen)
        Assert.All(rows.Take(4), Sub(r) Assert.Same(first, r))
        Assert.All(rows.Skip(4), Sub(r) Assert.Same(second, r))
        ' The count is 1 because the deleted first row still counts while the removed second row
        ' is gone.
        Assert.Equal(1, ds.Users.Count)
        Assert.Equal(DataRowState.Deleted, first.RowState)
    End Sub

    <Fact>
    Public Sub TooLongValues_AreRefused_AndTheRowIsNotAdded()
        Dim ds As New RFIDDataSet()
        Dim fifty As New String("x"c, 50)
        ' The tag here has 11 characters against 10 in the rows that are accepted, so tags are
        ' limited to 10. Each of the next three lines shows that the name and book columns take 50
        ' characters but not 51.
        Assert.Throws(Of ArgumentException)(Function() ds.Users.AddUsersRow("04A1B2C3D4E", "Ada", "Lovelace", "Notes"))
        Assert.Throws(Of ArgumentException)(Function() ds.Users.AddUsersRow("04A1B2C3D4", fifty & "x", "Lovelace", "Notes"))
        Assert.Throws(Of ArgumentException)(Function() ds.Users.AddUsersRow("04A1B2C3D4", "Ada", fifty & "x", "Notes"))
        Assert.Throws(Of ArgumentException)(Function() ds.Users.AddUsersRow("04A1B2C3D4", "Ada", "Lovelace", fifty & "x"))
        ' Refused adds leave nothing behind in the table.
        Assert.Equal(0, ds.Users.Count)

        Dim user As RFIDDataSet.UsersRow = ds.Users.AddUsersRow("04A1B2C3D4", fifty, fifty, fifty)
        Assert.Equal(1, ds.Users.Count)
        ' ID cannot be assigned once the row is added.
        Assert.Throws(Of ReadOnlyException)(Sub() user.ID = 7)
    End Sub

    <Fact>
    Public Sub CloneIsEmptyAndTyped_CopyCarriesTheRows()
        Dim ds As RFIDDataSet = TwoUsers()
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema

        ' Clone copies the schema without the rows, and keeps both the typed class and the
        ' serialization mode.
        Dim cln As RFIDDataSet = CType(ds.Clone(), RFIDDataSet)
        Assert.Equal(0, cln.Users.Count)
        Assert.Same(cln.Tables("Users"), cln.Users)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, cln.SchemaSerializationMode)
        AssertTwoUsers(CType(ds.Copy(), RFIDDataSet))
    End Sub

    <Fact>
    Public Sub TableClone_KeepsTheColumnRules()
        ' A table clone is still a typed UsersDataTable with the same tag length limit and
        ' read-only ID.
        Dim table As RFIDDataSet.UsersDataTable = CType(TwoUsers().Users.Clone(), RFIDDataSet.UsersDataTable)
        Assert.Equal(0, table.Count)
        Assert.Throws(Of ArgumentException)(Function() table.AddUsersRow("04A1B2C3D4E", "Ada", "Lovelace", "Notes"))
        Assert.Equal("Ada", table.AddUsersRow("04A1B2C3D4", "Ada", "Lovelace", "Notes").FirstName)
        Assert.True(table.IDColumn.ReadOnly)
    End Sub

    <Fact>
    Public Sub RemovingTheUsersTable_LeavesUsersNothing()
        Dim ds As RFIDDataSet = TwoUsers()
        ds.Tables.Remove("Users")
        ' Once the table is removed by name, the typed Users property gives Nothing.
        Assert.Null(ds.Users)
    End Sub

End Class
