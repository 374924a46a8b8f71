Imports TALMEBEX.Services.Security.Datasets.SecurityClinicDatasetTableAdapters

<Collection("Database")>
Public Class SecurityClinicDatasetTests
    Public Sub New(fixture As StandInFixture)
    End Sub

    <Fact>
    Public Sub FillSecurityClinicDataset_LoadsTheClinicByAgencyAndClinicNumber()
        Dim ds As New SecurityClinicDataset
        ' The first argument is the agency and the second is the clinic number.
        ds.FillSecurityClinicDataset(1, 20)

        Dim clinic = Assert.Single(ds.Clinic)
        Assert.Equal(New Guid("aaaaaaaa-0000-0000-0000-000000000012"), clinic.ID)
        Assert.Equal("Ended", clinic.Name)
        Assert.Equal(New DateTimeOffset(2021, 1, 1, 0, 0, 0, TimeSpan.Zero), clinic.StatusEndDt)
        Assert.True(clinic.AllowLogonIn)
    End Sub

    <Fact>
    Public Sub SaveSecurityClinicDataset_WritesChangedDeletedAndAddedRows_AddedReusingTheDeletedID()
        Dim ds As New SecurityClinicDataset
        ds.FillSecurityClinicDataset(3, 10)
        ' ClearBeforeFill False appends clinic 20 of agency 3 after the loaded clinic 10, so row 0
        ' is clinic 10 and row 1 is clinic 20. The adapter takes the clinic before the agency, the
        ' reverse of FillSecurityClinicDataset.
        Call New ClinicTableAdapter With {.ClearBeforeFill = False}.GetClinic(ds.Clinic, 20, 3)
        ds.Clinic(0).Name = "Changed"
        Dim added = ds.Clinic.NewClinicRow()
        ' ItemArray copies every column, ID included, so the added row carries clinic 20's ID
        ' under number 30.
        added.ItemArray = ds.Clinic(1).ItemArray
        added.FFClinicID = 30
        ds.Clinic(1).Delete()
        ds.Clinic.AddClinicRow(added)

        ds.SaveSecurityClinicDataset()

        Dim check As New SecurityClinicDataset
        check.FillSecurityClinicDataset(3, 10)
        Assert.Equal("Changed", check.Clinic(0).Name)
        ' Each fill replaces the table's rows, so Assert.Empty proves clinic 20 is gone and not
        ' merely unloaded.
        check.FillSecurityClinicDataset(3, 20)
        Assert.Empty(check.Clinic)
        check.FillSecurityClinicDataset(3, 30)
        Assert.Equal(New Guid("aaaaaaaa-0000-0000-0000-000000000019"), Assert.Single(check.Clinic).ID)
    End Sub
End Class
