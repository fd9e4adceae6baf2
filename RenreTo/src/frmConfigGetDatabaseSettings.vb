''' <summary>
''' First-run dialog: asks for the database connection settings that Config writes to the registry.
''' </summary>
Public Class frmConfigGetDatabaseSettings

    Public ReadOnly Property ServerName() As String
        Get
            Return txtServerName.Text
        End Get
    End Property

    Public ReadOnly Property DatabaseName() As String
        Get
            Return txtDatabaseName.Text
        End Get
    End Property

    Public ReadOnly Property Username() As String
        Get
            Return txtUsername.Text
        End Get
    End Property

    Public ReadOnly Property Password() As String
        Get
            Return txtPassword.Text
        End Get
    End Property

End Class
