<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The restore form as the program runs it, against the SQL Server stand-in of the test command:
''' its backup folder is the stand-in's data folder\Backup, as the form itself finds it.
''' </summary>
Public Class RestorerTests
    ''' <summary>
    ''' Titles of the modal forms that ClickAndAnswer closes, in order of appearance; xUnit makes a
    ''' new instance per test, so each test starts with an empty list and can assert an exact
    ''' sequence.
    ''' </summary>
    Private ReadOnly messages As New List(Of String)

    ''' <summary>
    ''' Runs once before the class is first used and writes the connection settings the programs
    ''' read from HKLM\Software\Pelviria\V3.x; CreateSubKey opens the key if it already exists, and
    ''' writing under LocalMachine needs rights to it.
    ''' </summary>
    Shared Sub New()
        Dim key = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\Pelviria\V3.x")
        key.SetValue("ServerName", "127.0.0.1,14330")
        key.SetValue("DatabaseName", "Pelviria")
        key.SetValue("Username", "sa")
        key.SetValue("Password", "pelviria")
        key.Close()
    End Sub

    ''' <summary>
    ''' Searches nested controls too and takes the first match; a missing name throws
    ''' IndexOutOfRangeException, and a control of another type throws InvalidCastException.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>Clicks a button and answers the message box that follows, keeping its text.</summary>
    Private Sub ClickAndAnswer(button As Button)
        ' PerformClick does not return while the message box is modal, so a Windows Forms timer,
        ' whose ticks arrive through the dialog's own message loop, looks for the box every 100 ms
        ' and closes it.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If open.Modal Then
                                           messages.Add(open.Text)
                                           open.Close()
                                           timer.Stop()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        button.PerformClick()
        ' Stopped again for a click that showed no modal form, so a stray tick cannot close a
        ' dialog in a later step.
        timer.Stop()
    End Sub

    Private Shared Function OpenForm() As Pelviria_Restorer.frmRestoreMain
        Dim form As New Pelviria_Restorer.frmRestoreMain
        ' Show raises Load, and DoEvents then handles the queued messages before a test reads the
        ' controls.
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Private Shared Function BackupFolder() As String
        ' This form is never shown and only answers the directory, which must end in "Backup\"
        ' because callers append file names to it directly.
        Dim form As New Pelviria_Restorer.frmRestoreMain
        Dim folder = form.GetDatabaseBackupDirectory()
        Assert.EndsWith("Backup\", folder)
        Directory.CreateDirectory(folder)
        ' Emptied so each test sees only the files it writes itself.
        For Each old In Directory.GetFiles(folder)
            File.Delete(old)
        Next
        Return folder
    End Function

    ''' <summary>A backup on the stand-in is a copy of a catalog's file; it keeps the catalog's logical file names.</summary>
    Private Shared Sub BackUp(catalog As String, file As String)
        Dim data = New Pelviria_Restorer.frmRestoreMain().GetDatabaseDataDirectory()
        ' The data directory is joined to the catalog name directly, so "Pelviria" copies data &
        ' "Pelviria.mdf"; True overwrites an earlier file of the same name.
        IO.File.Copy(data & catalog & ".mdf", file, True)
    End Sub

    Private Shared Function Items(form As Form) As List(Of String)
        Dim names As New List(Of String)
        For Each item As ListViewItem In Find(Of ListView)(form, "ListView1").Items
            names.Add(item.Text)
        Next
        Return names
    End Function

    Private Sub Restore(form As Form, backup As String)
        Dim list = Find(Of ListView)(form, "ListView1")
        Dim item = list.Items.Cast(Of ListViewItem).First(Function(i) i.Text = backup)
        ' Selecting the item must check it and enable Restore, as the asserts require; DoEvents
        ' lets the selection handlers run first.
        item.Selected = True
        Application.DoEvents()
        Assert.True(item.Checked)
        Assert.True(Find(Of Button)(form, "btnRestore").Enabled)
        ClickAndAnswer(Find(Of Button)(form, "btnRestore"))
    End Sub

    <Fact>
    Public Sub ListsExactlyThePelviriaBackups()
        Dim folder = BackupFolder()
        ' Only two are Pelviria backups: Shop.bak lacks the prefix, and the .txt file lacks the
        ' extension.
        For Each name In {"Pelviria_Mon.bak", "PelviriaDemo_Mon.bak", "Shop.bak", "Pelviria_notes.txt"}
            IO.File.WriteAllText(folder & name, "x")
        Next
        Dim form = OpenForm()
        Dim names = Items(form)
        ' Ordinal order puts "PelviriaDemo_Mon.bak" first because "D" (0x44) sorts before "_"
        ' (0x5F).
        names.Sort(StringComparer.Ordinal)
        Assert.Equal({"PelviriaDemo_Mon.bak", "Pelviria_Mon.bak"}, names.ToArray())
        form.Close()
    End Sub

    <Fact>
    Public Sub RestoreBringsBackTheLiveCatalogOfTheBackup()
        Dim folder = BackupFolder()
        Dim userId = RenreTo.dsUsers.AddNewUser("before.backup", "pw", Nothing, False)
        ' The copy holds the user as "before.backup"; the rename below reaches only the live
        ' database, so a restored catalog shows the old name again.
        BackUp("Pelviria", folder & "Pelviria_Tue.bak")
        Dim user = RenreTo.dsUsers.GetUserById(userId)
        user.UserName = "after.backup"
        RenreTo.dsUsers.UpdateUserDetails(user)

        Dim form = OpenForm()
        Restore(form, "Pelviria_Tue.bak")
        Assert.Equal({"Restore Success"}, messages.ToArray())
        Assert.True(form.IsDisposed OrElse Not form.Visible)
        Assert.Equal("before.backup", RenreTo.dsUsers.GetUserById(userId).UserName)
    End Sub

    <Fact>
    Public Sub DemoBackupGoesToTheDemoCatalogAndALiveBackupIsRefusedThere()
        Dim folder = BackupFolder()
        ' The demo program holds this mutex, and RenreTo then connects to the demo catalog.
        Using demo As New Threading.Mutex(False, "PelviriaDemoMutex" & Process.GetCurrentProcess.Id)
            Assert.Contains("Catalog=PelviriaDemo;", RenreTo.Globals.GetConnString())
            Dim userId = RenreTo.dsUsers.AddNewUser("demo.user", "pw", Nothing, False)
            BackUp("PelviriaDemo", folder & "PelviriaDemo_Wed.bak")
            ' The live catalog's file is copied under a demo name, so it is listed with the demo
            ' backups.
            BackUp("Pelviria", folder & "PelviriaDemo_Thu.bak")
            Dim user = RenreTo.dsUsers.GetUserById(userId)
            user.UserName = "demo.changed"
            RenreTo.dsUsers.UpdateUserDetails(user)

            ' The live catalog's logical files are not the demo's, so its backup is refused.
            Restore(OpenForm(), "PelviriaDemo_Thu.bak")
            Assert.Equal({"Restore Error"}, messages.ToArray())
            Assert.Equal("demo.changed", RenreTo.dsUsers.GetUserById(userId).UserName)

            Restore(OpenForm(), "PelviriaDemo_Wed.bak")
            ' The list keeps the refused attempt's message too, since both restores run in one
            ' test.
            Assert.Equal({"Restore Error", "Restore Success"}, messages.ToArray())
            Assert.Equal("demo.user", RenreTo.dsUsers.GetUserById(userId).UserName)
        End Using
    End Sub

    <Fact>
    Public Sub UnreadableBackupEndsInTheErrorMessage()
        Dim folder = BackupFolder()
        Dim userId = RenreTo.dsUsers.AddNewUser("still.here", "pw", Nothing, False)
        IO.File.WriteAllText(folder & "Pelviria_Broken.bak", "not a backup")
        Dim form = OpenForm()
        Restore(form, "Pelviria_Broken.bak")
        Assert.Equal({"Restore Error"}, messages.ToArray())
        Assert.StartsWith("Error: ", Find(Of Label)(form, "lblStatus").Text)
        ' After a failure, Restore stays disabled and the cancel button reads "&Close", the
        ' ampersand marking its access key.
        Assert.False(Find(Of Button)(form, "btnRestore").Enabled)
        Assert.Equal("&Close", Find(Of Button)(form, "btnCancel").Text)
        Assert.Equal("still.here", RenreTo.dsUsers.GetUserById(userId).UserName)
        Find(Of Button)(form, "btnCancel").PerformClick()
        Assert.True(form.IsDisposed OrElse Not form.Visible)
    End Sub
End Class
