Imports TALMEBEX.Services.Security.Datasets.ActiveSessionDatasetTableAdapters

''' <summary>
''' Tests in the Database collection share its fixture, and xUnit does not run them in parallel with
''' one another.
''' </summary>
<Collection("Database")>
Public Class ActiveSessionTests
    Private Shared ReadOnly StaffId As New Guid("aaaaaaaa-0000-0000-0000-000000000022")
    Private Shared ReadOnly ClinicId As New Guid("aaaaaaaa-0000-0000-0000-000000000011")
    Private ReadOnly _adapter As New ActiveSessionTableAdapter

    ''' <summary>
    ''' The fixture is taken only so that xUnit sets it up before these tests run, and nothing from
    ''' it is kept.
    ''' </summary>
    Public Sub New(fixture As StandInFixture)
    End Sub

    <Fact>
    Public Sub ActiveSession_IsInsertedFoundUpdatedAndDeleted()
        ' A new ID keeps this test's row apart from the rows that other tests leave behind.
        Dim id = Guid.NewGuid()
        Assert.Equal(1, _adapter.Insert(id, "A", StaffId, ClinicId, False))
        Dim ds As New ActiveSessionDataset
        Assert.Equal(1, _adapter.GetActiveSession(ds.ActiveSession, id))
        Dim session = ds.ActiveSession(0)
        Assert.Equal(session.InsertDt, session.ModifyDt)
        ' The insert stamps both dates with the same UTC time, which is checked to within a minute
        ' either way.
        Assert.InRange(session.InsertDt, DateTime.UtcNow.AddMinutes(-1), DateTime.UtcNow.AddMinutes(1))

        session.PreventTimeoutIn = True
        Assert.Equal(1, _adapter.Update(ds))
        _adapter.GetActiveSession(ds.ActiveSession, id)
        session = ds.ActiveSession(0)
        Assert.True(session.PreventTimeoutIn)

        ' Delete is given the ID and every original column value as read, and it returns the
        ' number of rows it removed.
        Assert.Equal(1, _adapter.Delete(id, session.Status, session.StfP_ID, session.Cln_ID, session.InsertDt, session.ModifyDt, session.PreventTimeoutIn))
        Assert.Equal(0, _adapter.GetActiveSession(ds.ActiveSession, id))
    End Sub

    <Fact>
    Public Sub GetActiveSession_FindsASessionOnlyWhileItsStatusIsA()
        Dim id = Guid.NewGuid()
        _adapter.Insert(id, "I", StaffId, ClinicId, False)
        Dim ds As New ActiveSessionDataset

        Assert.Equal(0, _adapter.GetActiveSession(ds.ActiveSession, id))
        _adapter.GetActiveSessions(ds.ActiveSession)
        ' GetActiveSessions still returns the inactive row, and FindByID finds that row by its ID
        ' key.
        Assert.Equal("I", ds.ActiveSession.FindByID(id).Status)
    End Sub

    <Fact>
    Public Sub Update_OfASessionChangedSinceItWasRead_ChangesNothing()
        Dim id = Guid.NewGuid()
        _adapter.Insert(id, "A", StaffId, ClinicId, False)
        Dim stale As New ActiveSessionDataset
        _adapter.GetActiveSession(stale.ActiveSession, id)
        Dim other As New ActiveSessionDataset
        _adapter.GetActiveSession(other.ActiveSession, id)
        other.ActiveSession(0).PreventTimeoutIn = True
        _adapter.Update(other.ActiveSession(0))

        Dim row = stale.ActiveSession(0)
        ' After the other update, the stale original values no longer match the stored row, so
        ' this update affects no row.
        Assert.Equal(0, _adapter.Update("I", row.StfP_ID, row.Cln_ID, row.InsertDt, False, id, row.Status, row.StfP_ID, row.Cln_ID, row.InsertDt, row.ModifyDt, row.PreventTimeoutIn))
        row.Status = "I"
        ' For the same mismatch, updating through the row makes the adapter throw
        ' DBConcurrencyException, as a DataAdapter does when an update affects no row.
        Assert.Throws(Of DBConcurrencyException)(Sub() _adapter.Update(row))
    End Sub

    <Fact>
    Public Sub Update_OfANewRowWithoutPreventTimeoutIn_IsRefused()
        Dim ds As New ActiveSessionDataset
        Dim row = ds.ActiveSession.NewActiveSessionRow()
        row.ID = Guid.NewGuid() : row.Status = "A" : row.StfP_ID = StaffId : row.Cln_ID = ClinicId
        ds.ActiveSession.Rows.Add(row)

        ' PreventTimeoutIn is left unset in the new row, and the database refuses the insert that
        ' Update sends with a SqlException.
        Assert.Throws(Of SqlClient.SqlException)(Sub() _adapter.Update(ds))
    End Sub
End Class
