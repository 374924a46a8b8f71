' Prints a user's clinics, roles and unit permissions, and the security settings, read through the library
' from the database that App.config names. Usage: dotnet run --project example -- <userId>
Imports TALMEBEX.Services.Security.Datasets

Module Program
    Sub Main(args As String())
        Dim login As New LoginDataset
        ' With no command-line argument a fixed default user ID is used, and FillLoginDataset
        ' fills the tables that are read below.
        login.FillLoginDataset(If(args.Length > 0, args(0), "jsmith"))
        For Each clinic As LoginDataset.StaffClinicsRow In login.StaffClinics
            Console.WriteLine($"Clinic {clinic.FFLocalAgencyID}/{clinic.FFClinicID} {clinic.Name} ({clinic.LocalAgencyName}): status {clinic.Status}")
            ' The roles are this clinic's child rows through the dataset's relation, so each
            ' clinic lists only its own roles.
            For Each role In clinic.GetStaffRolesRows()
                Console.WriteLine($"  Role {role.Name}")
            Next
        Next
        ' Permissions are listed once for the whole dataset, not per clinic.
        For Each permission As LoginDataset.StaffRoleUnitPermissionsRow In login.StaffRoleUnitPermissions
            Console.WriteLine($"Unit {permission.Name}: clinic view {permission.ClinicViewIn}, new {permission.ClinicNewIn}, edit {permission.ClinicEditIn}")
        Next
        ' Using disposes the utility after the five lookups, and each getter is passed a key
        ' string spelled like the value it prints.
        Using utility As New SecurityUtility
            Console.WriteLine($"Attempts: {utility.GetNumberOfAttempts("NumberOfAttempts")}")
            Console.WriteLine($"Hours after password change: {utility.GetNumberOfHoursAfterPasswordChange("NumberOfHoursAfterPasswordChange")}")
            Console.WriteLine($"Days password expires: {utility.GetNumberOfDaysPasswordExpires("NumberOfDaysPasswordExpires")}")
            Console.WriteLine($"Days password valid: {utility.GetNumberOfDaysPasswordValid("NumberOfDaysPasswordValid")}")
            Console.WriteLine($"Token service URL: {utility.GetTokenServiceURL("TokenServiceURL")}")
        End Using
    End Sub
End Module
