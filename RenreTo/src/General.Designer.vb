Imports System.Configuration

Public Class General
    Inherits System.ComponentModel.Component

#Region " Component Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

    End Sub
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)

    End Sub

    'Component overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents conn As System.Data.SqlClient.SqlConnection
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim AppReader As System.Configuration.AppSettingsReader = New System.Configuration.AppSettingsReader
        Me.conn = New System.Data.SqlClient.SqlConnection
        '
        'conn
        '
        Me.conn.ConnectionString = CType(AppReader.GetValue("conn.ConnectionString", GetType(System.String)), String)

    End Sub

#End Region


    Public Function GetHoursBooked(ByVal StartDate As Date, ByVal EndDate As Date) As Decimal

        Try
            conn.ConnectionString = Globals.GetConnString()
            OpenConn()
            Dim cmd As New SqlClient.SqlCommand
            cmd.CommandText = "[GetHoursBooked]"
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Connection = conn
            Dim spStartDate As New SqlClient.SqlParameter("@StartDate", StartDate)
            Dim spEndDate As New SqlClient.SqlParameter("@EndDate", EndDate)
            cmd.Parameters.Add(spStartDate)
            cmd.Parameters.Add(spEndDate)
            Return Math.Round(cmd.ExecuteScalar(), 2)

        Catch ex As Exception
            Throw (ex)
        Finally
            CloseConn()
        End Try

    End Function

    Public Function GetCompletedJobs(ByVal StartDate As Date, ByVal EndDate As Date) As Decimal

        Try
            conn.ConnectionString = Globals.GetConnString()
            OpenConn()
            Dim cmd As New SqlClient.SqlCommand
            cmd.CommandText = "[GetJobsCompleted]"
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Connection = conn
            Dim spStartDate As New SqlClient.SqlParameter("@StartDate", StartDate)
            Dim spEndDate As New SqlClient.SqlParameter("@EndDate", EndDate)
            cmd.Parameters.Add(spStartDate)
            cmd.Parameters.Add(spEndDate)
            Return Math.Round(cmd.ExecuteScalar(), 2)

        Catch ex As Exception
            Throw (ex)
        Finally
            CloseConn()
        End Try

    End Function

    Public Function GetTurnover(ByVal StartDate As Date, ByVal EndDate As Date) As Decimal

        Try
            conn.ConnectionString = Globals.GetConnString()
            OpenConn()
            Dim cmd As New SqlClient.SqlCommand
            cmd.CommandText = "[GetMonthlyTurnover]"
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Connection = conn
            Dim spStartDate As New SqlClient.SqlParameter("@StartDate", StartDate)
            Dim spEndDate As New SqlClient.SqlParameter("@EndDate", EndDate)
            cmd.Parameters.Add(spStartDate)
            cmd.Parameters.Add(spEndDate)
            Return Math.Round(cmd.ExecuteScalar(), 0)

        Catch ex As Exception
            Throw (ex)
        Finally
            CloseConn()
        End Try

    End Function

    Public Function GetProblemOrderCount() As Decimal

        Try
            conn.ConnectionString = Globals.GetConnString()
            OpenConn()
            Dim cmd As New SqlClient.SqlCommand
            cmd.CommandText = "[GetProblemOrderCount]"
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Connection = conn
            Return CInt(cmd.ExecuteScalar)

        Catch ex As Exception
            Throw (ex)
        Finally
            CloseConn()
        End Try

    End Function

    Private Sub OpenConn()
        If conn.State <> ConnectionState.Open Then conn.Open()
    End Sub

    Private Sub CloseConn()
        conn.Close()
    End Sub

End Class
