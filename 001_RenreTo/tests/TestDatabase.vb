<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Every test runs against the Pelviria catalog that the test command creates on the SQL Server
''' stand-in; the connection settings go into the registry of the run (MONO_REGISTRY_PATH).
''' </summary>
Public Class TestDatabase
    Public Const ServerName As String = "127.0.0.1,14330"

    Shared Sub New()
        Dim key = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\Pelviria\V3.x")
        key.SetValue("ServerName", ServerName)
        key.SetValue("DatabaseName", "Pelviria")
        key.SetValue("Username", "sa")
        key.SetValue("Password", "pelviria")
        key.Close()
    End Sub

    Public Sub New()
    End Sub
End Class
