' Loads one user's staff clinics, roles and role-unit permissions into this dataset's three
' tables, using a separate table adapter for each and keying every query by the user id.
Imports System.Data.SqlClient
Imports TALMEBEX.Services.Security.Datasets.LoginDatasetTableAdapters

Partial Public Class LoginDataset


    Public Sub FillLoginDataset(ByVal userId As String)
        'fill the three datatables in the LoginDataset
        Dim staffClinicsTA As New StaffClinicsTableAdapter
        ' The method returns nothing, so callers read the results from this dataset's tables.
        staffClinicsTA.GetStaffClinics(Me.StaffClinics, userId)

        Dim staffRolesTA As New StaffRolesTableAdapter
        staffRolesTA.GetStaffRoles(Me.StaffRoles, userId)

        Dim staffRoleUnitPermissionTA As New StaffRoleUnitPermissionsTableAdapter
        staffRoleUnitPermissionTA.GetStaffRoleUnitPermisssions(Me.StaffRoleUnitPermissions, userId)

    End Sub

End Class
