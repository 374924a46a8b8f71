' Reads named settings from the dbo.SystemParameter table and runs a stored procedure once per
' clinic to refresh staff data. Each public method opens its own connection from the application's
' WICConnectionString setting, so the methods share no state and may be called in any order. The
' getters differ only in the method name and in whether they read integerValue or characterValue.
' Each getter returns 0 or an empty string when no row matches or the column is NULL.
Imports System.Data.SqlClient

Public Class SecurityUtility
    Implements IDisposable

#Region "Public Methods"

    ''' <summary>
    ''' Every database call in the class takes its connection string from this one place.
    ''' </summary>
    Private Function GetSqlConnectionString() As String
        Return My.Settings.WICConnectionString
    End Function

#End Region

#Region " IDisposable Support "
    ''' <summary>
    ''' Nothing else in the class reads this flag, so calling a method after Dispose still works.
    ''' </summary>
    Private disposedValue As Boolean = False        ' To detect redundant calls.

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) below.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

    ''' <summary>
    ''' Only the disposed flag changes here, because the class keeps no connection or other resource
    ''' between calls.
    ''' </summary>
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        Me.disposedValue = True
    End Sub
#End Region

#Region "Public Functions"

    ''' <summary>
    ''' Returns the Number of failed login attempts.
    ''' </summary>
    Public Function GetNumberOfAttempts(ByVal param As String) As Integer
        ' The default is set before the query, so the caller gets 0 whether no row matches or the
        ' matched column is NULL.
        GetNumberOfAttempts = 0
        ' The Using block closes the connection even if Open or ExecuteScalar throws, and the
        ' exception then reaches the caller.
        Using conn = New SqlConnection(GetSqlConnectionString())
            Dim command = conn.CreateCommand()
            command.CommandText = "select integerValue from dbo.SystemParameter where Name = @Name"
            ' A Nothing argument becomes an empty string, so the query still runs and an unmatched
            ' name simply yields the default.
            command.Parameters.AddWithValue("@Name", If(param, String.Empty))
            command.CommandType = CommandType.Text
            conn.Open()
            ' ExecuteScalar returns the first column of the first row, so if several rows share a
            ' name only one is used.
            Dim result As Object = command.ExecuteScalar()
            ' A missing row gives Nothing, while a row whose column is NULL gives DBNull.Value,
            ' and both keep the default.
            If Not result Is Nothing AndAlso Not result.Equals(DBNull.Value) Then
                ' If integerValue holds 5 this returns 5, and a value outside the Int32 range
                ' makes Convert.ToInt32 throw.
                GetNumberOfAttempts = Convert.ToInt32(result)
            End If
        End Using
    End Function 'GetNumberOfAttempts

    ''' <summary>
    ''' Gets the Token Service URL.
    ''' </summary>
    Public Function GetTokenServiceURL(ByVal param As String) As String
        ' This getter reads characterValue instead of integerValue, so its default is an empty
        ' string rather than 0.
        GetTokenServiceURL = String.Empty
        Using conn = New SqlConnection(GetSqlConnectionString())
            Dim command = conn.CreateCommand()
            command.CommandText = "select characterValue from dbo.SystemParameter where Name = @Name"
            command.Parameters.AddWithValue("@Name", If(param, String.Empty))
            command.CommandType = CommandType.Text
            conn.Open()
            Dim result As Object = command.ExecuteScalar()
            If Not result Is Nothing AndAlso Not result.Equals(DBNull.Value) Then
                GetTokenServiceURL = Convert.ToString(result)
            End If
        End Using
    End Function 'GetTokenServiceURL

    ''' <summary>
    ''' Gets the Number of hours to allow a user to Change password after being logged on first time.
    ''' </summary>
    Public Function GetNumberOfHoursAfterPasswordChange(ByVal param As String) As Integer
        ' This uses the same integerValue lookup as GetNumberOfAttempts, and only the name passed
        ' by the caller selects the setting.
        GetNumberOfHoursAfterPasswordChange = 0
        Using conn = New SqlConnection(GetSqlConnectionString())
            Dim command = conn.CreateCommand()
            command.CommandText = "select integerValue from dbo.SystemParameter where Name = @Name"
            command.Parameters.AddWithValue("@Name", If(param, String.Empty))
            command.CommandType = CommandType.Text
            conn.Open()
            Dim result As Object = command.ExecuteScalar()
            If Not result Is Nothing AndAlso Not result.Equals(DBNull.Value) Then
                GetNumberOfHoursAfterPasswordChange = Convert.ToInt32(result)
            End If
        End Using
    End Function 'GetNumberOfHoursAfterPasswordChange

    ''' <summary>
    ''' Returns the number of Days a Password expires.
    ''' </summary>
    Public Function GetNumberOfDaysPasswordExpires(ByVal param As String) As Integer
        ' This also reads integerValue, returning 0 when the named row or its value is missing.
        GetNumberOfDaysPasswordExpires = 0
        Using conn = New SqlConnection(GetSqlConnectionString())
            Dim command = conn.CreateCommand()
            command.CommandText = "select integerValue from dbo.SystemParameter where Name = @Name"
            command.Parameters.AddWithValue("@Name", If(param, String.Empty))
            command.CommandType = CommandType.Text
            conn.Open()
            Dim result As Object = command.ExecuteScalar()
            If Not result Is Nothing AndAlso Not result.Equals(DBNull.Value) Then
                GetNumberOfDaysPasswordExpires = Convert.ToInt32(result)
            End If
        End Using
    End Function 'GetNumberOfDaysPasswordExpires

    ''' <summary>
    ''' Returns the number of Days a Password is valid.
    ''' </summary>
    Public Function GetNumberOfDaysPasswordValid(ByVal param As String) As Integer
        ' This reads integerValue the same way, so a misspelled name silently returns 0 instead of
        ' failing.
        GetNumberOfDaysPasswordValid = 0
        Using conn = New SqlConnection(GetSqlConnectionString())
            Dim command = conn.CreateCommand()
            command.CommandText = "select integerValue from dbo.SystemParameter where Name = @Name"
            command.Parameters.AddWithValue("@Name", If(param, String.Empty))
            command.CommandType = CommandType.Text
            conn.Open()
            Dim result As Object = command.ExecuteScalar()
            If Not result Is Nothing AndAlso Not result.Equals(DBNull.Value) Then
                GetNumberOfDaysPasswordValid = Convert.ToInt32(result)
            End If
        End Using
    End Function 'GetNumberOfDaysPasswordValid

    ''' <summary>
    ''' The dictionary's key is the clinic GUID and its value is the matching LA GUID, and the
    ''' procedure is called once per entry.
    ''' </summary>
    Public Sub UpdateStaffPersonCache(ByVal clinicIds As Dictionary(Of Guid, Guid))
        Dim connectionString As String = GetSqlConnectionString()
        Dim cmd As SqlCommand

        Try
            Using connection = New SqlConnection(connectionString)
                connection.Open()
                ' One connection is opened for the whole loop, so an empty dictionary opens it and
                ' runs nothing.
                For Each key As Guid In clinicIds.Keys
                    cmd = New SqlCommand With
                          {
                              .Connection = connection,
                              .CommandType = CommandType.StoredProcedure,
                              .CommandText = "usp_UpdateStaffPersonCache"
                          }
                    With cmd.Parameters
                        ' LA_FFID missing. Actually writing NULL
                        Call .Add("@LA_FFID", SqlDbType.Int)
                        cmd.Parameters("@LA_FFID").Value = Nothing
                        Call .Add("@LA_GUID", SqlDbType.UniqueIdentifier)
                        ' The LA GUID is read with the current key, so it always pairs with the
                        ' clinic sent below.
                        cmd.Parameters("@LA_GUID").Value = clinicIds(key)
                        ' Clinic_FFID. Actually writing NULL
                        Call .Add("@Clinic_FFID", SqlDbType.Int)
                        cmd.Parameters("@Clinic_FFID").Value = Nothing
                        Call .Add("@Clinic_GUID", SqlDbType.UniqueIdentifier)
                        cmd.Parameters("@Clinic_GUID").Value = key
                    End With
                    ' The calls are not in a transaction, so if one entry fails, the earlier
                    ' entries stay applied.
                    Call cmd.ExecuteNonQuery()
                    cmd.Dispose()
                Next
            End Using
        Catch ex As Exception
            ' The Using block has already closed the connection by the time the exception is
            ' rethrown to the caller.
            Throw ex
        End Try
    End Sub

#End Region

End Class
