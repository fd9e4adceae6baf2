''' <summary>
''' Tests Config and the connection helpers of Globals against the database of TestDatabase. It
''' covers connection strings built from the registry settings, typed values read from the database
''' and changed by SetConfigValue, and a registry value taking precedence over the database one. It
''' also checks the errors for bad or missing values and the readers for the config table and list
''' view columns, putting changed shared values back.
''' </summary>
Public Class SettingsTests
    Inherits TestDatabase

    <Fact>
    Public Sub ConnectionsAreBuiltFromTheRegistrySettings()
        Dim cfg As New Config
        ' Both strings come from the registry settings, and the demo one names the PelviriaDemo
        ' catalog.
        Assert.Equal("Data Source=" & ServerName & ";Initial Catalog=Pelviria;User ID=sa;Password=pelviria", cfg.PelviriaConnectionString)
        Assert.Contains("Initial Catalog=PelviriaDemo;", cfg.PelviriaDemoConnectionString)
        ' With no demo mutex held, GetConnString returns the live string.
        Assert.Equal(cfg.PelviriaConnectionString, Globals.GetConnString())
        Dim conn As New SqlClient.SqlConnection
        ' OpenConn gives the empty connection its string and opens it on the Pelviria catalog;
        ' CloseConn closes it again.
        Globals.OpenConn(conn)
        Assert.Equal(ConnectionState.Open, conn.State)
        Assert.Equal("Pelviria", conn.Database)
        Globals.CloseConn(conn)
        Assert.Equal(ConnectionState.Closed, conn.State)
    End Sub

    <Fact>
    Public Sub TypedValuesComeFromTheDatabaseAndSetConfigValueChangesThem()
        Dim cfg As New Config
        Assert.Equal("Pelviria Workshop", cfg.CompanyName)
        Assert.True(cfg.IsVatRegistered)
        cfg.SetConfigValue("COMPANY_START_YEAR", "2011")
        ' The text "2011" comes back as the integer 2011.
        Assert.Equal(2011, cfg.CompanyStartYear)
        cfg.SetConfigValue("COMPANY_START_YEAR", "2005")
    End Sub

    <Fact>
    Public Sub RegistryValueHidesTheDatabaseValue()
        Dim cfg As New Config
        ' A value under the registry key hides the database value of the same mnemonic; deleting
        ' it in Finally lets later reads, here and in other tests, see the database value.
        Dim key = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\Pelviria\V3.x")
        key.SetValue("LOGIN_FORM_TEXT", "from registry")
        Try
            cfg.SetConfigValue("LOGIN_FORM_TEXT", "from database")
            Assert.Equal("from registry", cfg.LoginFormText)
        Finally
            key.DeleteValue("LOGIN_FORM_TEXT")
            key.Close()
        End Try
        Assert.Equal("from database", cfg.LoginFormText)
    End Sub

    <Fact>
    Public Sub UnknownMnemonicAndNonBooleanTextRaiseTheNamedErrors()
        Dim cfg As New Config
        cfg.SetConfigValue("LABEL_PRINTER_SHOW_MANUFACTURER", "maybe")
        Try
            ' "maybe" is no boolean, so the property throws an Exception naming itself; Finally
            ' puts "False" back.
            Dim ex = Assert.Throws(Of Exception)(Function() cfg.LabelPrinterShowManufacturer)
            Assert.Contains("LabelPrinterShowManufacturer", ex.Message)
        Finally
            cfg.SetConfigValue("LABEL_PRINTER_SHOW_MANUFACTURER", "False")
        End Try

        Dim table = dsConfig.GetConfigDataTable()
        Dim row = table.Select("Mnemonic = 'EPOS_POLE_WELCOME_MESSAGE'")(0)
        ' Renaming the row makes the mnemonic missing, and the property's error then names it;
        ' Finally renames it back.
        row("Mnemonic") = "RENAMED"
        dsConfig.UpdateConfigDataTable(table)
        Try
            Dim missing = Assert.Throws(Of Exception)(Function() cfg.EposPoleWelcomeMessage)
            Assert.Contains("Could not load database config value EPOS_POLE_WELCOME_MESSAGE", missing.Message)
        Finally
            row("Mnemonic") = "EPOS_POLE_WELCOME_MESSAGE"
            dsConfig.UpdateConfigDataTable(table)
        End Try
    End Sub

    <Fact>
    Public Sub ConfigTableLoadsAndUpdatesAndListViewColumnsAreRead()
        Dim table = dsConfig.GetConfigDataTable()
        Dim row = table.Select("Mnemonic = 'REPORTS_PATH'")(0)
        ' Longer than 50 characters: the value is saved whole.
        Dim path = "/srv/pelviria/shared/reports/workshop/monthly/2026/december/"
        row("Value") = path
        dsConfig.UpdateConfigDataTable(table)
        Dim again As New dsConfig.ConfigDataTable
        dsConfig.FillConfigDataTable(again)
        ' A fresh table filled from the database shows the long value whole.
        Assert.Equal(path, again.Select("Mnemonic = 'REPORTS_PATH'")(0)("Value"))
        Assert.Equal(path, New Config().ReportsPath)

        Dim columns = dsConfig.GetListViewColumnsReader2("lvwCustomers")
        ' lvwCustomers has two column rows, the first one CustomerNo, and the reader gives 80 as
        ' the first width.
        Assert.Equal(2, columns.Count)
        Assert.Equal("CustomerNo", columns(0).Name)
        Dim reader = dsConfig.GetListViewColumnsReader("lvwCustomers")
        Assert.True(reader.Read())
        Assert.Equal(80, reader("Width"))
    End Sub
End Class
