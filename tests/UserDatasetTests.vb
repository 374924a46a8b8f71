Imports TALMEBEX.Services.Security.Datasets.UserDatasetTableAdapters

<Collection("Database")>
Public Class UserDatasetTests
    Public Sub New(fixture As StandInFixture)
    End Sub

    <Fact>
    Public Sub FillUserDataset_LoadsTheUsersRow()
        Dim ds As New UserDataset
        ds.FillUserDataset("user.only")

        Dim user = Assert.Single(ds.StaffPerson)
        Assert.Equal(New Guid("aaaaaaaa-0000-0000-0000-000000000023"), user.ID)
        Assert.Equal("Una", user.FirstName)
        ' Reading the typed MiddleInitial property of a null value would throw, so nullness is
        ' checked with IsMiddleInitialNull.
        Assert.True(user.IsMiddleInitialNull())
        Assert.True(user.PWLockedIn)
        ' The 2S and CByte(7) literals make the expected values Short and Byte, matching the
        ' column types so Assert.Equal compares like with like.
        Assert.Equal(2S, user.LogonAttemptsNr)
        Assert.Equal(CByte(7), user.CacheNr)
        ' InsertDt keeps its milliseconds and PWExpirationDt keeps its -5 hour offset, so both
        ' must survive the load unchanged.
        Assert.Equal(New DateTime(2021, 2, 3, 4, 5, 6, 7), user.InsertDt)
        Assert.Equal(New DateTimeOffset(2030, 6, 1, 8, 30, 0, TimeSpan.FromHours(-5)), user.PWExpirationDt)
    End Sub

    <Fact>
    Public Sub SaveUserDataset_WritesChangedDeletedAndAddedRows_AddedReusingTheDeletedID()
        Dim ds As New UserDataset
        ds.FillUserDataset("save.changed")
        ' ClearBeforeFill False appends save.deleted after save.changed, so row 0 is save.changed
        ' and row 1 is save.deleted.
        Call New StaffPersonTableAdapter With {.ClearBeforeFill = False}.GetUser(ds.StaffPerson, "save.deleted")
        ds.StaffPerson(0).FirstName = "Changed"
        Dim added = ds.StaffPerson.NewStaffPersonRow()
        ' ItemArray copies every column, ID included, so the added row keeps save.deleted's ID
        ' under the new UserID. The last assertion checks that ID.
        added.ItemArray = ds.StaffPerson(1).ItemArray
        added.UserID = "save.added"
        ds.StaffPerson(1).Delete()
        ds.StaffPerson.AddStaffPersonRow(added)

        ds.SaveUserDataset()

        Dim check As New UserDataset
        check.FillUserDataset("save.changed")
        Assert.Equal("Changed", check.StaffPerson(0).FirstName)
        ' Each fill replaces the table's rows, so Assert.Empty shows the deleted user is gone from
        ' the database.
        check.FillUserDataset("save.deleted")
        Assert.Empty(check.StaffPerson)
        check.FillUserDataset("save.added")
        Assert.Equal(New Guid("aaaaaaaa-0000-0000-0000-000000000025"), Assert.Single(check.StaffPerson).ID)
    End Sub
End Class
