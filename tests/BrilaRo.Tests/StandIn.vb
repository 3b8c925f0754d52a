<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Starts the SQL Server stand-in from stubs/ on a fresh database with the schema applied,
' and points both TouchSalonSystemConnectionString settings at it.
Public MustInherit Class StandInTest
    Protected Sub New()
        Dim server As New SqlServerStandIn.TdsServer(0)
        server.RunScript(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TouchSalonSystem.sql")))
        server.Start()
        Dim connectionString As String = "Data Source=127.0.0.1," & server.Port & ";Initial Catalog=TouchSalonSystem;User ID=salon;Password=salon"
        Global.BrilaRo.My.MySettings.Default("TouchSalonSystemConnectionString") = connectionString
        Global.BrilaRo.TouchSalonSystemServiceBillingTableAdapters.My.MySettings.Default("TouchSalonSystemConnectionString") = connectionString
    End Sub
End Class
