' Loads clinic rows into the Clinic table by agency and clinic id, and saves pending Clinic
' changes through a table adapter, deleting before inserting or editing.
Option Strict On
Option Explicit On 

Imports TALMEBEX.Services.Security.Datasets.SecurityClinicDatasetTableAdapters

Partial Class SecurityClinicDataset

#Region " Methods "

    Public Sub FillSecurityClinicDataset(ByVal ffAgencyId As Short, ByVal ffClinicId As Integer)
        Dim lAdapter As New ClinicTableAdapter
        ' GetClinic takes the clinic id before the agency id, the reverse of this method's
        ' parameter order.
        lAdapter.GetClinic(Clinic, ffClinicId, ffAgencyId)
    End Sub

    ''' <summary>Save the clinic data that was in the data set.</summary>
    Public Overridable Sub SaveSecurityClinicDataset()
        Dim lAdapter As New SecurityClinicDatasetTableAdapters.ClinicTableAdapter()
        Dim drColl() As System.Data.DataRow

        drColl = Clinic.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
        lAdapter.Update(drColl)

        ' Unchanged rows are left out, so only pending inserts and edits reach the adapter.
        drColl = Clinic.Select(Nothing, Nothing, System.Data.DataViewRowState.Added Or System.Data.DataViewRowState.ModifiedCurrent)
        lAdapter.Update(drColl)

    End Sub
#End Region

End Class
