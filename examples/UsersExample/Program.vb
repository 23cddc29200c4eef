' Adds one user to an XML file of users, then lists them all.
' Usage: dotnet run --project examples/UsersExample -- FILE TAG FIRST LAST BOOK
Module Program

    Sub Main(args As String())
        Dim users As New RFIDDataSet()
        If File.Exists(args(0)) Then users.ReadXml(args(0))
        Dim added As RFIDDataSet.UsersRow = users.Users.AddUsersRow(args(1), args(2), args(3), args(4))
        users.WriteXml(args(0))

        For Each user As RFIDDataSet.UsersRow In users.Users
            Console.WriteLine($"{user.ID}  {user.TagNumber}  {user.FirstName} {user.LastName}  {user.BookName}")
        Next
        Dim found As RFIDDataSet.UsersRow = users.Users.FindByID(added.ID)
        Console.WriteLine($"Found by ID {found.ID}: {found.FirstName} {found.LastName}")
    End Sub

End Module
