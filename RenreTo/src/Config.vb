' Exposes application settings as read-only typed properties, each resolving a mnemonic through
' GetConfigValue, which reads the value of that name under HKLM\Software\Pelviria\V3.x and falls
' back to a database query when the registry has no such value. The constructor makes sure that
' key holds ServerName, DatabaseName, Username and Password, and prompts through a settings dialog
' when any of them is missing or empty. Boolean properties accept only true/false text, and
' numeric ones go through CInt; other text becomes an exception that names the setting.
' SetConfigValue writes to the database only.
Imports System.Data.SqlClient
Imports Microsoft.Win32

''' <summary>
''' Holds no fields or cache, so every property read repeats the registry lookup and possibly a
''' database round trip; callers reading a setting inside a loop pay that cost each time.
''' </summary>
Public Class Config
	'/// PUBLIC FUNCTIONS ///

	Public ReadOnly Property EposReceiptHeader1() As String
		Get
			' Text settings like this return whatever GetConfigValue finds: a database row whose
			' value is NULL comes back as an empty string rather than Nothing, and a mnemonic
			' absent from both registry and database raises an exception instead of returning a
			' default.
			Return GetConfigValue("EPOS_RECEIPT_HEADER_1")
		End Get
	End Property

	Public ReadOnly Property EposReceiptHeader2() As String
		Get
			Return GetConfigValue("EPOS_RECEIPT_HEADER_2")
		End Get
	End Property

	Public ReadOnly Property EposReceiptHeader3() As String
		Get
			Return GetConfigValue("EPOS_RECEIPT_HEADER_3")
		End Get
	End Property

	Public ReadOnly Property EposReceiptHeader4() As String
		Get
			Return GetConfigValue("EPOS_RECEIPT_HEADER_4")
		End Get
	End Property

	Public ReadOnly Property EposReceiptHeader5() As String
		Get
			Return GetConfigValue("EPOS_RECEIPT_HEADER_5")
		End Get
	End Property

	Public ReadOnly Property EposReceiptHeader6() As String
		Get
			Return GetConfigValue("EPOS_RECEIPT_HEADER_6")
		End Get
	End Property

	Public ReadOnly Property EposReceiptFooter1() As String
		Get
			Return GetConfigValue("EPOS_RECEIPT_FOOTER_1")
		End Get
	End Property

	Public ReadOnly Property EposReceiptFooter2() As String
		Get
			Return GetConfigValue("EPOS_RECEIPT_FOOTER_2")
		End Get
	End Property

	Public ReadOnly Property EposReceiptFooter3() As String
		Get
			Return GetConfigValue("EPOS_RECEIPT_FOOTER_3")
		End Get
	End Property

	Public ReadOnly Property EposReceiptFooter4() As String
		Get
			Return GetConfigValue("EPOS_RECEIPT_FOOTER_4")
		End Get
	End Property

	Public ReadOnly Property EposReceiptFooter5() As String
		Get
			Return GetConfigValue("EPOS_RECEIPT_FOOTER_5")
		End Get
	End Property

	Public ReadOnly Property EposReceiptFooter6() As String
		Get
			Return GetConfigValue("EPOS_RECEIPT_FOOTER_6")
		End Get
	End Property

	Public ReadOnly Property SchemaVersion() As String
		Get
			Return GetConfigValue("SYS_DB_SCHEMA_VERSION")
		End Get
	End Property

	Public ReadOnly Property DatabaseName() As String
		Get
			' DatabaseName, Password, ServerName and Username use the same registry value names
			' that the constructor fills in, so once the registry holds them these four are
			' answered without touching the database.
			Return GetConfigValue("DatabaseName")
		End Get
	End Property

	Public ReadOnly Property DatabasePassword() As String
		Get
			Return GetConfigValue("Password")
		End Get
	End Property

	Public ReadOnly Property DatabaseServerName() As String
		Get
			Return GetConfigValue("ServerName")
		End Get
	End Property

	Public ReadOnly Property DatabaseUsername() As String
		Get
			Return GetConfigValue("Username")
		End Get
	End Property

	Public ReadOnly Property PelviriaConnectionString() As String
		Get
			Try
				' OpenSubKey returns Nothing when the key is absent; the GetValue calls then throw
				' and the Catch rewraps that. A single missing value concatenates as empty text,
				' e.g. an absent Password leaves the string ending in ";Password=".
				Using Key As RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("Software\Pelviria\V3.x")

					' Values are read straight from the registry rather than through
					' GetConfigValue, so there is no database fallback for any part of this
					' string.
					Return "Data Source=" & Key.GetValue("ServerName") & ";Initial Catalog=" & Key.GetValue("DatabaseName") & ";User ID=" & Key.GetValue("Username") & ";Password=" & Key.GetValue("Password")
				End Using
			Catch ex As Exception
				Throw New Exception("Could not get PelviriaConnectionString() from registry - " & ex.Message)
			End Try
		End Get
	End Property

	Public ReadOnly Property PelviriaDemoConnectionString() As String
		Get
			Try
				' Reads the same key as PelviriaConnectionString, with the same behaviour when the
				' key or a value is absent.
				Using Key As RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("Software\Pelviria\V3.x")

					' Server and credentials are the same as the live connection; only the catalog is
					' fixed to PelviriaDemo.
					Return "Data Source=" & Key.GetValue("ServerName") & ";Initial Catalog=" & "PelviriaDemo" & ";User ID=" & Key.GetValue("Username") & ";Password=" & Key.GetValue("Password")
				End Using
			Catch ex As Exception
				Throw New Exception("Could not get PelviriaConnectionString() from registry - " & ex.Message)
			End Try
		End Get
	End Property

	Public ReadOnly Property EmailSenderDatabot() As String
		Get
			' GetConfigValue is called once for the test and again for the result, so the registry
			' and possibly the database are queried twice per read.
			If GetConfigValue("EMAIL_SENDER_DATABOT") Is DBNull.Value Then
				Return String.Empty
			Else
				Return GetConfigValue("EMAIL_SENDER_DATABOT")
			End If
		End Get
	End Property

	Public ReadOnly Property SysDefaultQuoteInProgressStatus() As String
		Get
			' Lowering the text has no effect on digits. CInt also accepts decimal text and rounds
			' a tie to the even integer, e.g. "2.5" gives 2 and "3.5" gives 4; empty or
			' non-numeric text raises InvalidCastException.
			Dim Value As String = GetConfigValue("SYS_DB_OS_QUOTE_IN_PROGRESS_ID").ToLower

			Try
				' Can we cast to integer?

				SysDefaultQuoteInProgressStatus = CInt(Value)
			Catch ex As InvalidCastException
				' Only InvalidCastException is caught; text too large for an Integer, such as
				' "3000000000", raises OverflowException, which passes out unwrapped.
				Throw New Exception("Could not cast SYS_DB_OS_QUOTE_IN_PROGRESS_ID to integer - config value must be a number")
			End Try
		End Get
	End Property

	Public ReadOnly Property SysDbOrderTypeTradeSaleId() As String
		Get
			' Same parsing and return rules as SysDefaultQuoteInProgressStatus, applied to a
			' different mnemonic.
			Dim Value As String = GetConfigValue("SYS_DB_OT_TRADE_SALE_ID").ToLower

			Try
				' Can we cast to integer?

				SysDbOrderTypeTradeSaleId = CInt(Value)
			Catch ex As InvalidCastException
				Throw New Exception("Could not cast SYS_DB_OT_TRADE_SALE_ID to integer - config value must be a number")
			End Try
		End Get
	End Property

	Public ReadOnly Property SysDbOrderTypeShopSaleId() As String
		Get
			Dim Value As String = GetConfigValue("SYS_DB_OT_SHOP_SALE_ID").ToLower

			Try
				' Can we cast to integer?

				SysDbOrderTypeShopSaleId = CInt(Value)
			Catch ex As InvalidCastException
				Throw New Exception("Could not cast SYS_DB_OT_SHOP_SALE_ID to integer - config value must be a number")
			End Try
		End Get
	End Property

	Public ReadOnly Property BugReportURL() As String
		Get
			Return GetConfigValue("BUG_REPORT_URL")
		End Get
	End Property

	Public ReadOnly Property WebInfoLocalImagePath() As String
		Get
			Return GetConfigValue("WEB_INFO_LOCAL_IMAGE_PATH")
		End Get
	End Property

	Public ReadOnly Property WebInfoDatabasePath() As String
		Get
			Return GetConfigValue("WEB_INFO_DB_PATH")
		End Get
	End Property

	Public ReadOnly Property WebInfoPreviewURL() As String
		Get
			Return GetConfigValue("WEB_INFO_PREVIEW_URL")
		End Get
	End Property

	Public ReadOnly Property ReportsPath() As String
		Get
			Return GetConfigValue("REPORTS_PATH")
		End Get
	End Property

	Public ReadOnly Property ReportsHeaderImagePath() As String
		Get
			Return GetConfigValue("REPORTS_HEADER_IMAGE_PATH")
		End Get
	End Property

	Public ReadOnly Property ReportsFooterImagePath() As String
		Get
			Return GetConfigValue("REPORTS_FOOTER_IMAGE_PATH")
		End Get
	End Property

	Public ReadOnly Property ReportsHeaderText() As String
		Get
			Return GetConfigValue("REPORTS_HEADER_TEXT")
		End Get
	End Property

	Public ReadOnly Property ReportsFooterText1() As String
		Get
			Return GetConfigValue("REPORTS_FOOTER_TEXT_1")
		End Get
	End Property

	Public ReadOnly Property ReportsFooterText2() As String
		Get
			Return GetConfigValue("REPORTS_FOOTER_TEXT_2")
		End Get
	End Property

	Public ReadOnly Property ReportsFooterText3() As String
		Get
			Return GetConfigValue("REPORTS_FOOTER_TEXT_3")
		End Get
	End Property

	Public ReadOnly Property IsVATRegistered() As Boolean
		Get
			' Comparison is on the lowered text, so "True", "TRUE" and "true" all give True;
			' surrounding spaces, "1", "yes" or an empty value (including a NULL database value)
			' fall through to the exception.
			Dim Value As String = GetConfigValue("IS_VAT_REGISTERED").ToLower

			If Value = "true" Then
				Return True
			ElseIf Value = "false" Then
				Return False
			Else
				Throw New Exception("Could not cast IsVATRegistered() to Boolean - config value must be 'True' or 'False'")
			End If
		End Get
	End Property

	Public ReadOnly Property EposPoleComPort() As Integer
		Get
			' Same CInt parsing as the ID properties, but the Integer result is returned as is
			' rather than converted back to text.
			Dim Value As String = GetConfigValue("EPOS_POLE_COM_PORT").ToLower

			Try
				' Can we cast to integer?

				EposPoleComPort = CInt(Value)
			Catch ex As InvalidCastException
				Throw New Exception("Could not cast EposPoleComPort() to integer - config value must be a number")
			End Try
		End Get
	End Property

	Public ReadOnly Property EposPolePresent() As Boolean
		Get
			Dim Value As String = GetConfigValue("EPOS_POLE_PRESENT").ToLower

			If Value = "true" Then
				Return True
			ElseIf Value = "false" Then
				Return False
			Else
				Throw New Exception("Could not cast EposPolePresent() to Boolean - config value must be 'True' or 'False'")
			End If
		End Get
	End Property

	Public ReadOnly Property EposPoleWelcomeMessage() As String
		Get
			Return GetConfigValue("EPOS_POLE_WELCOME_MESSAGE")
		End Get
	End Property

	Public ReadOnly Property LoginFormText() As String
		Get
			Return GetConfigValue("LOGIN_FORM_TEXT")
		End Get
	End Property

	Public ReadOnly Property EposNoteEditorShowSpareField() As Boolean
		Get
			Dim Value As String = GetConfigValue("EPOS_NOTE_EDITOR_SHOW_SPARE_FIELD").ToLower

			If Value = "true" Then
				Return True
			ElseIf Value = "false" Then
				Return False
			Else
				Throw New Exception("Could not cast EposNoteEditorShowSpareField() to Boolean - config value must be 'True' or 'False'")
			End If
		End Get
	End Property

	Public ReadOnly Property EposNoteEditorSpareFieldName() As String
		Get
			Return GetConfigValue("EPOS_NOTE_EDITOR_SPARE_FIELD_NAME")
		End Get
	End Property

	Public ReadOnly Property EposPaymentFormShowOther() As Boolean
		Get
			Dim Value As String = GetConfigValue("EPOS_PAYMENT_FORM_SHOW_OTHER").ToLower

			If Value = "true" Then
				Return True
			ElseIf Value = "false" Then
				Return False
			Else
				Throw New Exception("Could not cast EposPaymentFormShowOther() to Boolean - config value must be 'True' or 'False'")
			End If
		End Get
	End Property

	Public ReadOnly Property EposPaymentFormOtherLabelText() As String
		Get
			Return GetConfigValue("EPOS_PAYMENT_FORM_OTHER_LABEL_TEXT")
		End Get
	End Property

	Public ReadOnly Property EposReceiptPrintIndividualLineItems() As Boolean
		Get
			Dim Value As String = GetConfigValue("EPOS_RECEIPT_PRINT_INDIVIDUAL_LINE_ITEMS").ToLower

			If Value = "true" Then
				Return True
			ElseIf Value = "false" Then
				Return False
			Else
				Throw New Exception("Could not cast EposReceiptPrintIndividualLineItems() to Boolean - config value must be 'True' or 'False'")
			End If
		End Get
	End Property

	Public ReadOnly Property ReportsPrintInvoiceNumCopies() As Integer
		Get
			' Any integer that passes the cast is returned unchanged, so "0" or a negative number
			' is accepted; no range is enforced here.
			Dim Value As String = GetConfigValue("REPORTS_PRINT_INVOICE_NUM_COPIES").ToLower

			Try
				' Can we cast to integer?

				ReportsPrintInvoiceNumCopies = CInt(Value)
			Catch ex As InvalidCastException
				Throw New Exception("Could not cast ReportsPrintInvoiceNumCopies() to integer - config value must be a number")
			End Try
		End Get
	End Property

	Public ReadOnly Property ReportsPrintDespatchNumCopies() As Integer
		Get
			Dim Value As String = GetConfigValue("REPORTS_PRINT_DESPATCH_NUM_COPIES").ToLower

			Try
				' Can we cast to integer?

				ReportsPrintDespatchNumCopies = CInt(Value)
			Catch ex As InvalidCastException
				Throw New Exception("Could not cast ReportsPrintDespatchNumCopies() to integer - config value must be a number")
			End Try
		End Get
	End Property

	Public ReadOnly Property EposReceiptPrinterPresent() As Boolean
		Get
			Dim Value As String = GetConfigValue("EPOS_RECEIPT_PRINTER_PRESENT").ToLower

			If Value = "true" Then
				Return True
			ElseIf Value = "false" Then
				Return False
			Else
				Throw New Exception("Could not cast EposReceiptPrinterPresent() to Boolean - config value must be 'True' or 'False'")
			End If
		End Get
	End Property

	Public ReadOnly Property EposAskUserWhatToPrint() As Boolean
		Get
			Dim Value As String = GetConfigValue("EPOS_ASK_USER_WHAT_TO_PRINT").ToLower

			If Value = "true" Then
				Return True
			ElseIf Value = "false" Then
				Return False
			Else
				Throw New Exception("Could not cast EposAskUserWhatToPrint() to Boolean - config value must be 'True' or 'False'")
			End If
		End Get
	End Property

	Public ReadOnly Property CompanyName() As String
		Get
			Return GetConfigValue("COMPANY_NAME")
		End Get
	End Property

	Public ReadOnly Property CompanyStartYear() As Integer
		Get
			Dim Value As String = GetConfigValue("COMPANY_START_YEAR").ToLower

			Try
				' Can we cast to integer?

				CompanyStartYear = CInt(Value)
			Catch ex As InvalidCastException
				Throw New Exception("Could not cast CompanyStartYear() to integer - config value must be a number")
			End Try
		End Get
	End Property

	Public ReadOnly Property FtpDataDirectory() As String
		Get
			Return GetConfigValue("FTP_DATA_DIRECTORY")
		End Get
	End Property

	Public ReadOnly Property FtpHostAddress() As String
		Get
			Return GetConfigValue("FTP_HOST_ADDRESS")
		End Get
	End Property

	Public ReadOnly Property FtpImageDirectory() As String
		Get
			Return GetConfigValue("FTP_IMAGE_DIRECTORY")
		End Get
	End Property

	Public ReadOnly Property FtpPassword() As String
		Get
			Return GetConfigValue("FTP_PASSWORD")
		End Get
	End Property

	Public ReadOnly Property FtpUsername() As String
		Get
			Return GetConfigValue("FTP_USERNAME")
		End Get
	End Property

	Public ReadOnly Property FtpUsePasvMode() As Boolean
		Get
			Dim Value As String = GetConfigValue("FTP_USE_PASV_MODE").ToLower

			If Value = "true" Then
				Return True
			ElseIf Value = "false" Then
				Return False
			Else
				Throw New Exception("Could not cast FtpUsePasvMode() to Boolean - config value must be 'True' or 'False'")
			End If
		End Get
	End Property

	Public ReadOnly Property StockEnableWebMenu() As Boolean
		Get
			Dim Value As String = GetConfigValue("STOCK_ENABLE_WEBSITE_MENU").ToLower

			If Value = "true" Then
				Return True
			ElseIf Value = "false" Then
				Return False
			Else
				Throw New Exception("Could not cast StockEnableWebMenu() to Boolean - config value must be 'True' or 'False'")
			End If
		End Get
	End Property

	Public ReadOnly Property StockEnablePriceChecking() As Boolean
		Get
			Dim Value As String = GetConfigValue("STOCK_ENABLE_PRICE_CHECKING").ToLower

			If Value = "true" Then
				Return True
			ElseIf Value = "false" Then
				Return False
			Else
				Throw New Exception("Could not cast StockEnablePriceChecking() to Boolean - config value must be 'True' or 'False'")
			End If
		End Get
	End Property

	Public ReadOnly Property StockPriceCheckerURL1() As String
		Get
			Return GetConfigValue("STOCK_PRICE_CHECKER_URL_1")
		End Get
	End Property

	Public ReadOnly Property StockPriceCheckerURL2() As String
		Get
			Return GetConfigValue("STOCK_PRICE_CHECKER_URL_2")
		End Get
	End Property

	Public ReadOnly Property StockPriceCheckerURL3() As String
		Get
			Return GetConfigValue("STOCK_PRICE_CHECKER_URL_3")
		End Get
	End Property

	Public ReadOnly Property StockPriceCheckerURL4() As String
		Get
			Return GetConfigValue("STOCK_PRICE_CHECKER_URL_4")
		End Get
	End Property

	Public ReadOnly Property SmtpServerName() As String
		Get
			Return GetConfigValue("SMTP_SERVER_NAME")
		End Get
	End Property

	Public ReadOnly Property SmtpAuthentication() As Boolean
		Get
			Dim Value As String = GetConfigValue("SMTP_AUTHENTICATION").ToLower

			If Value = "true" Then
				Return True
			ElseIf Value = "false" Then
				Return False
			Else
				Throw New Exception("Could not cast SmtpAuthentication() to Boolean - config value must be 'True' or 'False'")
			End If
		End Get
	End Property

	Public ReadOnly Property SmtpUsername() As String
		Get
			Return GetConfigValue("SMTP_USERNAME")
		End Get
	End Property

	Public ReadOnly Property SmtpPassword() As String
		Get
			Return GetConfigValue("SMTP_PASSWORD")
		End Get
	End Property

	Public ReadOnly Property OrderSchedule1GroupBoxName() As String
		Get
			Return GetConfigValue("ORDER_SCHEDULE_1_GROUP_BOX_NAME")
		End Get
	End Property

	Public ReadOnly Property OrderSchedule1ShowTime() As Boolean
		Get
			Dim Value As String = GetConfigValue("ORDER_SCHEDULE_1_SHOW_TIME").ToLower

			If Value = "true" Then
				Return True
			ElseIf Value = "false" Then
				Return False
			Else
				Throw New Exception("Could not cast OrderSchedule1ShowTime() to Boolean - config value must be 'True' or 'False'")
			End If
		End Get
	End Property

	Public ReadOnly Property OrderSchedule1ShowDuration() As Boolean
		Get
			Dim Value As String = GetConfigValue("ORDER_SCHEDULE_1_SHOW_DURATION").ToLower

			If Value = "true" Then
				Return True
			ElseIf Value = "false" Then
				Return False
			Else
				Throw New Exception("Could not cast OrderSchedule1ShowDuration() to Boolean - config value must be 'True' or 'False'")
			End If
		End Get
	End Property

	Public ReadOnly Property OrderSchedule2Enabled() As Boolean
		Get
			Dim Value As String = GetConfigValue("ORDER_SCHEDULE_2_ENABLED").ToLower

			If Value = "true" Then
				Return True
			ElseIf Value = "false" Then
				Return False
			Else
				Throw New Exception("Could not cast OrderSchedule2Enabled() to Boolean - config value must be 'True' or 'False'")
			End If
		End Get
	End Property

	Public ReadOnly Property OrderSchedule2GroupBoxName() As String
		Get
			Return GetConfigValue("ORDER_SCHEDULE_2_GROUP_BOX_NAME")
		End Get
	End Property

	Public ReadOnly Property OrderSchedule2ShowDate() As Boolean
		Get
			Dim Value As String = GetConfigValue("ORDER_SCHEDULE_2_SHOW_DATE").ToLower

			If Value = "true" Then
				Return True
			ElseIf Value = "false" Then
				Return False
			Else
				Throw New Exception("Could not cast OrderSchedule2ShowDate() to Boolean - config value must be 'True' or 'False'")
			End If
		End Get
	End Property

	Public ReadOnly Property OrderSchedule2ShowTime() As Boolean
		Get
			Dim Value As String = GetConfigValue("ORDER_SCHEDULE_2_SHOW_TIME").ToLower

			If Value = "true" Then
				Return True
			ElseIf Value = "false" Then
				Return False
			Else
				Throw New Exception("Could not cast OrderSchedule2ShowTime() to Boolean - config value must be 'True' or 'False'")
			End If
		End Get
	End Property

	Public ReadOnly Property OrderSchedule2ShowDuration() As Boolean
		Get
			Dim Value As String = GetConfigValue("ORDER_SCHEDULE_2_SHOW_DURATION").ToLower

			If Value = "true" Then
				Return True
			ElseIf Value = "false" Then
				Return False
			Else
				Throw New Exception("Could not cast OrderSchedule2ShowDuration() to Boolean - config value must be 'True' or 'False'")
			End If
		End Get
	End Property

	Public ReadOnly Property OrderDisplayAlternatePrintMenu() As Boolean
		Get
			Dim Value As String = GetConfigValue("ORDER_DISPLAY_ALTERNATE_PRINT_MENU").ToLower

			If Value = "true" Then
				Return True
			ElseIf Value = "false" Then
				Return False
			Else
				Throw New Exception("Could not cast OrderDisplayAlternatePrintMenu() to Boolean - config value must be 'True' or 'False'")
			End If
		End Get
	End Property

	Public ReadOnly Property LabelPrinterName() As String
		Get
			Return GetConfigValue("LABEL_PRINTER_NAME")
		End Get
	End Property

	Public ReadOnly Property LabelPrinterCompanyName() As String
		Get
			Return GetConfigValue("LABEL_PRINTER_COMPANY_NAME")
		End Get
	End Property

	Public ReadOnly Property LabelPrinterBarcodeFontName() As String
		Get
			Return GetConfigValue("LABEL_PRINTER_BARCODE_FONT_NAME")
		End Get
	End Property

	Public ReadOnly Property LabelPrinterShowManufacturer() As Boolean
		Get
			Dim Value As String = GetConfigValue("LABEL_PRINTER_SHOW_MANUFACTURER").ToLower
			If Value = "true" Then
				Return True
			ElseIf Value = "false" Then
				Return False
			Else
				Throw New Exception("Could not cast LabelPrinterShowManufacturer() to Boolean - config value must be 'True' or 'False'")
			End If
		End Get
	End Property

	''' <summary>
	''' Checks only that the registry key and its four connection values exist and are non-empty;
	''' whether they actually reach a server is not tested here.
	''' </summary>
	Public Sub New()
		' Opened read-only; writing happens in CreateRegValues, which gets its own writable handle
		' through CreateSubKey.
		Dim Key As RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("Software\Pelviria\V3.x")

		' Registry likely not to contain correct data on first run - in this case, populate it

		If Key Is Nothing Then
			' With no key at all, one prompt creates the key and all four values together.
			CreateRegValues()
		Else
			' Comparing the Object from GetValue with = Nothing treats a missing value and an
			' empty string alike. Each of the four checks can call CreateRegValues on its own.
			If Key.GetValue("ServerName") = Nothing OrElse Key.GetValue("ServerName") = String.Empty Then
				CreateRegValues()
			End If

			If Key.GetValue("DatabaseName") = Nothing OrElse Key.GetValue("DatabaseName") = String.Empty Then
				CreateRegValues()
			End If

			If Key.GetValue("Username") = Nothing OrElse Key.GetValue("Username") = String.Empty Then
				CreateRegValues()
			End If

			If Key.GetValue("Password") = Nothing OrElse Key.GetValue("Password") = String.Empty Then
				CreateRegValues()
			End If

			Key.Close()
		End If
	End Sub

	''' <summary>
	''' Shows the settings dialog modally and writes the four values only when the user confirms
	''' with OK; on cancel nothing is written, so the next Config construction prompts again.
	''' </summary>
	Private Sub CreateRegValues()
		Dim frmConfig As New frmConfigGetDatabaseSettings

		If frmConfig.ShowDialog = DialogResult.OK Then

			Dim key As Microsoft.Win32.RegistryKey
			' CreateSubKey opens the key for writing, creating it if absent; writing under
			' HKEY_LOCAL_MACHINE normally needs administrative rights, and a failure here
			' propagates to the constructor's caller.
			key = My.Computer.Registry.LocalMachine.CreateSubKey("Software\Pelviria\V3.x")

			' Stored as REG_SZ so that later GetValue calls hand back strings to GetConfigValue
			' and to the connection-string properties.
			key.SetValue("ServerName", frmConfig.ServerName, Microsoft.Win32.RegistryValueKind.String)
			key.SetValue("DatabaseName", frmConfig.DatabaseName, Microsoft.Win32.RegistryValueKind.String)
			key.SetValue("Username", frmConfig.Username, Microsoft.Win32.RegistryValueKind.String)
			key.SetValue("Password", frmConfig.Password, Microsoft.Win32.RegistryValueKind.String)

			key.Close()

		End If

		' Disposed after its properties have been read, on both the OK and cancel paths.
		frmConfig.Dispose()
	End Sub

	''' <summary>
	''' The registry wins whenever the key exists and holds a value of this name, even an empty one;
	''' only a missing key or a missing value falls through to the database.
	''' </summary>
	Private Function GetConfigValue(ByVal Mnemonic As String) As String
		' First look in the registry
		Try
			Using Key As RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("Software\Pelviria\V3.x")

				If Not Key Is Nothing Then
					' GetValue returns Object, and assigning it to a String converts it, so a
					' DWORD registry value comes back as its decimal text.
					Dim StrRegKeyValue As String = Key.GetValue(Mnemonic)
					If Not StrRegKeyValue Is Nothing Then
						Return StrRegKeyValue
					End If
				End If
			End Using
		Catch ex As Exception
			' A failure while reading the registry, such as lacking access, ends the lookup here;
			' the database is not tried in that case.
			Throw New Exception("Could not load registry config value " & Mnemonic & " - " & ex.Message)
		End Try

		' Registry value couldn't be loaded - try database
		Dim sqlConn As New SqlConnection(GetConnString)

		Try
			' Load value using TableAdapter
			Dim ta As New dsConfigTableAdapters.GetConfigValueByMnemonicTableAdapter
			' The connection is handed to the TableAdapter unopened, and the Finally closes it
			' whatever the outcome.
			ta.Connection = sqlConn

			' Get values from DB
			' We could call ExecuteScalar on a SqlCommand, but readability and robustness will be improved by using the generated dataset
			Dim r As dsConfig.GetConfigValueByMnemonicRow = ta.GetData(Mnemonic).Rows(0)

			' The first returned row is used. If the mnemonic has no row, Rows(0) has already
			' thrown, and the Catch reports it as a database failure naming the mnemonic. A NULL
			' value becomes an empty string, which the Boolean and numeric properties then reject.
			If r.IsValueNull Then
				Return String.Empty
			Else
				Return r.Value
			End If
		Catch ex As Exception
			Throw New Exception("Could not load database config value " & Mnemonic & " - " & ex.Message)
		Finally
			sqlConn.Close()
		End Try
	End Function

	''' <summary>
	''' Writes only to the database, through the UpdateConfigValue stored procedure. The registry is
	''' not touched, so if it holds a value with this mnemonic, GetConfigValue keeps returning the
	''' registry value and the update stays invisible to the properties.
	''' </summary>
	Public Sub SetConfigValue(ByVal Mnemonic As String, ByVal Value As String)
		' Try database
		Dim sqlConn As New SqlConnection(GetConnString)

		Try
			' Load record using Sql query

			Dim cmd As New SqlCommand
			cmd.Connection = sqlConn
			cmd.CommandType = CommandType.StoredProcedure
			cmd.CommandText = "[UpdateConfigValue]"

			' Instantiate parameters
			Dim paramMnemonic As New SqlParameter("@Mnemonic", Mnemonic)
			' Values go in as SqlParameter objects rather than being concatenated into the command
			' text, with their SQL types inferred from the String arguments.
			Dim paramValue As New SqlParameter("@Value", Value)

			' Add parameters
			cmd.Parameters.Add(paramMnemonic)
			cmd.Parameters.Add(paramValue)

			' Savechanges
			sqlConn.Open()
			' The connection opens just before execution. Any failure in building or running the
			' command is wrapped with the mnemonic, and the Finally's Close is harmless even if
			' Open never succeeded.
			cmd.ExecuteNonQuery()
		Catch ex As Exception
			Throw New Exception("Could not set database config value " & Mnemonic & " - " & ex.Message)
		Finally
			sqlConn.Close()
		End Try
	End Sub

End Class
