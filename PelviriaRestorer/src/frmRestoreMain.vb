' Restores a Pelviria SQL Server database from a .bak file picked in a list. On load,
' PopulateListView briefly switches on xp_cmdshell through ExecuteSQL, lists the server's backup
' folder and fills ListView1 with matching names, then switches it off again. Checking an item
' selects it and enables the restore button. The click handler guards against reentry and calls
' Restore, which reads the backup's file list, forces the target database into single-user mode,
' restores it with its files moved to the data directory and returns it to multi-user mode. Both
' directory helpers derive their paths from where master's data file lives.
Imports System.Data.SqlClient

Public Class frmRestoreMain

    Private Cfg As New RenreTo.Config
    ''' <summary>
    ''' Set while a restore click is being handled, so a second click delivered while
    ''' Application.DoEvents pumps messages returns at once.
    ''' </summary>
    Private restoring As Boolean = False
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PopulateListView()
    End Sub

    Private Sub PopulateListView()
        ' Get list of current backups from SQL Server
        Try
            ' Advanced options must be shown before xp_cmdshell can be set, and each sp_configure
            ' change takes effect only after RECONFIGURE. ExecuteSQL swallows failures, so a
            ' failed step here does not stop the listing attempt.
            ExecuteSQL("EXEC master.dbo.sp_configure 'show advanced options', 1")
            ExecuteSQL("RECONFIGURE")
            ExecuteSQL("EXEC master.dbo.sp_configure 'xp_cmdshell', 1")
            ExecuteSQL("RECONFIGURE")

            Dim backupConnection As New SqlConnection()
            Dim backupCmd As SqlCommand
            Dim backupDr As SqlDataReader

            Try
                backupCmd = New SqlCommand()
                ' Every method builds its own connection to the master catalog from the same Cfg
                ' values rather than sharing one.
                backupConnection.ConnectionString = "Data Source=" & Cfg.DatabaseServerName & ";Initial Catalog=master;User ID=" & Cfg.DatabaseUsername & ";Password=" & Cfg.DatabasePassword

                backupCmd.Connection = backupConnection
                ' dir /b prints bare file names, which xp_cmdshell returns as one row each in a
                ' single column. Single quotes in the path are doubled so the path stays inside
                ' the T-SQL string literal.
                backupCmd.CommandText = "EXEC  xp_cmdshell 'dir /b """ & Replace(GetDatabaseBackupDirectory(), "'", "''") & "*.bak""'"
                If backupCmd.Connection.State = ConnectionState.Closed Then
                    backupCmd.Connection.Open()
                End If
                backupDr = backupCmd.ExecuteReader()

                Dim lvi As ListViewItem
                Do While backupDr.Read()
                    ' xp_cmdshell returns NULL for blank output lines, and DBNull.ToString gives
                    ' an empty string, so those rows are skipped here.
                    If Not (backupDr(0).ToString = String.Empty) Then
                        ' Only files whose names contain "Pelviria" (case-sensitive) are listed,
                        ' because Restore derives the target database from the name.
                        If backupDr(0).ToString.Contains("Pelviria") Then
                            ' this is an Pelviria backup
                            lvi = New ListViewItem(backupDr(0).ToString)
                            ListView1.Items.Add(lvi)
                        End If
                    End If

                Loop

            Catch ex As Exception
                MessageBox.Show("Could not get list of backup files - " & ex.Message, "Get Backup List Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                ' Closing in Finally releases the connection even when opening or reading fails.
                backupConnection.Close()
            End Try

            ' These undo the settings above in reverse order, turning xp_cmdshell off while
            ' advanced options are still visible. The inner Catch reports listing errors without
            ' rethrowing, so this runs even when the listing fails.
            ExecuteSQL("EXEC master.dbo.sp_configure 'xp_cmdshell', 0")
            ExecuteSQL("RECONFIGURE")
            ExecuteSQL("EXEC master.dbo.sp_configure 'show advanced options', 0")
            ExecuteSQL("RECONFIGURE")
        Catch ex As Exception
            MessageBox.Show("Could not get list of backup files - " & ex.Message, "Get Backup List Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Opens a fresh connection to master for each call and runs SQL with no result expected. It
    ''' returns True on success and False on any exception, and no caller in this class checks the
    ''' result.
    ''' </summary>
    Private Function ExecuteSQL(ByVal SQL As String) As Boolean
        ' Executes arbitrary SQL commands against configured SQL Server
        Dim theConnection As New SqlConnection()
        Try
            Dim backupCmd As New SqlCommand()
            theConnection.ConnectionString = "Data Source=" & Cfg.DatabaseServerName & ";Initial Catalog=master;User ID=" & Cfg.DatabaseUsername & ";Password=" & Cfg.DatabasePassword
            backupCmd.Connection = theConnection
            backupCmd.CommandText = SQL
            If backupCmd.Connection.State = ConnectionState.Closed Then
                backupCmd.Connection.Open()
            End If
            backupCmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            ' Do nothing
            Return False
        Finally
            theConnection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Declared without As, so it returns Object, and the caller's If converts the Boolean inside.
    ''' It needs an item selected in ListView1. SelectedItems(0) is read before the Try, so an empty
    ''' selection raises an exception in the click handler instead.
    ''' </summary>
    Private Function Restore()
        ' Store current database name
        ' Set database into single user mode
        Dim backupConnection As New SqlConnection()
        Dim backupCmd As New SqlCommand()
        Dim databaseName As String
        Dim dbLogName As String
        Dim restored As Boolean = False

        backupConnection.ConnectionString = "Data Source=" & Cfg.DatabaseServerName & ";Initial Catalog=master;User ID=" & Cfg.DatabaseUsername & ";Password=" & Cfg.DatabasePassword
        backupCmd.Connection = backupConnection
        ' A name containing "Demo" anywhere, such as "PelviriaDemo_full.bak", targets
        ' PelviriaDemo. Every other listed file targets Pelviria. The logical log name follows the
        ' same choice.
        If ListView1.SelectedItems(0).Text.Contains("Demo") Then
            databaseName = "PelviriaDemo"
            dbLogName = "PelviriaDemoLog"
        Else
            databaseName = "Pelviria"
            dbLogName = "PelviriaLog"
        End If

        Try

            lblStatus.Text = "Getting file list"
            ProgressBar1.Value = 20
            ' DoEvents lets the label and progress bar repaint before the next blocking SQL call.
            Application.DoEvents()


            Dim backupFilePath As String
            backupFilePath = GetDatabaseBackupDirectory() & Me.ListView1.SelectedItems(0).Text

            ' The result set is discarded. The call's effect is to fail early, before the database
            ' is locked, if the server cannot read the backup file; control then goes to Catch and
            ' Finally.
            backupCmd.CommandText = "Restore FILELISTONLY  FROM DISK =  '" & Replace(backupFilePath, "'", "''") & "'"
            If backupCmd.Connection.State = ConnectionState.Closed Then
                backupCmd.Connection.Open()
            End If
            backupCmd.ExecuteNonQuery()

            lblStatus.Text = "Locking database to single user mode"
            ProgressBar1.Value = 40
            Application.DoEvents()

            Try

                ' ROLLBACK IMMEDIATE ends other sessions' work so RESTORE can get exclusive use of
                ' the database. Any error here is swallowed, so the restore is still attempted.
                backupCmd.CommandText = "ALTER DATABASE " & databaseName & " SET SINGLE_USER WITH ROLLBACK IMMEDIATE"
                If backupCmd.Connection.State = ConnectionState.Closed Then
                    backupCmd.Connection.Open()
                End If
                backupCmd.ExecuteNonQuery()

            Catch ex As Exception
            End Try

            lblStatus.Text = "Restoring database from backup"
            ProgressBar1.Value = 60
            Application.DoEvents()

            ' WITH MOVE expects the backup's logical file names to equal databaseName and
            ' dbLogName. For Pelviria, it places PelviriaLog as PelviriaLog.ldf and Pelviria as
            ' Pelviria.mdf under the data directory. The names are inserted unquoted, but they can
            ' only be one of the two fixed pairs chosen above.
            backupCmd.CommandText = "RESTORE DATABASE " & databaseName & " FROM DISK = '" & Replace(GetDatabaseBackupDirectory() & Me.ListView1.SelectedItems(0).Text, "'", "''") & "' With Move '" & databaseName & "' TO '" & Replace(GetDatabaseDataDirectory(), "'", "''") & databaseName & ".mdf', Move '" & dbLogName & "' TO '" & Replace(GetDatabaseDataDirectory(), "'", "''") & dbLogName & ".ldf'"
            ' Zero removes the command timeout, because a restore can run longer than the default
            ' 30 seconds.
            backupCmd.CommandTimeout = 0
            If backupCmd.Connection.State = ConnectionState.Closed Then
                backupCmd.Connection.Open()
            End If
            backupCmd.ExecuteNonQuery()

            lblStatus.Text = "Putting database back into multi-user mode"
            ProgressBar1.Value = 80
            Application.DoEvents()

            ' Finally still runs after this Return, and it reads restored to choose the final
            ' status text.
            restored = True
            Return True

        Catch ex As Exception
            lblStatus.Text = "Error: " & ex.Message
            Return False

        Finally
            ' Runs after success and failure alike, so the database does not stay single-user. If
            ' this step fails, restored is cleared so the success text is not shown, but a True
            ' already returned from the Try stays True.
            Try
                backupCmd.CommandText = "ALTER DATABASE " & databaseName & " SET MULTI_USER"
                If backupCmd.Connection.State = ConnectionState.Closed Then
                    backupCmd.Connection.Open()
                End If
                backupCmd.ExecuteNonQuery()
            Catch ex As Exception
                restored = False
                lblStatus.Text = "Error: " & ex.Message
            End Try
            If restored Then
                lblStatus.Text = "Restore complete."
            End If
            ProgressBar1.Value = 100

            Application.DoEvents()
            backupConnection.Close()
        End Try

    End Function

    ''' <summary>
    ''' Opened on master, sys.database_files lists master's own files. A physical_name such as
    ''' C:\SQL\MSSQL\DATA\master.mdf is cut before "DATA\master.mdf", giving C:\SQL\MSSQL\Backup\.
    ''' IndexOf is case-sensitive. If there is no exact match, Substring gets -1 and throws; a null
    ''' scalar also throws. Either way the method returns "".
    ''' </summary>
    Public Function GetDatabaseBackupDirectory() As String
        ' Get database backup directory
        Dim Query As String = "SELECT physical_name FROM sys.database_files WHERE name = 'master'"
        Dim connection As SqlConnection = New SqlConnection()
        connection.ConnectionString = "Data Source=" & Cfg.DatabaseServerName & ";Initial Catalog=master;User ID=" & Cfg.DatabaseUsername & ";Password=" & Cfg.DatabasePassword
        Dim cmd As SqlCommand = New SqlCommand(Query, connection)
        Try
            connection.Open()
            Dim val As String = cmd.ExecuteScalar()

            'Now we will split the returned val to remove the DATA\master.mdf portion
            Dim index As Integer = val.IndexOf("DATA\master.mdf")
            val = val.Substring(0, index)
            GetDatabaseBackupDirectory = val + "Backup\"
        Catch exp As Exception
            GetDatabaseBackupDirectory = ""
        Finally
            connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Uses the same steps as GetDatabaseBackupDirectory but appends Data\. The same example gives
    ''' C:\SQL\MSSQL\Data\, and a failure also returns "".
    ''' </summary>
    Public Function GetDatabaseDataDirectory() As String
        ' Get database data directory
        Dim Query As String = "SELECT physical_name FROM sys.database_files WHERE name = 'master'"
        Dim connection As SqlConnection = New SqlConnection()
        connection.ConnectionString = "Data Source=" & Cfg.DatabaseServerName & ";Initial Catalog=master;User ID=" & Cfg.DatabaseUsername & ";Password=" & Cfg.DatabasePassword
        Dim cmd As SqlCommand = New SqlCommand(Query, connection)
        Try
            connection.Open()
            Dim val As String = cmd.ExecuteScalar()

            'Now we will split the returned val to remove the DATA\master.mdf portion
            Dim index As Integer = val.IndexOf("DATA\master.mdf")
            val = val.Substring(0, index)
            GetDatabaseDataDirectory = val + "Data\"
        Catch exp As Exception
            GetDatabaseDataDirectory = ""
        Finally
            connection.Close()
        End Try

    End Function

    ''' <summary>
    ''' Although it is named for backup, this handler answers btnRestore. On both outcomes it
    ''' disables the restore button and relabels Cancel as Close. It closes the form only after the
    ''' success message.
    ''' </summary>
    Private Sub btnBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestore.Click
        If restoring Then Exit Sub
        restoring = True
        If Restore() Then
            lblStatus.Text = "Pelviria database successfully restored."
            Application.DoEvents()
            btnRestore.Enabled = False
            btnCancel.Text = "&Close"
            MessageBox.Show("Your Pelviria database has been successfully restored.", "Restore Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        Else
            ProgressBar1.Value = 100
            Application.DoEvents()
            btnRestore.Enabled = False
            btnCancel.Text = "&Close"
            MessageBox.Show("There was an error whilst attempting to restore your Pelviria database. Pelviria has not been restored.", "Restore Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        restoring = False
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Makes the checkboxes behave as a single choice. Every other item is unchecked, and the
    ''' clicked item is selected, because Restore reads the selection rather than the checks.
    ''' Restore is then enabled.
    ''' </summary>
    Private Sub ListView1_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles ListView1.ItemCheck
        For Each lvi As ListViewItem In ListView1.Items
            If Not (lvi.Index = e.Index) Then
                lvi.Checked = False
            End If
        Next
        ListView1.Items.Item(e.Index).Selected = True
        btnRestore.Enabled = True
    End Sub

    ''' <summary>
    ''' Keeps the selection and the checks in step. Selecting an item checks it, which raises
    ''' ItemCheck and clears the others. An empty selection, which can occur between changes, does
    ''' nothing.
    ''' </summary>
    Private Sub ListView1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        If Me.ListView1.SelectedItems.Count = 0 Then

        Else
            If Not Me.ListView1.SelectedItems(0).Checked Then
                Me.ListView1.SelectedItems(0).Checked = True
            End If
        End If
    End Sub
End Class
