' Picks the demo or normal database connection string for the running process, then opens and
' closes SQL connections with it. OpenConn calls GetConnString whenever it opens a connection.
Imports System.Threading
Imports System.Security.Cryptography
Imports BNRendaroBusinessLogic.Config
Public Enum WarrantyType
    Advance = 0
    NonAdvance = 1
End Enum
Public Class Globals

    Public Shared Function GetConnString() As String

        Dim createdNew As Boolean = True
        ' The name carries this process's id, so createdNew is False only if a mutex with that
        ' name already exists, and then the demo string is returned.
        Dim myMutex As System.Threading.Mutex = New Mutex(False, "PelviriaDemoMutex" & Process.GetCurrentProcess.Id, createdNew)
        ' The handle is closed at once, because only the existence test matters.
        myMutex.SafeWaitHandle.Close()

        If createdNew = False Then
            'we are in the demo app
            Dim cfg As New BNRendaroBusinessLogic.Config

            Return cfg.PelviriaDemoConnectionString

        Else
            Dim cfg As New BNRendaroBusinessLogic.Config

            Return cfg.PelviriaConnectionString

        End If


    End Function

    Public Shared Sub OpenConn(ByRef Conn As SqlClient.SqlConnection)
        ' An open connection is left untouched.
        If Conn.State <> ConnectionState.Open Then
            Conn.ConnectionString = GetConnString()
            Conn.Open()
        End If
    End Sub

    Public Shared Sub CloseConn(ByRef Conn As SqlClient.SqlConnection)
        If Conn.State <> ConnectionState.Closed Then Conn.Close()
    End Sub


End Class
