-- Pelviria database: tables, stored procedures and the seed rows that RenreTo and the restorer use.
-- Plain T-SQL, one batch per GO.

-- ===================== Settings and configuration =====================
CREATE TABLE Config (
    ConfigId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Mnemonic nvarchar(100) NOT NULL,
    Description nvarchar(255) NULL,
    Value nvarchar(1000) NULL
);
CREATE TABLE ListViewColumns (
    ListViewColumnId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ListViewName nvarchar(50) NOT NULL,
    Text nvarchar(50) NULL,
    Width int NULL,
    Name nvarchar(50) NULL,
    DataTypeName nvarchar(50) NULL,
    TextAlignType nvarchar(20) NULL,
    Visible bit NOT NULL
);
GO
CREATE PROCEDURE dbo.GetConfigValueByMnemonic @Mnemonic nvarchar(100) AS
    SELECT Value FROM Config WHERE Mnemonic = @Mnemonic;
GO
CREATE PROCEDURE dbo.GetConfig AS
    SELECT ConfigId, Mnemonic, Description, Value FROM Config ORDER BY Mnemonic;
GO
CREATE PROCEDURE dbo.UpdateConfig @ConfigId int, @Mnemonic nvarchar(100), @Description nvarchar(255), @Value nvarchar(1000) AS
    UPDATE Config SET Mnemonic = @Mnemonic, Description = @Description, Value = @Value WHERE ConfigId = @ConfigId;
GO
CREATE PROCEDURE dbo.UpdateConfigValue @Mnemonic nvarchar(100), @Value nvarchar(1000) AS
    UPDATE Config SET Value = @Value WHERE Mnemonic = @Mnemonic;
GO
CREATE PROCEDURE dbo.GetListViewColumns @ListViewName nvarchar(50) AS
    SELECT Text, Width, Name, DataTypeName, TextAlignType, Visible FROM ListViewColumns
    WHERE ListViewName = @ListViewName ORDER BY ListViewColumnId;
GO

-- ===================== Security, users and permissions =====================
CREATE TABLE Users (
    UserId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    UserName nvarchar(50) NOT NULL,
    Password nvarchar(100) NULL,
    Active bit NOT NULL,
    LastLogon datetime NULL,
    Email nvarchar(100) NULL,
    ReceiveAllInternalNotes bit NOT NULL
);
CREATE TABLE Permissions (
    PermissionId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Mnemonic nvarchar(50) NOT NULL,
    Description nvarchar(100) NULL,
    CategoryDescription nvarchar(100) NULL
);
CREATE TABLE UsersPermissions (
    UserId int NOT NULL,
    PermissionId int NOT NULL,
    PRIMARY KEY (UserId, PermissionId)
);
CREATE TABLE JobHours (
    JobHoursId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    OrderNo int NOT NULL,
    UserId int NOT NULL,
    ClockOnTime datetime NULL,
    ClockOffTime datetime NULL
);
GO
-- @Authenticated: 0 (AuthenticationResult.Ok) for an active user with that password, else 1 (Failed).
CREATE PROCEDURE dbo.AuthenticateUser @Username nvarchar(50), @Password nvarchar(100), @Authenticated int OUTPUT AS
BEGIN
    IF EXISTS (SELECT UserId FROM Users WHERE UserName = @Username AND Password = @Password AND Active = 1)
    BEGIN
        UPDATE Users SET LastLogon = GETDATE() WHERE UserName = @Username;
        SET @Authenticated = 0;
    END
    ELSE
        SET @Authenticated = 1;
END
GO
CREATE PROCEDURE dbo.GetAllInternalNotesUsers AS
    SELECT UserId, UserName, Email FROM Users WHERE ReceiveAllInternalNotes = 1 AND Active = 1 ORDER BY UserName;
GO
CREATE PROCEDURE dbo.IsAdministratorPasswordNull AS
    SELECT CASE WHEN Password IS NULL OR Password = '' THEN 1 ELSE 0 END FROM Users WHERE UserName = 'Administrator';
GO
-- @ShowActive = 1 lists the active users only, 0 lists every user.
CREATE PROCEDURE dbo.GetUsers @ShowActive bit AS
    SELECT UserId, UserName, Password, Active, LastLogon, Email, ReceiveAllInternalNotes FROM Users
    WHERE @ShowActive = 0 OR Active = 1 ORDER BY UserName;
GO
CREATE PROCEDURE dbo.GetJobHoursUsers @OrderNo int AS
    SELECT UserId, UserName, Password, Active, LastLogon, Email, ReceiveAllInternalNotes FROM Users
    WHERE UserId IN (SELECT UserId FROM JobHours WHERE OrderNo = @OrderNo) ORDER BY UserName;
GO
CREATE PROCEDURE dbo.GetUserById @UserId int AS
    SELECT UserId, UserName, Password, Active, LastLogon, Email, ReceiveAllInternalNotes FROM Users WHERE UserId = @UserId;
GO
CREATE PROCEDURE dbo.SetUserActiveStatus @UserId int, @Active bit AS
    UPDATE Users SET Active = @Active WHERE UserId = @UserId;
GO
CREATE PROCEDURE dbo.UpdateUserPassword @UserId int, @Password nvarchar(100) AS
    UPDATE Users SET Password = @Password WHERE UserId = @UserId;
GO
CREATE PROCEDURE dbo.UpdateUser @UserId int, @UserName nvarchar(50), @Active bit, @Email nvarchar(100), @ReceiveAllInternalNotes bit AS
    UPDATE Users SET UserName = @UserName, Active = @Active, Email = @Email, ReceiveAllInternalNotes = @ReceiveAllInternalNotes
    WHERE UserId = @UserId;
GO
CREATE PROCEDURE dbo.InsertUsersAndReturnIdentity @UserName nvarchar(50), @Password nvarchar(100), @Active bit,
    @LastLogon datetime, @Email nvarchar(100), @ReceiveAllInternalNotes bit AS
BEGIN
    INSERT INTO Users (UserName, Password, Active, LastLogon, Email, ReceiveAllInternalNotes)
    VALUES (@UserName, @Password, @Active, @LastLogon, @Email, @ReceiveAllInternalNotes);
    SELECT CAST(SCOPE_IDENTITY() AS int);
END
GO
CREATE PROCEDURE dbo.InsertUserPermission @UserId int, @PermissionId int AS
    INSERT INTO UsersPermissions (UserId, PermissionId) VALUES (@UserId, @PermissionId);
GO
CREATE PROCEDURE dbo.DeleteUserPermission @UserId int, @PermissionId int AS
    DELETE FROM UsersPermissions WHERE UserId = @UserId AND PermissionId = @PermissionId;
GO
CREATE PROCEDURE dbo.GetAdministratorUserId @UserName nvarchar(50) AS
    SELECT UserId FROM Users WHERE UserName = @UserName;
GO
CREATE PROCEDURE dbo.GetUsersPermissionsByUserId @UserId int AS
    SELECT UserId, PermissionId FROM UsersPermissions WHERE UserId = @UserId;
GO
CREATE PROCEDURE dbo.SelectUserHasPermission @UserId int, @Permission nvarchar(50) AS
    SELECT COUNT(*) AS Total FROM UsersPermissions up INNER JOIN Permissions p ON p.PermissionId = up.PermissionId
    WHERE up.UserId = @UserId AND p.Mnemonic = @Permission;
GO
CREATE PROCEDURE dbo.GetPermissions AS
    SELECT PermissionId, Mnemonic, Description, CategoryDescription FROM Permissions ORDER BY CategoryDescription, Description;
GO

-- ===================== Tax =====================
CREATE TABLE TaxRates (
    TaxId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    TaxCode nvarchar(10) NOT NULL,
    TaxRate float NOT NULL,
    TaxDescription nvarchar(50) NULL,
    IsDefault bit NOT NULL DEFAULT 0
);
GO
CREATE PROCEDURE dbo.GetVatRatesFormatted AS
    SELECT TaxId, CONCAT(TaxCode, ' - ', TaxDescription, ' (', TaxRate, '%)') AS FormattedDescription
    FROM TaxRates ORDER BY TaxCode;
GO

-- ===================== Seed rows =====================
INSERT INTO Users (UserName, Password, Active, LastLogon, Email, ReceiveAllInternalNotes)
VALUES ('Administrator', NULL, 1, NULL, NULL, 0);
INSERT INTO Permissions (Mnemonic, Description, CategoryDescription) VALUES ('ADMIN_USERS', 'Manage users', 'Administration');
INSERT INTO Permissions (Mnemonic, Description, CategoryDescription) VALUES ('ADMIN_CONFIG', 'Change the configuration', 'Administration');
INSERT INTO Permissions (Mnemonic, Description, CategoryDescription) VALUES ('ORDERS_EDIT', 'Edit orders', 'Orders');
INSERT INTO Permissions (Mnemonic, Description, CategoryDescription) VALUES ('STOCK_EDIT', 'Edit stock items', 'Stock');
INSERT INTO TaxRates (TaxCode, TaxRate, TaxDescription, IsDefault) VALUES ('S', 17.5, 'Standard', 1);
INSERT INTO TaxRates (TaxCode, TaxRate, TaxDescription, IsDefault) VALUES ('Z', 0, 'Zero rated', 0);
INSERT INTO ListViewColumns (ListViewName, Text, Width, Name, DataTypeName, TextAlignType, Visible) VALUES ('lvwCustomers', 'Customer No', 80, 'CustomerNo', 'Integer', 'Left', 1);
INSERT INTO ListViewColumns (ListViewName, Text, Width, Name, DataTypeName, TextAlignType, Visible) VALUES ('lvwCustomers', 'Company', 150, 'Company', 'String', 'Left', 1);
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('BUG_REPORT_URL', 'Bug report url', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('COMPANY_NAME', 'Company name', 'Pelviria Workshop');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('COMPANY_START_YEAR', 'Company start year', '2005');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('EMAIL_SENDER_DATABOT', 'Email sender databot', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('EPOS_ASK_USER_WHAT_TO_PRINT', 'Epos ask user what to print', 'False');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('EPOS_NOTE_EDITOR_SHOW_SPARE_FIELD', 'Epos note editor show spare field', 'False');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('EPOS_NOTE_EDITOR_SPARE_FIELD_NAME', 'Epos note editor spare field name', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('EPOS_PAYMENT_FORM_OTHER_LABEL_TEXT', 'Epos payment form other label text', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('EPOS_PAYMENT_FORM_SHOW_OTHER', 'Epos payment form show other', 'False');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('EPOS_POLE_COM_PORT', 'Epos pole com port', '1');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('EPOS_POLE_PRESENT', 'Epos pole present', 'False');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('EPOS_POLE_WELCOME_MESSAGE', 'Epos pole welcome message', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('EPOS_RECEIPT_FOOTER_1', 'Epos receipt footer 1', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('EPOS_RECEIPT_FOOTER_2', 'Epos receipt footer 2', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('EPOS_RECEIPT_FOOTER_3', 'Epos receipt footer 3', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('EPOS_RECEIPT_FOOTER_4', 'Epos receipt footer 4', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('EPOS_RECEIPT_FOOTER_5', 'Epos receipt footer 5', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('EPOS_RECEIPT_FOOTER_6', 'Epos receipt footer 6', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('EPOS_RECEIPT_HEADER_1', 'Epos receipt header 1', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('EPOS_RECEIPT_HEADER_2', 'Epos receipt header 2', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('EPOS_RECEIPT_HEADER_3', 'Epos receipt header 3', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('EPOS_RECEIPT_HEADER_4', 'Epos receipt header 4', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('EPOS_RECEIPT_HEADER_5', 'Epos receipt header 5', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('EPOS_RECEIPT_HEADER_6', 'Epos receipt header 6', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('EPOS_RECEIPT_PRINTER_PRESENT', 'Epos receipt printer present', 'False');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('EPOS_RECEIPT_PRINT_INDIVIDUAL_LINE_ITEMS', 'Epos receipt print individual line items', 'False');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('FTP_DATA_DIRECTORY', 'Ftp data directory', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('FTP_HOST_ADDRESS', 'Ftp host address', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('FTP_IMAGE_DIRECTORY', 'Ftp image directory', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('FTP_PASSWORD', 'Ftp password', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('FTP_USERNAME', 'Ftp username', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('FTP_USE_PASV_MODE', 'Ftp use pasv mode', 'False');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('IS_VAT_REGISTERED', 'Is vat registered', 'True');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('LABEL_PRINTER_BARCODE_FONT_NAME', 'Label printer barcode font name', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('LABEL_PRINTER_COMPANY_NAME', 'Label printer company name', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('LABEL_PRINTER_NAME', 'Label printer name', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('LABEL_PRINTER_SHOW_MANUFACTURER', 'Label printer show manufacturer', 'False');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('LOGIN_FORM_TEXT', 'Login form text', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('ORDER_DISPLAY_ALTERNATE_PRINT_MENU', 'Order display alternate print menu', 'False');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('ORDER_SCHEDULE_1_GROUP_BOX_NAME', 'Order schedule 1 group box name', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('ORDER_SCHEDULE_1_SHOW_DURATION', 'Order schedule 1 show duration', 'False');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('ORDER_SCHEDULE_1_SHOW_TIME', 'Order schedule 1 show time', 'False');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('ORDER_SCHEDULE_2_ENABLED', 'Order schedule 2 enabled', 'False');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('ORDER_SCHEDULE_2_GROUP_BOX_NAME', 'Order schedule 2 group box name', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('ORDER_SCHEDULE_2_SHOW_DATE', 'Order schedule 2 show date', 'False');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('ORDER_SCHEDULE_2_SHOW_DURATION', 'Order schedule 2 show duration', 'False');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('ORDER_SCHEDULE_2_SHOW_TIME', 'Order schedule 2 show time', 'False');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('REPORTS_FOOTER_IMAGE_PATH', 'Reports footer image path', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('REPORTS_FOOTER_TEXT_1', 'Reports footer text 1', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('REPORTS_FOOTER_TEXT_2', 'Reports footer text 2', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('REPORTS_FOOTER_TEXT_3', 'Reports footer text 3', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('REPORTS_HEADER_IMAGE_PATH', 'Reports header image path', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('REPORTS_HEADER_TEXT', 'Reports header text', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('REPORTS_PATH', 'Reports path', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('REPORTS_PRINT_DESPATCH_NUM_COPIES', 'Reports print despatch num copies', '1');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('REPORTS_PRINT_INVOICE_NUM_COPIES', 'Reports print invoice num copies', '1');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('SMTP_AUTHENTICATION', 'Smtp authentication', 'False');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('SMTP_PASSWORD', 'Smtp password', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('SMTP_SERVER_NAME', 'Smtp server name', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('SMTP_USERNAME', 'Smtp username', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('STOCK_ENABLE_PRICE_CHECKING', 'Stock enable price checking', 'False');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('STOCK_ENABLE_WEBSITE_MENU', 'Stock enable website menu', 'False');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('STOCK_PRICE_CHECKER_URL_1', 'Stock price checker url 1', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('STOCK_PRICE_CHECKER_URL_2', 'Stock price checker url 2', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('STOCK_PRICE_CHECKER_URL_3', 'Stock price checker url 3', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('STOCK_PRICE_CHECKER_URL_4', 'Stock price checker url 4', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('SYS_DB_OS_QUOTE_IN_PROGRESS_ID', 'Sys db os quote in progress id', '1');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('SYS_DB_OT_SHOP_SALE_ID', 'Sys db ot shop sale id', '1');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('SYS_DB_OT_TRADE_SALE_ID', 'Sys db ot trade sale id', '2');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('SYS_DB_SCHEMA_VERSION', 'Sys db schema version', '3');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('WEB_INFO_DB_PATH', 'Web info db path', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('WEB_INFO_LOCAL_IMAGE_PATH', 'Web info local image path', '');
INSERT INTO Config (Mnemonic, Description, Value) VALUES ('WEB_INFO_PREVIEW_URL', 'Web info preview url', '');
GO
