' Two users that the tests record, and the check that a data set holds them again.
Friend Module TestUsers

    Friend Function TwoUsers() As RFIDDataSet
        Dim ds As New RFIDDataSet()
        ds.Users.AddUsersRow("04A1B2C3D4", "Ada", "Lovelace", "Notes")
        ds.Users.AddUsersRow("04E5F6A7B8", "Alan", "Turing", "Computable Numbers")
        Return ds
    End Function

    Friend Sub AssertTwoUsers(ds As RFIDDataSet)
        Assert.Equal(2, ds.Users.Count)
        Dim second As RFIDDataSet.UsersRow = ds.Users.FindByID(1)
        Assert.Equal("04E5F6A7B8", second.TagNumber)
        Assert.Equal("Alan", second.FirstName)
        Assert.Equal("Turing", second.LastName)
        Assert.Equal("Computable Numbers", second.BookName)
        Assert.Equal("Ada", ds.Users.FindByID(0).FirstName)
    End Sub

End Module
