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

    ''' <summary>Writes a clock-on (and its clock-off, unless Nothing) as test data: no library call books hours.</summary>
    Friend Shared Sub BookHours(orderNo As Integer, userId As Integer, clockOn As Date, clockOff As Date?)
        Using conn As New SqlClient.SqlConnection(Globals.GetConnString())
            Dim cmd As New SqlClient.SqlCommand("INSERT INTO JobHours (OrderNo, UserId, ClockOnTime, ClockOffTime) VALUES (@OrderNo, @UserId, @ClockOn, @ClockOff)", conn)
            cmd.Parameters.AddWithValue("@OrderNo", orderNo)
            cmd.Parameters.AddWithValue("@UserId", userId)
            cmd.Parameters.AddWithValue("@ClockOn", clockOn)
            cmd.Parameters.Add("@ClockOff", SqlDbType.DateTime).Value = If(clockOff.HasValue, CObj(clockOff.Value), DBNull.Value)
            conn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Class
