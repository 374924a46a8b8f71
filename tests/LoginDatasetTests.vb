''' <summary>
''' Checks LoginDataset loading against the shared Database collection, whose fixture the
''' constructor receives so the database is running before any test. One test checks the clinics,
''' roles and unit permissions loaded for a user. Another checks how each clinic's Status is set. A
''' third checks that LoginDataset and UserDataset both reject a Nothing user ID.
''' </summary>
<Collection("Database")>
Public Class LoginDatasetTests
    Public Sub New(fixture As StandInFixture)
    End Sub

    <Fact>
    Public Sub FillLoginDataset_LoadsClinicsWithActiveRolesAndTheirUnitPermissions()
        Dim ds As New LoginDataset
        ds.FillLoginDataset("login.user")

        Dim clinic = Assert.Single(ds.StaffClinics)
        Assert.Equal("Open", clinic.Name)
        Assert.Equal("Active Agency", clinic.LocalAgencyName)
        Assert.Equal(New Guid("aaaaaaaa-0000-0000-0000-000000000036"), clinic.ID)
        ' Role names are sorted before comparing, so this assertion holds whatever order the fill
        ' returns roles in; the permission names on the next line are not sorted, so their order
        ' matters.
        Assert.Equal({"Clerk", "Nutritionist"}, clinic.GetStaffRolesRows().Select(Function(r) r.Name).OrderBy(Function(n) n))
        Assert.Equal({"Appointments", "Certification"}, ds.StaffRoleUnitPermissions.Select(Function(p) p.Name))
    End Sub

    <Fact>
    Public Sub StaffClinicStatus_IsActiveOnlyForAnActiveAgencyAndTodayWithinTheClinicsDates()
        Dim today As New SecurityClinicDataset
        today.FillSecurityClinicDataset(1, 40)
        ' The effective date falls late today and the end date at the start of today, so "Today A"
        ' below depends on today counting as inside both bounds.
        today.Clinic(0).StatusEffectiveDt = New DateTimeOffset(DateTime.Today.AddHours(23), TimeSpan.Zero)
        today.Clinic(0).StatusEndDt = New DateTimeOffset(DateTime.Today, TimeSpan.Zero)
        ' This saves to the shared database, so the changed dates persist for later tests in the
        ' collection.
        today.SaveSecurityClinicDataset()

        Dim ds As New LoginDataset
        ds.FillLoginDataset("status.user")

        ' The expected order is the order the fill returns the clinics in.
        Assert.Equal({"Open A", "Ended D", "Future D", "Today A", "Closed Agency Clinic D"},
                     ds.StaffClinics.Select(Function(c) c.Name & " " & c.Status))
    End Sub

    <Fact>
    Public Sub Fill_WithNothingForTheUser_ThrowsArgumentNullException()
        ' Call New lets a method run on a fresh instance inside a one-line lambda.
        Assert.Throws(Of ArgumentNullException)(Sub() Call New LoginDataset().FillLoginDataset(Nothing))
        Assert.Throws(Of ArgumentNullException)(Sub() Call New UserDataset().FillUserDataset(Nothing))
    End Sub
End Class
