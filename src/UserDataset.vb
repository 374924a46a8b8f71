' Loads one user's staff person rows into the StaffPerson table and saves its pending changes back
' through a new table adapter on each call.
Imports TALMEBEX.Services.Security.Datasets.UserDatasetTableAdapters
Imports System.Data

Partial Public Class UserDataset


    Public Sub FillUserDataset(ByVal userId As String)

        'Fill the user dataset
        Dim Adapt As New StaffPersonTableAdapter
        Adapt.GetUser(Me.StaffPerson, userId)

    End Sub


    Public Overridable Sub SaveUserDataset()

        'Save the user dataset

        Dim Adapt As New StaffPersonTableAdapter
        Dim deletes() As DataRow
        Dim updates() As DataRow


        ' Deleted rows are sent in their own batch before added and edited rows, so removals reach
        ' the database first.
        deletes = Me.StaffPerson.Select(vbNullString, vbNullString, DataViewRowState.Deleted)
        Adapt.Update(deletes)

        ' Unchanged rows are left out of this batch.
        updates = Me.StaffPerson.Select(vbNullString, vbNullString, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        Adapt.Update(updates)

    End Sub

End Class
