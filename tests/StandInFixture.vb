Imports System.IO

''' <summary>
''' Starts the SQL Server stand-in on the port that App.config names, loaded with WIC.sql and TestData.sql,
''' for every test in the "Database" collection.
''' </summary>
Public Class StandInFixture
    Implements IDisposable

    Private ReadOnly _server As New SqlServerStandIn.SqlServerStandIn(14331)

    Public Sub New()
        _server.RunScript(Path.Combine(AppContext.BaseDirectory, "TestData.sql"))
        _server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _server.Stop()
    End Sub
End Class

<CollectionDefinition("Database")>
Public Class DatabaseCollection
    Implements ICollectionFixture(Of StandInFixture)
End Class
