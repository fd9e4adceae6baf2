Imports System.Data.SqlClient

Public Module Globals
    ''' <summary>
    ''' Reads the string from the "conn.ConnectionString" key of appSettings; a missing key makes
    ''' AppSettingsReader throw.
    ''' </summary>
    Function GetConnString() As String
        Dim ar As New System.Configuration.AppSettingsReader
        Return CStr(ar.GetValue("conn.ConnectionString", GetType(System.String)))
    End Function
    Public Sub CloseConn(ByRef conn As SqlClient.SqlConnection)
        If conn.State = ConnectionState.Open Then
            conn.Close()
        End If
    End Sub
    ''' <summary>
    ''' Opens only a connection that is not already open, using whatever connection string it
    ''' already holds.
    ''' </summary>
    Public Sub OpenConn(ByRef conn As SqlClient.SqlConnection)
        If conn.State <> ConnectionState.Open Then
            conn.Open()
        End If
    End Sub
End Module
