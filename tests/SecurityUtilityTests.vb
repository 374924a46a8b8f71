''' <summary>
''' Checks SecurityUtility against the shared Database collection. Each settings getter reads a
''' value by key and gives 0 or an empty string when the key is missing or its value is null.
''' UpdateStaffPersonCache raises the staff CacheNr of the given clinics. SecurityUtility is
''' disposable, so each test wraps it in Using. The cache test compares CacheNr before and after the
''' call, so it holds whatever values earlier tests left.
''' </summary>
<Collection("Database")>
Public Class SecurityUtilityTests
    Public Sub New(fixture As StandInFixture)
    End Sub

    <Fact>
    Public Sub Settings_AreReadFromTheirSystemParameterRows()
        Using utility As New SecurityUtility
            Assert.Equal(5, utility.GetNumberOfAttempts("test.attempts"))
            Assert.Equal(12, utility.GetNumberOfHoursAfterPasswordChange("test.hours"))
            Assert.Equal(60, utility.GetNumberOfDaysPasswordExpires("test.expires"))
            Assert.Equal(30, utility.GetNumberOfDaysPasswordValid("test.valid"))
            Assert.Equal("http://127.0.0.1:9/token", utility.GetTokenServiceURL("test.url"))
        End Using
    End Sub

    <Fact>
    Public Sub Settings_MissingOrNull_GiveZeroOrEmpty()
        Using utility As New SecurityUtility
            Assert.Equal(0, utility.GetNumberOfAttempts("test.missing"))
            Assert.Equal(0, utility.GetNumberOfDaysPasswordValid("test.null"))
            Assert.Equal("", utility.GetTokenServiceURL("test.missing"))
            Assert.Equal("", utility.GetTokenServiceURL("test.null"))
        End Using
    End Sub

    <Fact>
    Public Sub UpdateStaffPersonCache_RaisesCacheNrForTheStaffOfEachClinicGivenOnly()
        ' The expected gains of 2, 1 and 0 mean each user's CacheNr rises once for every given
        ' clinic that user is staff of.
        Dim users = {"status.user", "login.user", "user.only"}
        Dim before = users.Select(AddressOf CacheNr).ToArray()
        Dim clinics As New Dictionary(Of Guid, Guid) From {
            {New Guid("aaaaaaaa-0000-0000-0000-000000000011"), New Guid("aaaaaaaa-0000-0000-0000-000000000001")},
            {New Guid("aaaaaaaa-0000-0000-0000-000000000015"), New Guid("aaaaaaaa-0000-0000-0000-000000000002")}}

        Using utility As New SecurityUtility
            utility.UpdateStaffPersonCache(clinics)
        End Using

        Assert.Equal({2, 1, 0}, users.Select(Function(u, i) CacheNr(u) - before(i)))
    End Sub

    ''' <summary>
    ''' StaffPerson(0) throws if no row matches the user ID.
    ''' </summary>
    Private Shared Function CacheNr(userId As String) As Integer
        Dim ds As New UserDataset
        ds.FillUserDataset(userId)
        Return ds.StaffPerson(0).CacheNr
    End Function
End Class
