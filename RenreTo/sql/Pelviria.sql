-- Pelviria database: tables, stored procedures and the seed rows that RenreTo and the restorer use.
-- Plain T-SQL, one batch per GO.

-- ===================== Settings and configuration =====================
CREATE TABLE Config (
    ConfigId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Mnemonic nvarchar(100) NOT NULL,
    Description nvarchar(255) NULL,
    Value nvarchar(1000) NULL
);
CREATE TABLE ListViews (
    ListViewId int NOT NULL PRIMARY KEY,
    ListViewName nvarchar(50) NOT NULL
);
CREATE TABLE ListViewColumns (
    ListViewColumnId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ListViewId int NOT NULL,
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
    SELECT c.Text, c.Width, c.Name, c.DataTypeName, c.TextAlignType, c.Visible
    FROM ListViewColumns c INNER JOIN ListViews v ON v.ListViewId = c.ListViewId
    WHERE v.ListViewName = @ListViewName ORDER BY c.ListViewColumnId;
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

-- ===================== Customers =====================
CREATE TABLE CUSTOMERS (
    CustomerId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CustomerNo int NULL,
    CUSTOMER_NAME nvarchar(50) NULL,
    ADDRESS_1 nvarchar(50) NULL,
    ADDRESS_2 nvarchar(50) NULL,
    ADDRESS_3 nvarchar(50) NULL,
    Town nvarchar(50) NULL,
    County nvarchar(50) NULL,
    POST_CODE nvarchar(50) NULL,
    Country nvarchar(50) NULL,
    TEL_NO nvarchar(50) NULL,
    FAX_NO nvarchar(50) NULL,
    CONTACT_NAME nvarchar(50) NULL,
    CONTACT_TEL nvarchar(50) NULL,
    CONTACT_FAX nvarchar(50) NULL,
    CONTACT_EMAIL nvarchar(50) NULL,
    WEB_ADDRESS nvarchar(50) NULL,
    Notes ntext NULL,
    EMAIL_NEWS bit NULL,
    PAYMENT_TERMS nvarchar(50) NULL,
    Title nvarchar(50) NULL,
    FIRST_NAME nvarchar(50) NULL,
    Surname nvarchar(50) NULL,
    JOB_TITLE nvarchar(50) NULL,
    Department nvarchar(50) NULL,
    Company nvarchar(50) NULL,
    TEL_NO2 nvarchar(50) NULL,
    TEL_NO3 nvarchar(50) NULL,
    DelAddress1 nvarchar(50) NULL,
    DelAddress2 nvarchar(50) NULL,
    DelAddress3 nvarchar(50) NULL,
    DelTown nvarchar(50) NULL,
    DelCounty nvarchar(50) NULL,
    DelPostcode nvarchar(50) NULL,
    DelTitle nvarchar(50) NULL,
    DelFirstname nvarchar(50) NULL,
    DelSurname nvarchar(50) NULL,
    DelJobTitle nvarchar(50) NULL,
    DelDepartment nvarchar(50) NULL,
    DelCompany nvarchar(50) NULL,
    DelTelephone nvarchar(50) NULL,
    DelEmail nvarchar(50) NULL,
    HISTORY ntext NULL,
    Active bit NOT NULL DEFAULT 1
);
GO
CREATE PROCEDURE dbo.GetCustomerById @CustomerId int AS
    SELECT CustomerId, CustomerNo, CUSTOMER_NAME, ADDRESS_1, ADDRESS_2, ADDRESS_3, Town, County, POST_CODE, Country, TEL_NO, FAX_NO, CONTACT_NAME, CONTACT_TEL, CONTACT_FAX, CONTACT_EMAIL, WEB_ADDRESS, Notes, EMAIL_NEWS, PAYMENT_TERMS, Title, FIRST_NAME, Surname, JOB_TITLE, Department, Company, TEL_NO2, TEL_NO3, DelAddress1, DelAddress2, DelAddress3, DelTown, DelCounty, DelPostcode, DelTitle, DelFirstname, DelSurname, DelJobTitle, DelDepartment, DelCompany, DelTelephone, DelEmail, HISTORY, Active FROM CUSTOMERS WHERE CustomerId = @CustomerId;
GO
CREATE PROCEDURE dbo.GetCustomerDetailsByCustomerNo @CustomerNo int AS
    SELECT CustomerId, CustomerNo, CUSTOMER_NAME, ADDRESS_1, ADDRESS_2, ADDRESS_3, Town, County, POST_CODE, Country, TEL_NO, FAX_NO, CONTACT_NAME, CONTACT_TEL, CONTACT_FAX, CONTACT_EMAIL, WEB_ADDRESS, Notes, EMAIL_NEWS, PAYMENT_TERMS, Title, FIRST_NAME, Surname, JOB_TITLE, Department, Company, TEL_NO2, TEL_NO3, DelAddress1, DelAddress2, DelAddress3, DelTown, DelCounty, DelPostcode, DelTitle, DelFirstname, DelSurname, DelJobTitle, DelDepartment, DelCompany, DelTelephone, DelEmail, HISTORY, Active FROM CUSTOMERS WHERE CustomerNo = @CustomerNo;
GO
-- The new customer's number is its id; the row is read back so that the caller's row gets both.
CREATE PROCEDURE dbo.InsertCustomerDetails
    @CustomerName nvarchar(50),
    @Address1 nvarchar(50),
    @Address2 nvarchar(50),
    @Address3 nvarchar(50),
    @Town nvarchar(50),
    @County nvarchar(50),
    @Postcode nvarchar(50),
    @Country nvarchar(50),
    @Telephone1 nvarchar(50),
    @Fax nvarchar(50),
    @ContactName nvarchar(50),
    @Telephone2 nvarchar(50),
    @ContactFax nvarchar(50),
    @Email nvarchar(50),
    @Web nvarchar(50),
    @Notes ntext,
    @EmailNews bit,
    @PaymentTerms nvarchar(50),
    @Title nvarchar(50),
    @Firstname nvarchar(50),
    @Surname nvarchar(50),
    @JobTitle nvarchar(50),
    @Department nvarchar(50),
    @Company nvarchar(50),
    @Telephone3 nvarchar(50),
    @Telephone4 nvarchar(50),
    @DelAddress1 nvarchar(50),
    @DelAddress2 nvarchar(50),
    @DelAddress3 nvarchar(50),
    @DelTown nvarchar(50),
    @DelCounty nvarchar(50),
    @DelPostcode nvarchar(50),
    @DelTitle nvarchar(50),
    @DelFirstname nvarchar(50),
    @DelSurname nvarchar(50),
    @DelJobTitle nvarchar(50),
    @DelDepartment nvarchar(50),
    @DelCompany nvarchar(50),
    @DelTelephone nvarchar(50),
    @DelEmail nvarchar(50)
AS
BEGIN
    INSERT INTO CUSTOMERS (CUSTOMER_NAME, ADDRESS_1, ADDRESS_2, ADDRESS_3, Town, County, POST_CODE, Country, TEL_NO, FAX_NO, CONTACT_NAME, CONTACT_TEL, CONTACT_FAX, CONTACT_EMAIL, WEB_ADDRESS, Notes, EMAIL_NEWS, PAYMENT_TERMS, Title, FIRST_NAME, Surname, JOB_TITLE, Department, Company, TEL_NO2, TEL_NO3, DelAddress1, DelAddress2, DelAddress3, DelTown, DelCounty, DelPostcode, DelTitle, DelFirstname, DelSurname, DelJobTitle, DelDepartment, DelCompany, DelTelephone, DelEmail, Active)
    VALUES (@CustomerName, @Address1, @Address2, @Address3, @Town, @County, @Postcode, @Country, @Telephone1, @Fax, @ContactName, @Telephone2, @ContactFax, @Email, @Web, @Notes, @EmailNews, @PaymentTerms, @Title, @Firstname, @Surname, @JobTitle, @Department, @Company, @Telephone3, @Telephone4, @DelAddress1, @DelAddress2, @DelAddress3, @DelTown, @DelCounty, @DelPostcode, @DelTitle, @DelFirstname, @DelSurname, @DelJobTitle, @DelDepartment, @DelCompany, @DelTelephone, @DelEmail, 1);
    UPDATE CUSTOMERS SET CustomerNo = CustomerId WHERE CustomerId = SCOPE_IDENTITY();
    SELECT CustomerId, CustomerNo, CUSTOMER_NAME, ADDRESS_1, ADDRESS_2, ADDRESS_3, Town, County, POST_CODE, Country, TEL_NO, FAX_NO, CONTACT_NAME, CONTACT_TEL, CONTACT_FAX, CONTACT_EMAIL, WEB_ADDRESS, Notes, EMAIL_NEWS, PAYMENT_TERMS, Title, FIRST_NAME, Surname, JOB_TITLE, Department, Company, TEL_NO2, TEL_NO3, DelAddress1, DelAddress2, DelAddress3, DelTown, DelCounty, DelPostcode, DelTitle, DelFirstname, DelSurname, DelJobTitle, DelDepartment, DelCompany, DelTelephone, DelEmail, HISTORY, Active FROM CUSTOMERS WHERE CustomerId = SCOPE_IDENTITY();
END
GO
CREATE PROCEDURE dbo.UpdateCustomerDetails
    @CustomerId int,
    @CustomerName nvarchar(50),
    @Address1 nvarchar(50),
    @Address2 nvarchar(50),
    @Address3 nvarchar(50),
    @Town nvarchar(50),
    @County nvarchar(50),
    @Postcode nvarchar(50),
    @Country nvarchar(50),
    @Telephone1 nvarchar(50),
    @Fax nvarchar(50),
    @ContactName nvarchar(50),
    @Telephone2 nvarchar(50),
    @ContactFax nvarchar(50),
    @Email nvarchar(50),
    @Web nvarchar(50),
    @Notes ntext,
    @EmailNews bit,
    @PaymentTerms nvarchar(50),
    @Title nvarchar(50),
    @Firstname nvarchar(50),
    @Surname nvarchar(50),
    @JobTitle nvarchar(50),
    @Department nvarchar(50),
    @Company nvarchar(50),
    @Telephone3 nvarchar(50),
    @Telephone4 nvarchar(50),
    @DelAddress1 nvarchar(50),
    @DelAddress2 nvarchar(50),
    @DelAddress3 nvarchar(50),
    @DelTown nvarchar(50),
    @DelCounty nvarchar(50),
    @DelPostcode nvarchar(50),
    @DelTitle nvarchar(50),
    @DelFirstname nvarchar(50),
    @DelSurname nvarchar(50),
    @DelJobTitle nvarchar(50),
    @DelDepartment nvarchar(50),
    @DelCompany nvarchar(50),
    @DelTelephone nvarchar(50),
    @DelEmail nvarchar(50)
AS
    UPDATE CUSTOMERS SET CUSTOMER_NAME = @CustomerName,
        ADDRESS_1 = @Address1,
        ADDRESS_2 = @Address2,
        ADDRESS_3 = @Address3,
        Town = @Town,
        County = @County,
        POST_CODE = @Postcode,
        Country = @Country,
        TEL_NO = @Telephone1,
        FAX_NO = @Fax,
        CONTACT_NAME = @ContactName,
        CONTACT_TEL = @Telephone2,
        CONTACT_FAX = @ContactFax,
        CONTACT_EMAIL = @Email,
        WEB_ADDRESS = @Web,
        Notes = @Notes,
        EMAIL_NEWS = @EmailNews,
        PAYMENT_TERMS = @PaymentTerms,
        Title = @Title,
        FIRST_NAME = @Firstname,
        Surname = @Surname,
        JOB_TITLE = @JobTitle,
        Department = @Department,
        Company = @Company,
        TEL_NO2 = @Telephone3,
        TEL_NO3 = @Telephone4,
        DelAddress1 = @DelAddress1,
        DelAddress2 = @DelAddress2,
        DelAddress3 = @DelAddress3,
        DelTown = @DelTown,
        DelCounty = @DelCounty,
        DelPostcode = @DelPostcode,
        DelTitle = @DelTitle,
        DelFirstname = @DelFirstname,
        DelSurname = @DelSurname,
        DelJobTitle = @DelJobTitle,
        DelDepartment = @DelDepartment,
        DelCompany = @DelCompany,
        DelTelephone = @DelTelephone,
        DelEmail = @DelEmail
    WHERE CustomerId = @CustomerId;
GO
CREATE PROCEDURE dbo.DeleteCustomer @CustomerId int AS
    DELETE FROM CUSTOMERS WHERE CustomerId = @CustomerId;
GO
CREATE PROCEDURE dbo.GetLatestCustomerId AS
    SELECT MAX(CustomerId) FROM CUSTOMERS;
GO
CREATE PROCEDURE dbo.GetCustomersBrief @SearchTerm varchar(20) AS
    SELECT LTRIM(CONCAT(FIRST_NAME, ' ', Surname)) AS FullName, ADDRESS_1 AS Address, POST_CODE AS Postcode,
        Company AS CompanyName, CustomerId
    FROM CUSTOMERS
    WHERE Active = 1 AND (FIRST_NAME LIKE CONCAT('%', @SearchTerm, '%') OR Surname LIKE CONCAT('%', @SearchTerm, '%')
        OR Company LIKE CONCAT('%', @SearchTerm, '%') OR POST_CODE LIKE CONCAT('%', @SearchTerm, '%'))
    ORDER BY Surname, FIRST_NAME;
GO
-- The rows StartIndex to EndIndex (from 1) of the customers matching SearchString, sorted on the list
-- view's column SortColumn (0 customer number, 1 town, 2 county, 3 post code, 4 telephone, 5 first
-- name, 6 surname, 7 company, 8 e-mail, 9 contact telephone); SortDirection 2 (SortOrder.Descending)
-- sorts downwards.
CREATE PROCEDURE dbo.GetCustomerByVirtualListviewIndex @StartIndex int, @EndIndex int, @SearchString nvarchar(50), @SortColumn int, @SortDirection int AS
    SELECT CustomerId, CustomerNo, TOWN, COUNTY, POST_CODE, TEL_NO, FIRST_NAME, SURNAME, COMPANY, Contact_Email, CONTACT_TEL
    FROM (SELECT CustomerId, CustomerNo, Town AS TOWN, County AS COUNTY, POST_CODE, TEL_NO, FIRST_NAME,
            Surname AS SURNAME, Company AS COMPANY, CONTACT_EMAIL AS Contact_Email, CONTACT_TEL,
            ROW_NUMBER() OVER (ORDER BY
                CASE WHEN @SortDirection <> 2 THEN CASE @SortColumn WHEN 1 THEN Town WHEN 2 THEN County WHEN 3 THEN POST_CODE WHEN 4 THEN TEL_NO WHEN 5 THEN FIRST_NAME WHEN 6 THEN Surname WHEN 7 THEN Company WHEN 8 THEN CONTACT_EMAIL WHEN 9 THEN CONTACT_TEL END END ASC,
                CASE WHEN @SortDirection = 2 THEN CASE @SortColumn WHEN 1 THEN Town WHEN 2 THEN County WHEN 3 THEN POST_CODE WHEN 4 THEN TEL_NO WHEN 5 THEN FIRST_NAME WHEN 6 THEN Surname WHEN 7 THEN Company WHEN 8 THEN CONTACT_EMAIL WHEN 9 THEN CONTACT_TEL END END DESC,
                CASE WHEN @SortDirection <> 2 THEN CustomerNo END ASC,
                CASE WHEN @SortDirection = 2 THEN CustomerNo END DESC) AS RowNo
        FROM CUSTOMERS
        WHERE Active = 1 AND (@SearchString IS NULL OR @SearchString = ''
        OR FIRST_NAME LIKE CONCAT('%', @SearchString, '%') OR Surname LIKE CONCAT('%', @SearchString, '%')
        OR Company LIKE CONCAT('%', @SearchString, '%') OR POST_CODE LIKE CONCAT('%', @SearchString, '%')
        OR Town LIKE CONCAT('%', @SearchString, '%') OR TEL_NO LIKE CONCAT('%', @SearchString, '%'))) AS Window
    WHERE RowNo BETWEEN @StartIndex AND @EndIndex
    ORDER BY RowNo;
GO
CREATE PROCEDURE dbo.GetCustomerVirtualListviewItemCount @StartIndex int, @EndIndex int, @SearchString nvarchar(50), @SortColumn int, @SortDirection int AS
    SELECT COUNT(*) FROM CUSTOMERS
    WHERE Active = 1 AND (@SearchString IS NULL OR @SearchString = ''
        OR FIRST_NAME LIKE CONCAT('%', @SearchString, '%') OR Surname LIKE CONCAT('%', @SearchString, '%')
        OR Company LIKE CONCAT('%', @SearchString, '%') OR POST_CODE LIKE CONCAT('%', @SearchString, '%')
        OR Town LIKE CONCAT('%', @SearchString, '%') OR TEL_NO LIKE CONCAT('%', @SearchString, '%'));
GO

-- ===================== Suppliers =====================
CREATE TABLE VENDORS (
    VENDOR_ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    VENDOR_NAME nvarchar(50) NULL,
    ADDRESS_1 nvarchar(50) NULL,
    ADDRESS_2 nvarchar(50) NULL,
    ADDRESS_3 nvarchar(50) NULL,
    TOWN nvarchar(50) NULL,
    COUNTY nvarchar(50) NULL,
    POST_CODE nvarchar(10) NULL,
    COUNTRY nvarchar(50) NULL,
    TEL_NO nvarchar(20) NULL,
    FAX_NO nvarchar(20) NULL,
    CONTACT_NAME nvarchar(50) NULL,
    CONTACT_TEL nvarchar(20) NULL,
    CONTACT_FAX nvarchar(20) NULL,
    CONTACT_EMAIL nvarchar(50) NULL,
    WEB_ADDRESS nvarchar(50) NULL,
    ACCOUNT_NO nvarchar(20) NULL,
    CREDIT_ACCOUNT bit NULL,
    NOTES ntext NULL
);
GO
CREATE PROCEDURE dbo.SelectSuppliers AS
    SELECT VENDOR_ID, VENDOR_NAME, ADDRESS_1, ADDRESS_2, ADDRESS_3, TOWN, COUNTY, POST_CODE, COUNTRY, TEL_NO, FAX_NO, CONTACT_NAME, CONTACT_TEL, CONTACT_FAX, CONTACT_EMAIL, WEB_ADDRESS, ACCOUNT_NO, CREDIT_ACCOUNT, NOTES FROM VENDORS ORDER BY VENDOR_NAME;
GO
-- A NULL search string lists every supplier.
CREATE PROCEDURE dbo.GetSuppliersBySearchString @SearchString nvarchar(50) = NULL AS
    SELECT VENDOR_ID, VENDOR_NAME, ADDRESS_1, ADDRESS_2, ADDRESS_3, TOWN, COUNTY, POST_CODE, COUNTRY, TEL_NO, FAX_NO, CONTACT_NAME, CONTACT_TEL, CONTACT_FAX, CONTACT_EMAIL, WEB_ADDRESS, ACCOUNT_NO, CREDIT_ACCOUNT, NOTES FROM VENDORS
    WHERE @SearchString IS NULL OR VENDOR_NAME LIKE CONCAT('%', @SearchString, '%') OR CONTACT_NAME LIKE CONCAT('%', @SearchString, '%')
    ORDER BY VENDOR_NAME;
GO
CREATE PROCEDURE dbo.GetSupplierByNo @SupplierId int AS
    SELECT VENDOR_ID, VENDOR_NAME, ADDRESS_1, ADDRESS_2, ADDRESS_3, TOWN, COUNTY, POST_CODE, COUNTRY, TEL_NO, FAX_NO, CONTACT_NAME, CONTACT_TEL, CONTACT_FAX, CONTACT_EMAIL, WEB_ADDRESS, ACCOUNT_NO, CREDIT_ACCOUNT, NOTES FROM VENDORS WHERE VENDOR_ID = @SupplierId;
GO
CREATE PROCEDURE dbo.GetSupplierNameByNO @SupplierId int AS
    SELECT VENDOR_NAME FROM VENDORS WHERE VENDOR_ID = @SupplierId;
GO
CREATE PROCEDURE dbo.InsertSuppliers
    @VENDOR_NAME nvarchar(50),
    @ADDRESS_1 nvarchar(50),
    @ADDRESS_2 nvarchar(50),
    @ADDRESS_3 nvarchar(50),
    @TOWN nvarchar(50),
    @COUNTY nvarchar(50),
    @POST_CODE nvarchar(10),
    @COUNTRY nvarchar(50),
    @TEL_NO nvarchar(20),
    @FAX_NO nvarchar(20),
    @CONTACT_NAME nvarchar(50),
    @CONTACT_TEL nvarchar(20),
    @CONTACT_FAX nvarchar(20),
    @CONTACT_EMAIL nvarchar(50),
    @WEB_ADDRESS nvarchar(50),
    @ACCOUNT_NO nvarchar(20),
    @CREDIT_ACCOUNT bit,
    @NOTES ntext
AS
BEGIN
    INSERT INTO VENDORS (VENDOR_NAME, ADDRESS_1, ADDRESS_2, ADDRESS_3, TOWN, COUNTY, POST_CODE, COUNTRY, TEL_NO, FAX_NO, CONTACT_NAME, CONTACT_TEL, CONTACT_FAX, CONTACT_EMAIL, WEB_ADDRESS, ACCOUNT_NO, CREDIT_ACCOUNT, NOTES)
    VALUES (@VENDOR_NAME, @ADDRESS_1, @ADDRESS_2, @ADDRESS_3, @TOWN, @COUNTY, @POST_CODE, @COUNTRY, @TEL_NO, @FAX_NO, @CONTACT_NAME, @CONTACT_TEL, @CONTACT_FAX, @CONTACT_EMAIL, @WEB_ADDRESS, @ACCOUNT_NO, @CREDIT_ACCOUNT, @NOTES);
    SELECT VENDOR_ID, VENDOR_NAME, ADDRESS_1, ADDRESS_2, ADDRESS_3, TOWN, COUNTY, POST_CODE, COUNTRY, TEL_NO, FAX_NO, CONTACT_NAME, CONTACT_TEL, CONTACT_FAX, CONTACT_EMAIL, WEB_ADDRESS, ACCOUNT_NO, CREDIT_ACCOUNT, NOTES FROM VENDORS WHERE VENDOR_ID = SCOPE_IDENTITY();
END
GO
CREATE PROCEDURE dbo.UpdateSuppliers
    @VENDOR_NAME nvarchar(50),
    @ADDRESS_1 nvarchar(50),
    @ADDRESS_2 nvarchar(50),
    @ADDRESS_3 nvarchar(50),
    @TOWN nvarchar(50),
    @COUNTY nvarchar(50),
    @POST_CODE nvarchar(10),
    @COUNTRY nvarchar(50),
    @TEL_NO nvarchar(20),
    @FAX_NO nvarchar(20),
    @CONTACT_NAME nvarchar(50),
    @CONTACT_TEL nvarchar(20),
    @CONTACT_FAX nvarchar(20),
    @CONTACT_EMAIL nvarchar(50),
    @WEB_ADDRESS nvarchar(50),
    @ACCOUNT_NO nvarchar(20),
    @CREDIT_ACCOUNT bit,
    @NOTES ntext,
    @Original_VENDOR_ID int,
    @Original_ACCOUNT_NO nvarchar(20),
    @Original_ADDRESS_1 nvarchar(50),
    @Original_ADDRESS_2 nvarchar(50),
    @Original_ADDRESS_3 nvarchar(50),
    @Original_CONTACT_EMAIL nvarchar(50),
    @Original_CONTACT_FAX nvarchar(20),
    @Original_CONTACT_NAME nvarchar(50),
    @Original_CONTACT_TEL nvarchar(20),
    @Original_COUNTRY nvarchar(50),
    @Original_COUNTY nvarchar(50),
    @Original_CREDIT_ACCOUNT bit,
    @Original_FAX_NO nvarchar(20),
    @Original_NOTES ntext,
    @Original_POST_CODE nvarchar(10),
    @Original_TEL_NO nvarchar(20),
    @Original_TOWN nvarchar(50),
    @Original_WEB_ADDRESS nvarchar(50),
    @Original_VENDOR_NAME nvarchar(50),
    @VENDOR_ID int
AS
BEGIN
    UPDATE VENDORS SET VENDOR_NAME = @VENDOR_NAME,
        ADDRESS_1 = @ADDRESS_1,
        ADDRESS_2 = @ADDRESS_2,
        ADDRESS_3 = @ADDRESS_3,
        TOWN = @TOWN,
        COUNTY = @COUNTY,
        POST_CODE = @POST_CODE,
        COUNTRY = @COUNTRY,
        TEL_NO = @TEL_NO,
        FAX_NO = @FAX_NO,
        CONTACT_NAME = @CONTACT_NAME,
        CONTACT_TEL = @CONTACT_TEL,
        CONTACT_FAX = @CONTACT_FAX,
        CONTACT_EMAIL = @CONTACT_EMAIL,
        WEB_ADDRESS = @WEB_ADDRESS,
        ACCOUNT_NO = @ACCOUNT_NO,
        CREDIT_ACCOUNT = @CREDIT_ACCOUNT,
        NOTES = @NOTES
    WHERE VENDOR_ID = @Original_VENDOR_ID;
    SELECT VENDOR_ID, VENDOR_NAME, ADDRESS_1, ADDRESS_2, ADDRESS_3, TOWN, COUNTY, POST_CODE, COUNTRY, TEL_NO, FAX_NO, CONTACT_NAME, CONTACT_TEL, CONTACT_FAX, CONTACT_EMAIL, WEB_ADDRESS, ACCOUNT_NO, CREDIT_ACCOUNT, NOTES FROM VENDORS WHERE VENDOR_ID = @VENDOR_ID;
END
GO
CREATE PROCEDURE dbo.DeleteSuppliers @Original_VENDOR_ID int AS
    DELETE FROM VENDORS WHERE VENDOR_ID = @Original_VENDOR_ID;
GO

-- ===================== Manufacturers =====================
CREATE TABLE MANUFACTURERS (
    MAUN_ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    MANUFACTURER_NAME nvarchar(50) NOT NULL
);
GO
CREATE PROCEDURE dbo.SelectManufacturers AS
    SELECT MAUN_ID, MANUFACTURER_NAME FROM MANUFACTURERS ORDER BY MANUFACTURER_NAME;
GO
CREATE PROCEDURE dbo.InsertManufacturers @MANUFACTURER_NAME nvarchar(50) AS
BEGIN
    INSERT INTO MANUFACTURERS (MANUFACTURER_NAME) VALUES (@MANUFACTURER_NAME);
    SELECT MAUN_ID, MANUFACTURER_NAME FROM MANUFACTURERS WHERE MAUN_ID = SCOPE_IDENTITY();
END
GO
CREATE PROCEDURE dbo.UpdateManufacturers @MANUFACTURER_NAME nvarchar(50), @Original_MAUN_ID int,
    @Original_MANUFACTURER_NAME nvarchar(50), @MAUN_ID int AS
BEGIN
    UPDATE MANUFACTURERS SET MANUFACTURER_NAME = @MANUFACTURER_NAME
    WHERE MAUN_ID = @Original_MAUN_ID AND MANUFACTURER_NAME = @Original_MANUFACTURER_NAME;
    SELECT MAUN_ID, MANUFACTURER_NAME FROM MANUFACTURERS WHERE MAUN_ID = @MAUN_ID;
END
GO
CREATE PROCEDURE dbo.DeleteManufacturers @Original_MAUN_ID int, @Original_MANUFACTURER_NAME nvarchar(50) AS
    DELETE FROM MANUFACTURERS WHERE MAUN_ID = @Original_MAUN_ID AND MANUFACTURER_NAME = @Original_MANUFACTURER_NAME;
GO
CREATE PROCEDURE dbo.GetManufacturerById @ManufacturerId int AS
    SELECT MANUFACTURER_NAME FROM MANUFACTURERS WHERE MAUN_ID = @ManufacturerId;
GO

-- ===================== Stock items, item types and lookups =====================
CREATE TABLE ITEM_TYPES (
    TYPE_ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    TYPE nvarchar(50) NOT NULL,
    PRIVATE bit NOT NULL DEFAULT 0
);
CREATE TABLE SUB_ITEM_TYPES (
    ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    SUB_TYPE nvarchar(50) NOT NULL,
    PARENT_TYPE_ID int NOT NULL
);
CREATE TABLE ITEMS (
    StockId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    StockCode nvarchar(50) NULL,
    DESCRIPTION nvarchar(255) NULL,
    TYPE_ID int NULL,
    MAUN_ID int NULL,
    MANU_STOCK_CODE nvarchar(50) NULL,
    COST_PRICE money NULL,
    MARKUP real NULL,
    COMMENTS nvarchar(255) NULL,
    STOCK_LEVEL int NULL,
    DISCONTINUED bit NULL,
    MIN_STOCK_LEVEL int NULL,
    WEB_INFO bit NOT NULL DEFAULT 0,
    SUB_TYPE_ID int NULL,
    PRICE_CHANGE_DATE datetime NULL,
    VENDOR_STOCK_CODE nvarchar(50) NULL,
    EAN_CODE nvarchar(50) NULL,
    WEB_INFO_PIC_CHANGED bit NULL,
    ORDER_AMOUNT int NULL,
    ReorderWhenLow bit NOT NULL DEFAULT 0,
    VendorId int NULL,
    Vendor_Name nvarchar(50) NULL,
    Retail_Margin float NULL,
    Trade_Margin float NULL,
    TaxId int NULL
);
GO
CREATE PROCEDURE dbo.SelectItemTypes AS
    SELECT TYPE_ID, TYPE, PRIVATE FROM ITEM_TYPES ORDER BY TYPE;
GO
CREATE PROCEDURE dbo.GetSubItemsByParentType @ParentTypeId int AS
    SELECT ID, SUB_TYPE, PARENT_TYPE_ID FROM SUB_ITEM_TYPES WHERE PARENT_TYPE_ID = @ParentTypeId ORDER BY SUB_TYPE;
GO
CREATE PROCEDURE dbo.GetItemTypeByTypeId @TypeId int AS
    SELECT TYPE FROM ITEM_TYPES WHERE TYPE_ID = @TypeId;
GO
CREATE PROCEDURE dbo.GetItemSubTypeBySubTypeId @SubTypeId int AS
    SELECT SUB_TYPE FROM SUB_ITEM_TYPES WHERE ID = @SubTypeId;
GO
CREATE PROCEDURE dbo.InsertItemType @ITEM_NAME nvarchar(50) AS
    INSERT INTO ITEM_TYPES (TYPE, PRIVATE) VALUES (@ITEM_NAME, 0);
GO
CREATE PROCEDURE dbo.InsertSubItemType @ITEM_NAME nvarchar(50), @PARENT_ID int AS
    INSERT INTO SUB_ITEM_TYPES (SUB_TYPE, PARENT_TYPE_ID) VALUES (@ITEM_NAME, @PARENT_ID);
GO
CREATE PROCEDURE dbo.UpdateItemTypeName @ID int, @TYPE nvarchar(50) AS
    UPDATE ITEM_TYPES SET TYPE = @TYPE WHERE TYPE_ID = @ID;
GO
CREATE PROCEDURE dbo.UpdateSubItemTypeName @SUB_ID int, @SUB_TYPE nvarchar(50) AS
    UPDATE SUB_ITEM_TYPES SET SUB_TYPE = @SUB_TYPE WHERE ID = @SUB_ID;
GO
-- A type goes with its sub types.
CREATE PROCEDURE dbo.DeleteItemType @ID int AS
BEGIN
    DELETE FROM SUB_ITEM_TYPES WHERE PARENT_TYPE_ID = @ID;
    DELETE FROM ITEM_TYPES WHERE TYPE_ID = @ID;
END
GO
CREATE PROCEDURE dbo.DeleteSubItemType @ID int AS
    DELETE FROM SUB_ITEM_TYPES WHERE ID = @ID;
GO
CREATE PROCEDURE dbo.GetVebdorsLookup AS
    SELECT VENDOR_ID, VENDOR_NAME FROM VENDORS ORDER BY VENDOR_NAME;
GO
CREATE PROCEDURE dbo.GetItemDetailsBySKU @SKU int AS
    SELECT StockId, StockCode, DESCRIPTION, TYPE_ID, MAUN_ID, MANU_STOCK_CODE, COST_PRICE, MARKUP, COMMENTS, STOCK_LEVEL,
        DISCONTINUED, MIN_STOCK_LEVEL, WEB_INFO, SUB_TYPE_ID, PRICE_CHANGE_DATE, VENDOR_STOCK_CODE, EAN_CODE,
        WEB_INFO_PIC_CHANGED, ORDER_AMOUNT, ReorderWhenLow, VendorId, Vendor_Name, Retail_Margin, Trade_Margin, TaxId
    FROM ITEMS WHERE StockId = @SKU;
GO
-- Called by the Stock component (with @STOCK_CODE and @MARKUP) and by the dsItem adapter (with
-- @StockCode, the margins and @TaxId); what a caller does not send stays at its default. The new
-- item's id is the result.
CREATE PROCEDURE dbo.InsertStockItem
    @STOCK_CODE int = NULL, @StockCode nvarchar(50) = NULL, @DESCRIPTION nvarchar(255), @TYPE_ID int, @MAUN_ID int,
    @MANU_STOCK_CODE nvarchar(50), @COST_PRICE money, @MARKUP real = NULL, @VendorId int, @COMMENTS nvarchar(255),
    @STOCK_LEVEL int, @DISCONTINUED bit, @MIN_STOCK_LEVEL int, @WEB_INFO bit, @SUB_TYPE_ID int,
    @PRICE_CHANGE_DATE datetime, @VENDOR_STOCK_CODE nvarchar(50), @EAN_CODE nvarchar(50), @WEB_INFO_PIC_CHANGED bit,
    @ORDER_AMOUNT int, @ReorderWhenLow bit, @Retail_Margin float = NULL, @Trade_Margin float = NULL, @TaxId int = NULL
AS
BEGIN
    INSERT INTO ITEMS (StockCode, DESCRIPTION, TYPE_ID, MAUN_ID, MANU_STOCK_CODE, COST_PRICE, MARKUP, COMMENTS, STOCK_LEVEL,
        DISCONTINUED, MIN_STOCK_LEVEL, WEB_INFO, SUB_TYPE_ID, PRICE_CHANGE_DATE, VENDOR_STOCK_CODE, EAN_CODE,
        WEB_INFO_PIC_CHANGED, ORDER_AMOUNT, ReorderWhenLow, VendorId, Vendor_Name, Retail_Margin, Trade_Margin, TaxId)
    VALUES (@StockCode, @DESCRIPTION, @TYPE_ID, @MAUN_ID, @MANU_STOCK_CODE, @COST_PRICE, @MARKUP, @COMMENTS, @STOCK_LEVEL,
        @DISCONTINUED, @MIN_STOCK_LEVEL, ISNULL(@WEB_INFO, 0), @SUB_TYPE_ID, @PRICE_CHANGE_DATE, @VENDOR_STOCK_CODE, @EAN_CODE,
        @WEB_INFO_PIC_CHANGED, @ORDER_AMOUNT, ISNULL(@ReorderWhenLow, 0), @VendorId,
        (SELECT VENDOR_NAME FROM VENDORS WHERE VENDOR_ID = @VendorId), @Retail_Margin, @Trade_Margin, @TaxId);
    SELECT CAST(SCOPE_IDENTITY() AS int);
END
GO
CREATE PROCEDURE dbo.UpdateItem
    @StockId int, @StockCode nvarchar(50) = NULL, @DESCRIPTION nvarchar(255), @TYPE_ID int, @MAUN_ID int,
    @MANU_STOCK_CODE nvarchar(50), @COST_PRICE money, @MARKUP real = NULL, @VendorId int, @COMMENTS nvarchar(255),
    @STOCK_LEVEL int, @DISCONTINUED bit, @MIN_STOCK_LEVEL int, @WEB_INFO bit, @SUB_TYPE_ID int,
    @PRICE_CHANGE_DATE datetime, @VENDOR_STOCK_CODE nvarchar(50), @EAN_CODE nvarchar(50), @WEB_INFO_PIC_CHANGED bit,
    @ORDER_AMOUNT int, @ReorderWhenLow bit, @Retail_Margin float = NULL, @Trade_Margin float = NULL, @TaxId int = NULL
AS
    UPDATE ITEMS SET StockCode = ISNULL(@StockCode, StockCode), DESCRIPTION = @DESCRIPTION, TYPE_ID = @TYPE_ID,
        MAUN_ID = @MAUN_ID, MANU_STOCK_CODE = @MANU_STOCK_CODE, COST_PRICE = @COST_PRICE, MARKUP = ISNULL(@MARKUP, MARKUP),
        COMMENTS = @COMMENTS, STOCK_LEVEL = @STOCK_LEVEL, DISCONTINUED = @DISCONTINUED, MIN_STOCK_LEVEL = @MIN_STOCK_LEVEL,
        WEB_INFO = ISNULL(@WEB_INFO, 0), SUB_TYPE_ID = @SUB_TYPE_ID, PRICE_CHANGE_DATE = @PRICE_CHANGE_DATE,
        VENDOR_STOCK_CODE = @VENDOR_STOCK_CODE, EAN_CODE = @EAN_CODE, WEB_INFO_PIC_CHANGED = @WEB_INFO_PIC_CHANGED,
        ORDER_AMOUNT = @ORDER_AMOUNT, ReorderWhenLow = ISNULL(@ReorderWhenLow, 0), VendorId = @VendorId,
        Vendor_Name = (SELECT VENDOR_NAME FROM VENDORS WHERE VENDOR_ID = @VendorId),
        Retail_Margin = ISNULL(@Retail_Margin, Retail_Margin), Trade_Margin = ISNULL(@Trade_Margin, Trade_Margin),
        TaxId = ISNULL(@TaxId, TaxId)
    WHERE StockId = @StockId;
GO
CREATE PROCEDURE dbo.StockItemExists @SKU nvarchar(50) AS
    SELECT CASE WHEN EXISTS (SELECT StockId FROM ITEMS WHERE StockId = @SKU) THEN 1 ELSE 0 END;
GO
CREATE PROCEDURE dbo.GetSKUFromEAN @EAN nvarchar(50) AS
    SELECT StockId FROM ITEMS WHERE EAN_CODE = @EAN;
GO
CREATE PROCEDURE dbo.UpdateItemPrice @SKU int, @Price money AS
    UPDATE ITEMS SET COST_PRICE = @Price, PRICE_CHANGE_DATE = GETDATE() WHERE StockId = @SKU;
GO
CREATE PROCEDURE dbo.UpdateStockDifference @SKU int, @StockDifference int AS
    UPDATE ITEMS SET STOCK_LEVEL = ISNULL(STOCK_LEVEL, 0) + @StockDifference WHERE StockId = @SKU;
GO
CREATE PROCEDURE dbo.UpdateStockLevel @SKU int, @StockLevel int AS
    UPDATE ITEMS SET STOCK_LEVEL = @StockLevel WHERE StockId = @SKU;
GO
CREATE PROCEDURE dbo.GetStockLevelBySku @SKU int AS
    SELECT STOCK_LEVEL FROM ITEMS WHERE StockId = @SKU;
GO
CREATE PROCEDURE dbo.GetStockBuyPrice @SKU int AS
    SELECT COST_PRICE FROM ITEMS WHERE StockId = @SKU;
GO
-- The retail price ex VAT: cost divided by (100 - retail margin) times 100.
CREATE PROCEDURE dbo.GetStockSellPrice @SKU int AS
    SELECT ROUND(COST_PRICE / (100 - ISNULL(Retail_Margin, 0)) * 100, 2) FROM ITEMS WHERE StockId = @SKU;
GO
CREATE PROCEDURE dbo.GetStockDiscontinued @SKU int AS
    SELECT DISCONTINUED FROM ITEMS WHERE StockId = @SKU;
GO
CREATE PROCEDURE dbo.GetItemCount AS
    SELECT COUNT(*) FROM ITEMS;
GO
CREATE PROCEDURE dbo.GetItemTypesCount AS
    SELECT COUNT(*) FROM ITEM_TYPES;
GO
CREATE PROCEDURE dbo.GetManufacturerCount AS
    SELECT COUNT(*) FROM MANUFACTURERS;
GO
CREATE PROCEDURE dbo.GetProductSubcategoryCount AS
    SELECT COUNT(*) FROM SUB_ITEM_TYPES;
GO
CREATE PROCEDURE dbo.GetSupplierCount AS
    SELECT COUNT(*) FROM VENDORS;
GO
CREATE PROCEDURE dbo.GetProductBrief @SearchTerm varchar(20) AS
    SELECT i.StockId, i.DESCRIPTION,
        ROUND(i.COST_PRICE / (100 - ISNULL(i.Retail_Margin, 0)) * 100 * (100 + ISNULL(t.TaxRate, 0)) / 100, 2) AS IncVatPrice
    FROM ITEMS i LEFT JOIN TaxRates t ON t.TaxId = i.TaxId
    WHERE i.DESCRIPTION LIKE CONCAT('%', @SearchTerm, '%') OR i.StockCode = @SearchTerm OR i.EAN_CODE = @SearchTerm
    ORDER BY i.DESCRIPTION;
GO
-- The stock list of a type and sub type (their ids; NULL or empty for any), discontinued items only
-- when @ViewDiscontinued is '1'.
CREATE PROCEDURE dbo.GetStockItemsByType @ItemType nvarchar(10), @SubItemType nvarchar(10), @ViewDiscontinued varchar(1) AS
    SELECT i.StockId AS STOCK_CODE, m.MANUFACTURER_NAME, s.SUB_TYPE, i.DESCRIPTION, i.Vendor_Name AS VENDOR_NAME,
        ROUND(i.COST_PRICE / (100 - ISNULL(i.Retail_Margin, 0)) * 100, 2) AS RetailPrice,
        ROUND(i.COST_PRICE / (100 - ISNULL(i.Retail_Margin, 0)) * 100 * (100 + ISNULL(t.TaxRate, 0)) / 100, 2) AS RetailIncVATPrice,
        i.STOCK_LEVEL, i.WEB_INFO, i.PRICE_CHANGE_DATE, i.MIN_STOCK_LEVEL, i.DISCONTINUED
    FROM ITEMS i LEFT JOIN MANUFACTURERS m ON m.MAUN_ID = i.MAUN_ID
        LEFT JOIN SUB_ITEM_TYPES s ON s.ID = i.SUB_TYPE_ID LEFT JOIN TaxRates t ON t.TaxId = i.TaxId
    WHERE (ISNULL(@ItemType, '') = '' OR i.TYPE_ID = @ItemType)
        AND (ISNULL(@SubItemType, '') = '' OR i.SUB_TYPE_ID = @SubItemType)
        AND (@ViewDiscontinued = '1' OR ISNULL(i.DISCONTINUED, 0) = 0)
    ORDER BY i.DESCRIPTION;
GO
CREATE PROCEDURE dbo.GetStockItemsByKeyword @keyword nvarchar(50), @ItemType nvarchar(10), @SubItemType nvarchar(10), @ViewDiscontinued varchar(1) AS
    SELECT i.StockId AS STOCK_CODE, m.MANUFACTURER_NAME, s.SUB_TYPE, i.DESCRIPTION, i.Vendor_Name AS VENDOR_NAME,
        ROUND(i.COST_PRICE / (100 - ISNULL(i.Retail_Margin, 0)) * 100, 2) AS RetailPrice,
        ROUND(i.COST_PRICE / (100 - ISNULL(i.Retail_Margin, 0)) * 100 * (100 + ISNULL(t.TaxRate, 0)) / 100, 2) AS RetailIncVATPrice,
        i.STOCK_LEVEL, i.WEB_INFO, i.PRICE_CHANGE_DATE, i.MIN_STOCK_LEVEL, i.DISCONTINUED
    FROM ITEMS i LEFT JOIN MANUFACTURERS m ON m.MAUN_ID = i.MAUN_ID
        LEFT JOIN SUB_ITEM_TYPES s ON s.ID = i.SUB_TYPE_ID LEFT JOIN TaxRates t ON t.TaxId = i.TaxId
    WHERE (i.DESCRIPTION LIKE CONCAT('%', @keyword, '%') OR m.MANUFACTURER_NAME LIKE CONCAT('%', @keyword, '%')
            OR i.MANU_STOCK_CODE LIKE CONCAT('%', @keyword, '%'))
        AND (ISNULL(@ItemType, '') = '' OR i.TYPE_ID = @ItemType)
        AND (ISNULL(@SubItemType, '') = '' OR i.SUB_TYPE_ID = @SubItemType)
        AND (@ViewDiscontinued = '1' OR ISNULL(i.DISCONTINUED, 0) = 0)
    ORDER BY i.DESCRIPTION;
GO

-- ===================== Price checker =====================
CREATE PROCEDURE dbo.pcSelectItemsByVendorId @VendorId int AS
    SELECT StockId AS STOCK_CODE, COST_PRICE, PRICE_CHANGE_DATE, VENDOR_STOCK_CODE, VendorId FROM ITEMS
    WHERE VendorId = @VendorId ORDER BY VENDOR_STOCK_CODE;
GO
CREATE PROCEDURE dbo.pcInsertItemsByVendorId @COST_PRICE money, @PRICE_CHANGE_DATE datetime, @VENDOR_STOCK_CODE nvarchar(50), @VendorId int AS
BEGIN
    INSERT INTO ITEMS (COST_PRICE, PRICE_CHANGE_DATE, VENDOR_STOCK_CODE, VendorId, WEB_INFO, ReorderWhenLow)
    VALUES (@COST_PRICE, @PRICE_CHANGE_DATE, @VENDOR_STOCK_CODE, @VendorId, 0, 0);
    SELECT StockId AS STOCK_CODE, COST_PRICE, PRICE_CHANGE_DATE, VENDOR_STOCK_CODE, VendorId FROM ITEMS WHERE StockId = SCOPE_IDENTITY();
END
GO
CREATE PROCEDURE dbo.pcUpdateItemsByVendorId @COST_PRICE money, @PRICE_CHANGE_DATE datetime, @VENDOR_STOCK_CODE nvarchar(50), @VendorId int,
    @Original_STOCK_CODE int, @Original_COST_PRICE money, @Original_PRICE_CHANGE_DATE datetime,
    @Original_VENDOR_STOCK_CODE nvarchar(50), @Original_VendorId int, @STOCK_CODE int AS
BEGIN
    UPDATE ITEMS SET COST_PRICE = @COST_PRICE, PRICE_CHANGE_DATE = @PRICE_CHANGE_DATE, VENDOR_STOCK_CODE = @VENDOR_STOCK_CODE,
        VendorId = @VendorId
    WHERE StockId = @Original_STOCK_CODE;
    SELECT StockId AS STOCK_CODE, COST_PRICE, PRICE_CHANGE_DATE, VENDOR_STOCK_CODE, VendorId FROM ITEMS WHERE StockId = @STOCK_CODE;
END
GO
CREATE PROCEDURE dbo.pcDeleteItemsByVendorId @Original_STOCK_CODE int, @Original_COST_PRICE money, @Original_PRICE_CHANGE_DATE datetime,
    @Original_VENDOR_STOCK_CODE nvarchar(50), @Original_VendorId int AS
    DELETE FROM ITEMS WHERE StockId = @Original_STOCK_CODE;
GO

-- ===================== Tax rates =====================
CREATE PROCEDURE dbo.GetTaxRates AS
    SELECT TaxId, TaxCode, TaxRate, TaxDescription FROM TaxRates ORDER BY TaxCode;
GO
CREATE PROCEDURE dbo.GetTaxRate @TaxId int AS
    SELECT TaxRate FROM TaxRates WHERE TaxId = @TaxId;
GO
CREATE PROCEDURE dbo.GetTaxRateByTaxCode @TaxCode nvarchar(10) AS
    SELECT TaxRate FROM TaxRates WHERE TaxCode = @TaxCode;
GO
CREATE PROCEDURE dbo.GetTaxCode @TaxId int AS
    SELECT TaxCode FROM TaxRates WHERE TaxId = @TaxId;
GO
CREATE PROCEDURE dbo.GetTaxIdByTaxCode @TaxCode nvarchar(10) AS
    SELECT TaxId FROM TaxRates WHERE TaxCode = @TaxCode;
GO
CREATE PROCEDURE dbo.InsertTaxRate @TaxCode nvarchar(10), @TaxRate float, @TaxDescription nvarchar(50) AS
BEGIN
    INSERT INTO TaxRates (TaxCode, TaxRate, TaxDescription, IsDefault) VALUES (@TaxCode, @TaxRate, @TaxDescription, 0);
    SELECT TaxId, TaxCode, TaxRate, TaxDescription FROM TaxRates WHERE TaxId = SCOPE_IDENTITY();
END
GO
CREATE PROCEDURE dbo.UpdateTaxRate @TaxId int, @TaxCode nvarchar(10), @TaxRate float, @TaxDescription nvarchar(50) AS
    UPDATE TaxRates SET TaxCode = @TaxCode, TaxRate = @TaxRate, TaxDescription = @TaxDescription WHERE TaxId = @TaxId;
GO
CREATE PROCEDURE dbo.DeleteTaxRate @Original_TaxId int AS
    DELETE FROM TaxRates WHERE TaxId = @Original_TaxId;
GO
-- One default rate at a time.
CREATE PROCEDURE dbo.UpdateDefaultVATRate @TaxId int AS
    UPDATE TaxRates SET IsDefault = CASE WHEN TaxId = @TaxId THEN 1 ELSE 0 END;
GO
CREATE PROCEDURE dbo.GetDefaultTaxRate AS
    SELECT TaxRate FROM TaxRates WHERE IsDefault = 1;
GO
CREATE PROCEDURE dbo.GetDefaultTaxId AS
    SELECT TaxId FROM TaxRates WHERE IsDefault = 1;
GO
CREATE PROCEDURE dbo.GetDefaultTaxCode AS
    SELECT TaxCode FROM TaxRates WHERE IsDefault = 1;
GO
-- The number of stock items that use the rate.
CREATE PROCEDURE dbo.IsTaxRateBeingUsed @TaxId int AS
    SELECT COUNT(*) FROM ITEMS WHERE TaxId = @TaxId;
GO
CREATE PROCEDURE dbo.UpdateProductListToUseDefaultVATCode @DefaultTaxId int AS
    UPDATE ITEMS SET TaxId = @DefaultTaxId;
GO

-- ===================== Orders =====================
CREATE TABLE ORDER_STATUS (
    StatusId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    OrderStatus nvarchar(50) NOT NULL,
    IsDefault bit NOT NULL DEFAULT 0
);
CREATE TABLE ORDER_ELEMENT_STATUS (
    StatusId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    OrderElementStatus nvarchar(50) NOT NULL
);
CREATE TABLE ORDER_TYPES (
    OrderTypeId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Description nvarchar(50) NOT NULL
);
CREATE TABLE ORDERS (
    OrderNo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CustomerNo int NULL,
    DatePlaced datetime NULL,
    StatusId int NULL,
    Paid bit NULL,
    Invoiced bit NULL,
    DateInvoiced datetime NULL,
    Comments nvarchar(50) NULL,
    DateOrdered datetime NULL,
    DatePaid datetime NULL,
    PrivateComments ntext NULL,
    DueDate datetime NULL,
    DueTime datetime NULL,
    Duration decimal(18, 2) NULL,
    DueDate2 datetime NULL,
    DueTime2 datetime NULL,
    DueDuration2 decimal(18, 2) NULL,
    Scheduled bit NULL,
    RaisedBy int NULL,
    Priority int NULL,
    Recurring bit NULL,
    RecurrTimePeriod int NULL,
    OrderType int NULL,
    LastModified datetime NULL
);
CREATE TABLE ORDER_ELEMENTS (
    ElementId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    OrderNo int NOT NULL,
    StockCode int NULL,
    Quantity real NULL,
    UnitPrice money NULL,
    Comments ntext NULL,
    BuyPrice money NULL,
    ElementStatus nvarchar(50) NULL,
    TaxRate float NULL,
    TaxId int NULL,
    Spare nvarchar(50) NULL
);
CREATE TABLE ORDER_PAYMENTS (
    OrderPaymentsId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    OrderNo int NOT NULL,
    CashAmount money NULL,
    CardAmount money NULL,
    ChequeAmount money NULL,
    OtherAmount money NULL,
    DatePaid datetime NULL,
    TakenBy int NULL
);
CREATE TABLE JobAssignments (
    OrderNo int NOT NULL,
    UserId int NOT NULL,
    PRIMARY KEY (OrderNo, UserId)
);
GO
-- An order's row with its status and the names of its customer (ORDERS.CustomerNo holds the id of
-- the customer record the order was given).
CREATE PROCEDURE dbo.GetOrder @OrderNo int AS
    SELECT o.OrderNo, o.CustomerNo, o.DatePlaced, o.StatusId, o.Paid, CAST(c.CustomerNo AS nvarchar(10)) AS CustomerRef,
        o.Invoiced, o.DateInvoiced, o.Comments, o.DateOrdered, o.DatePaid, s.OrderStatus, c.FIRST_NAME AS FirstName,
        c.Surname, c.Company, o.PrivateComments, o.DueDate, o.DueTime, o.Duration, o.DueDate2, o.DueTime2, o.DueDuration2,
        o.Scheduled, o.Priority, o.Recurring, o.RecurrTimePeriod, o.RaisedBy, o.OrderType
    FROM ORDERS o LEFT JOIN ORDER_STATUS s ON s.StatusId = o.StatusId LEFT JOIN CUSTOMERS c ON c.CustomerId = o.CustomerNo
    WHERE o.OrderNo = @OrderNo;
GO
CREATE PROCEDURE dbo.GetSingleOrder @OrderNo int AS
    EXEC dbo.GetOrder @OrderNo;
GO
CREATE PROCEDURE dbo.InsertOrder @CustomerNo int, @DatePlaced datetime, @StatusId int, @Paid bit, @Invoiced bit,
    @DateInvoiced datetime, @Comments nvarchar(50), @DateOrdered datetime, @DatePaid datetime, @PrivateComments ntext,
    @DueDate datetime, @DueTime datetime, @Duration decimal(18, 2), @DueDate2 datetime, @DueTime2 datetime,
    @DueDuration2 decimal(18, 2), @Scheduled bit, @RaisedBy int, @Priority int, @Recurring bit, @RecurrTimePeriod int,
    @OrderType int AS
BEGIN
    DECLARE @OrderNo int;
    INSERT INTO ORDERS (CustomerNo, DatePlaced, StatusId, Paid, Invoiced, DateInvoiced, Comments, DateOrdered, DatePaid,
        PrivateComments, DueDate, DueTime, Duration, DueDate2, DueTime2, DueDuration2, Scheduled, RaisedBy, Priority,
        Recurring, RecurrTimePeriod, OrderType, LastModified)
    VALUES (@CustomerNo, @DatePlaced, @StatusId, @Paid, @Invoiced, @DateInvoiced, @Comments, @DateOrdered, @DatePaid,
        @PrivateComments, @DueDate, @DueTime, @Duration, @DueDate2, @DueTime2, @DueDuration2, @Scheduled, @RaisedBy, @Priority,
        @Recurring, @RecurrTimePeriod, @OrderType, GETDATE());
    SET @OrderNo = SCOPE_IDENTITY();
    EXEC dbo.GetOrder @OrderNo;
END
GO
CREATE PROCEDURE dbo.UpdateOrder @OrderNo int, @CustomerNo int, @DatePlaced datetime, @StatusId int, @Paid bit, @Invoiced bit,
    @DateInvoiced datetime, @Comments nvarchar(50), @DateOrdered datetime, @DatePaid datetime, @PrivateComments ntext,
    @DueDate datetime, @DueTime datetime, @Duration decimal(18, 2), @DueDate2 datetime, @DueTime2 datetime,
    @DueDuration2 decimal(18, 2), @Scheduled bit, @RaisedBy int, @Priority int, @Recurring bit, @RecurrTimePeriod int,
    @OrderType int AS
BEGIN
    UPDATE ORDERS SET CustomerNo = @CustomerNo, DatePlaced = @DatePlaced, StatusId = @StatusId, Paid = @Paid,
        Invoiced = @Invoiced, DateInvoiced = @DateInvoiced, Comments = @Comments, DateOrdered = @DateOrdered,
        DatePaid = @DatePaid, PrivateComments = @PrivateComments, DueDate = @DueDate, DueTime = @DueTime,
        Duration = @Duration, DueDate2 = @DueDate2, DueTime2 = @DueTime2, DueDuration2 = @DueDuration2,
        Scheduled = @Scheduled, RaisedBy = @RaisedBy, Priority = @Priority, Recurring = @Recurring,
        RecurrTimePeriod = @RecurrTimePeriod, OrderType = @OrderType, LastModified = GETDATE()
    WHERE OrderNo = @OrderNo;
    EXEC dbo.GetOrder @OrderNo;
END
GO
CREATE PROCEDURE dbo.DeleteOrder @OrderNo int AS
BEGIN
    DELETE FROM ORDER_ELEMENTS WHERE OrderNo = @OrderNo;
    DELETE FROM ORDERS WHERE OrderNo = @OrderNo;
END
GO
CREATE PROCEDURE dbo.GetOrderCount AS
    SELECT COUNT(*) FROM ORDERS;
GO
-- @Status is a status name, @Paid and @Invoiced are 1 or 0, @YearStr a year of DatePlaced; a NULL or
-- empty filter lets every order through.
CREATE PROCEDURE dbo.GetOrders @SearchStr nvarchar(50), @Status nvarchar(50), @Paid nvarchar(50), @Invoiced nvarchar(50), @YearStr nvarchar(50) AS
    SELECT o.OrderNo AS ORDER_NO, o.DatePlaced AS DATE_PLACED, c.Company, c.FIRST_NAME, c.Surname, s.OrderStatus AS ORDER_STATUS,
        o.Comments AS COMMENTS, o.Paid AS PAID, o.Invoiced AS INVOICED, o.DueDate, o.DueTime, o.Scheduled, o.Duration,
        o.DueDate2, o.DueTime2, o.DueDuration2, o.Priority, o.Recurring, o.RecurrTimePeriod
    FROM ORDERS o LEFT JOIN ORDER_STATUS s ON s.StatusId = o.StatusId LEFT JOIN CUSTOMERS c ON c.CustomerId = o.CustomerNo
    WHERE (ISNULL(@SearchStr, '') = '' OR CAST(o.OrderNo AS nvarchar(10)) = @SearchStr
            OR c.FIRST_NAME LIKE CONCAT('%', @SearchStr, '%') OR c.Surname LIKE CONCAT('%', @SearchStr, '%')
            OR c.Company LIKE CONCAT('%', @SearchStr, '%') OR o.Comments LIKE CONCAT('%', @SearchStr, '%'))
        AND (ISNULL(@Status, '') = '' OR s.OrderStatus = @Status)
        AND (ISNULL(@Paid, '') = '' OR ISNULL(o.Paid, 0) = CAST(@Paid AS int))
        AND (ISNULL(@Invoiced, '') = '' OR ISNULL(o.Invoiced, 0) = CAST(@Invoiced AS int))
        AND (ISNULL(@YearStr, '') = '' OR YEAR(o.DatePlaced) = CAST(@YearStr AS int))
    ORDER BY o.OrderNo DESC;
GO
CREATE PROCEDURE dbo.GetOrdersBrief @SearchTerm varchar(50) AS
    SELECT o.OrderNo AS Order_No, LTRIM(CONCAT(c.FIRST_NAME, ' ', c.Surname)) AS FullName, o.DatePlaced AS Date_Placed,
        s.OrderStatus AS Order_Status, ISNULL(u.UserName, '') AS Username, c.Company
    FROM ORDERS o LEFT JOIN ORDER_STATUS s ON s.StatusId = o.StatusId LEFT JOIN CUSTOMERS c ON c.CustomerId = o.CustomerNo
        LEFT JOIN Users u ON u.UserId = o.RaisedBy
    WHERE CAST(o.OrderNo AS nvarchar(10)) = @SearchTerm OR c.FIRST_NAME LIKE CONCAT('%', @SearchTerm, '%')
        OR c.Surname LIKE CONCAT('%', @SearchTerm, '%') OR c.Company LIKE CONCAT('%', @SearchTerm, '%')
    ORDER BY o.OrderNo DESC;
GO
-- A copy of the customer's record for an order, so that the order keeps the details it was placed
-- with; the copy keeps the customer's number and is left out of the customer lists.
CREATE PROCEDURE dbo.CopyCustomerForOrder @CustId int AS
BEGIN
    INSERT INTO CUSTOMERS (CustomerNo, CUSTOMER_NAME, ADDRESS_1, ADDRESS_2, ADDRESS_3, Town, County, POST_CODE, Country, TEL_NO,
        FAX_NO, CONTACT_NAME, CONTACT_TEL, CONTACT_FAX, CONTACT_EMAIL, WEB_ADDRESS, Notes, EMAIL_NEWS, PAYMENT_TERMS, Title,
        FIRST_NAME, Surname, JOB_TITLE, Department, Company, TEL_NO2, TEL_NO3, DelAddress1, DelAddress2, DelAddress3, DelTown,
        DelCounty, DelPostcode, DelTitle, DelFirstname, DelSurname, DelJobTitle, DelDepartment, DelCompany, DelTelephone,
        DelEmail, HISTORY, Active)
    SELECT CustomerNo, CUSTOMER_NAME, ADDRESS_1, ADDRESS_2, ADDRESS_3, Town, County, POST_CODE, Country, TEL_NO,
        FAX_NO, CONTACT_NAME, CONTACT_TEL, CONTACT_FAX, CONTACT_EMAIL, WEB_ADDRESS, Notes, EMAIL_NEWS, PAYMENT_TERMS, Title,
        FIRST_NAME, Surname, JOB_TITLE, Department, Company, TEL_NO2, TEL_NO3, DelAddress1, DelAddress2, DelAddress3, DelTown,
        DelCounty, DelPostcode, DelTitle, DelFirstname, DelSurname, DelJobTitle, DelDepartment, DelCompany, DelTelephone,
        DelEmail, HISTORY, 0
    FROM CUSTOMERS WHERE CustomerId = @CustId;
    SELECT CAST(SCOPE_IDENTITY() AS int);
END
GO
CREATE PROCEDURE dbo.UpdateDueDateByOrderNo @OrderNo int, @DueDate datetime AS
    UPDATE ORDERS SET DueDate = @DueDate WHERE OrderNo = @OrderNo;
GO
CREATE PROCEDURE dbo.UpdateDueDate2ByOrderNo @OrderNo int, @DueDate2 datetime AS
    UPDATE ORDERS SET DueDate2 = @DueDate2 WHERE OrderNo = @OrderNo;
GO
CREATE PROCEDURE dbo.UpdateOrderStatus @OrderNo int, @StatusId int AS
    UPDATE ORDERS SET StatusId = @StatusId WHERE OrderNo = @OrderNo;
GO
CREATE PROCEDURE dbo.UpdateOrderLastModified @OrderNo int AS
    UPDATE ORDERS SET LastModified = GETDATE() WHERE OrderNo = @OrderNo;
GO
CREATE PROCEDURE dbo.GetOrderLastModified @OrderNo int AS
    SELECT LastModified FROM ORDERS WHERE OrderNo = @OrderNo;
GO
CREATE PROCEDURE dbo.GetOrderPrivateComments @OrderNo int AS
    SELECT PrivateComments FROM ORDERS WHERE OrderNo = @OrderNo;
GO

-- ===================== Order lines and totals =====================
CREATE PROCEDURE dbo.GetOrderElementsByOrderNo @OrderNo int AS
    SELECT e.ElementId, e.StockCode, e.Quantity, e.OrderNo, e.UnitPrice, e.Comments, e.BuyPrice, e.ElementStatus,
        i.DESCRIPTION AS ElementDescription, m.MANUFACTURER_NAME AS Manufacturer, e.Spare, i.STOCK_LEVEL AS StockLevel,
        e.TaxRate, e.TaxId, t.TaxCode
    FROM ORDER_ELEMENTS e LEFT JOIN ITEMS i ON i.StockId = e.StockCode LEFT JOIN MANUFACTURERS m ON m.MAUN_ID = i.MAUN_ID
        LEFT JOIN TaxRates t ON t.TaxId = e.TaxId
    WHERE e.OrderNo = @OrderNo ORDER BY e.ElementId;
GO
CREATE PROCEDURE dbo.InsertOrderElement @StockCode int, @Quantity real, @OrderNo int, @UnitPrice money, @Comments nvarchar(1024),
    @BuyPrice money, @ElementStatus nvarchar(50), @TaxRate float, @TaxId int, @Spare nvarchar(50) AS
BEGIN
    INSERT INTO ORDER_ELEMENTS (StockCode, Quantity, OrderNo, UnitPrice, Comments, BuyPrice, ElementStatus, TaxRate, TaxId, Spare)
    VALUES (@StockCode, @Quantity, @OrderNo, @UnitPrice, @Comments, @BuyPrice, @ElementStatus, @TaxRate, @TaxId, @Spare);
    SELECT ElementId FROM ORDER_ELEMENTS WHERE ElementId = SCOPE_IDENTITY();
END
GO
CREATE PROCEDURE dbo.UpdateOrderElement @ElementId int, @StockCode int, @Quantity real, @OrderNo int, @UnitPrice money,
    @Comments text, @BuyPrice money, @ElementStatus nvarchar(50), @TaxRate float, @TaxId int, @Spare nvarchar(50) AS
    UPDATE ORDER_ELEMENTS SET StockCode = @StockCode, Quantity = @Quantity, OrderNo = @OrderNo, UnitPrice = @UnitPrice,
        Comments = @Comments, BuyPrice = @BuyPrice, ElementStatus = @ElementStatus, TaxRate = @TaxRate, TaxId = @TaxId,
        Spare = @Spare
    WHERE ElementId = @ElementId;
GO
CREATE PROCEDURE dbo.DeleteOrderElement @ElementId int AS
    DELETE FROM ORDER_ELEMENTS WHERE ElementId = @ElementId;
GO
-- One of the stock item at its retail price ex VAT, with the item's tax rate and cost.
CREATE PROCEDURE dbo.InsertPosOrderItem @OrderNo int, @ItemId int AS
    INSERT INTO ORDER_ELEMENTS (StockCode, Quantity, OrderNo, UnitPrice, BuyPrice, ElementStatus, TaxRate, TaxId)
    SELECT i.StockId, 1, @OrderNo, ROUND(i.COST_PRICE / (100 - ISNULL(i.Retail_Margin, 0)) * 100, 2), i.COST_PRICE,
        CASE WHEN i.STOCK_LEVEL = 0 THEN 'Out of stock' ELSE 'In stock' END, ISNULL(t.TaxRate, 0), i.TaxId
    FROM ITEMS i LEFT JOIN TaxRates t ON t.TaxId = i.TaxId
    WHERE i.StockId = @ItemId;
GO
CREATE PROCEDURE dbo.GetOrderElementsBrief @OrderNo int AS
    SELECT e.ElementId AS Item_Id, e.StockCode AS Stock_Code, i.DESCRIPTION, e.UnitPrice AS ExVatPrice,
        ROUND(e.UnitPrice * (100 + ISNULL(e.TaxRate, 0)) / 100, 2) AS IncVatPrice, e.Comments, e.Quantity
    FROM ORDER_ELEMENTS e LEFT JOIN ITEMS i ON i.StockId = e.StockCode
    WHERE e.OrderNo = @OrderNo ORDER BY e.ElementId;
GO
CREATE PROCEDURE dbo.UpdateOrderElementQty @OrderDetailsId int, @Quantity real AS
    UPDATE ORDER_ELEMENTS SET Quantity = @Quantity WHERE ElementId = @OrderDetailsId;
GO
CREATE PROCEDURE dbo.UpdateOrderElementSellPrice @SellPrice money, @OrderDetailsId int AS
    UPDATE ORDER_ELEMENTS SET UnitPrice = @SellPrice WHERE ElementId = @OrderDetailsId;
GO
CREATE PROCEDURE dbo.GetOrderElementTaxRate @ItemId int AS
    SELECT TaxRate FROM ORDER_ELEMENTS WHERE ElementId = @ItemId;
GO
CREATE PROCEDURE dbo.UpdateOrderElementStatus @OrderNo int, @ElementStatus nvarchar(50) AS
    UPDATE ORDER_ELEMENTS SET ElementStatus = @ElementStatus WHERE OrderNo = @OrderNo;
GO
CREATE PROCEDURE dbo.GetOrderElementComment @ItemId int AS
    SELECT Comments AS COMMENTS FROM ORDER_ELEMENTS WHERE ElementId = @ItemId;
GO
CREATE PROCEDURE dbo.UpdateOrderElementComments @ItemId int, @Comments ntext AS
    UPDATE ORDER_ELEMENTS SET Comments = @Comments WHERE ElementId = @ItemId;
GO
CREATE PROCEDURE dbo.GetOrderElementSpare @ItemId int AS
    SELECT Spare FROM ORDER_ELEMENTS WHERE ElementId = @ItemId;
GO
CREATE PROCEDURE dbo.UpdateOrderElementSpare @ItemId int, @Spare nvarchar(50) AS
    UPDATE ORDER_ELEMENTS SET Spare = @Spare WHERE ElementId = @ItemId;
GO
-- Totals: the lines' prices ex VAT, their VAT at each line's rate, and the payments taken.
CREATE PROCEDURE dbo.GetOrderSubTotal @OrderNo int, @SubTotal money OUTPUT AS
    SELECT @SubTotal = ISNULL(SUM(UnitPrice * Quantity), 0) FROM ORDER_ELEMENTS WHERE OrderNo = @OrderNo;
GO
CREATE PROCEDURE dbo.GetOrderVat @OrderNo int, @VAT money OUTPUT AS
    SELECT @VAT = ROUND(ISNULL(SUM(UnitPrice * Quantity * TaxRate / 100), 0), 2) FROM ORDER_ELEMENTS WHERE OrderNo = @OrderNo;
GO
CREATE PROCEDURE dbo.GetOrderTotal @OrderNo int, @Total money OUTPUT AS
    SELECT @Total = ROUND(ISNULL(SUM(UnitPrice * Quantity * (100 + TaxRate) / 100), 0), 2) FROM ORDER_ELEMENTS WHERE OrderNo = @OrderNo;
GO
CREATE PROCEDURE dbo.GetOrderDeposit @OrderNo int, @Deposit money OUTPUT AS
    SELECT @Deposit = ISNULL(SUM(ISNULL(CashAmount, 0) + ISNULL(CardAmount, 0) + ISNULL(ChequeAmount, 0) + ISNULL(OtherAmount, 0)), 0)
    FROM ORDER_PAYMENTS WHERE OrderNo = @OrderNo;
GO

-- ===================== Order status and type lookups =====================
CREATE PROCEDURE dbo.SelectOrderStatus AS
    SELECT StatusId, OrderStatus FROM ORDER_STATUS ORDER BY StatusId;
GO
CREATE PROCEDURE dbo.SelectOrderElementsStatus AS
    SELECT StatusId, OrderElementStatus FROM ORDER_ELEMENT_STATUS ORDER BY StatusId;
GO
CREATE PROCEDURE dbo.GetOrderTypes AS
    SELECT OrderTypeId, Description FROM ORDER_TYPES ORDER BY OrderTypeId;
GO
CREATE PROCEDURE dbo.GetOrderTypesLookup AS
    SELECT OrderTypeId, Description FROM ORDER_TYPES ORDER BY OrderTypeId;
GO
CREATE PROCEDURE dbo.GetOrderStatusDefault AS
    SELECT StatusId FROM ORDER_STATUS WHERE IsDefault = 1;
GO
CREATE PROCEDURE dbo.GetOrderStatusNewOrder AS
    SELECT StatusId FROM ORDER_STATUS WHERE OrderStatus = 'New Order';
GO
CREATE PROCEDURE dbo.GetOrderStatusComplete AS
    SELECT StatusId FROM ORDER_STATUS WHERE OrderStatus = 'Complete';
GO
CREATE PROCEDURE dbo.GetOrderTypeShopSale AS
    SELECT OrderTypeId FROM ORDER_TYPES WHERE Description = 'Shop Sale';
GO
CREATE PROCEDURE dbo.GetOrderNumColumns @ListViewId int AS
    SELECT COUNT(*) FROM ListViewColumns WHERE ListViewId = @ListViewId;
GO

-- ===================== Job assignments =====================
CREATE PROCEDURE dbo.GetJobAssignmentsByOrderNo @OrderNo int AS
    SELECT OrderNo, UserId FROM JobAssignments WHERE OrderNo = @OrderNo ORDER BY UserId;
GO
CREATE PROCEDURE dbo.InsertJobAssignments @OrderNo int, @UserId int AS
    INSERT INTO JobAssignments (OrderNo, UserId) VALUES (@OrderNo, @UserId);
GO
CREATE PROCEDURE dbo.DeleteJobAssignments @Original_OrderNo int, @Original_UserId int AS
    DELETE FROM JobAssignments WHERE OrderNo = @Original_OrderNo AND UserId = @Original_UserId;
GO
-- The orders assigned to a user that are not complete.
CREATE PROCEDURE dbo.GetActiveOrdersByUserId @UserId int AS
    SELECT o.OrderNo AS ORDER_NO, o.DatePlaced AS DATE_PLACED, c.Company, c.FIRST_NAME, c.Surname, s.OrderStatus AS ORDER_STATUS,
        o.Comments AS COMMENTS, o.DueDate, o.Scheduled, o.Priority
    FROM JobAssignments j INNER JOIN ORDERS o ON o.OrderNo = j.OrderNo LEFT JOIN ORDER_STATUS s ON s.StatusId = o.StatusId
        LEFT JOIN CUSTOMERS c ON c.CustomerId = o.CustomerNo
    WHERE j.UserId = @UserId AND ISNULL(s.OrderStatus, '') <> 'Complete'
    ORDER BY o.DueDate, o.OrderNo;
GO

-- ===================== Payments =====================
CREATE PROCEDURE dbo.InsertOrderPayment @OrderNo int, @CashAmount money, @CardAmount money, @ChequeAmount money,
    @OtherAmount money, @TakenBy int AS
BEGIN
    INSERT INTO ORDER_PAYMENTS (OrderNo, CashAmount, CardAmount, ChequeAmount, OtherAmount, DatePaid, TakenBy)
    VALUES (@OrderNo, @CashAmount, @CardAmount, @ChequeAmount, @OtherAmount, GETDATE(), @TakenBy);
    SELECT OrderPaymentsId, OrderNo, CashAmount, CardAmount, ChequeAmount, OtherAmount, DatePaid, TakenBy
    FROM ORDER_PAYMENTS WHERE OrderPaymentsId = SCOPE_IDENTITY();
END
GO
CREATE PROCEDURE dbo.GetOrderPayment @OrderPaymentsId int AS
    SELECT OrderPaymentsId, OrderNo, CashAmount, CardAmount, ChequeAmount, OtherAmount, DatePaid, TakenBy
    FROM ORDER_PAYMENTS WHERE OrderPaymentsId = @OrderPaymentsId;
GO

-- ===================== Business figures =====================
-- Hours clocked on jobs that started inside the range.
CREATE PROCEDURE dbo.GetHoursBooked @StartDate datetime, @EndDate datetime AS
    SELECT ISNULL(SUM(DATEDIFF(minute, ClockOnTime, ClockOffTime)), 0) / 60.0 FROM JobHours
    WHERE ClockOnTime BETWEEN @StartDate AND @EndDate AND ClockOffTime IS NOT NULL;
GO
-- Orders completed (complete status, paid) inside the range.
CREATE PROCEDURE dbo.GetJobsCompleted @StartDate datetime, @EndDate datetime AS
    SELECT COUNT(*) FROM ORDERS o INNER JOIN ORDER_STATUS s ON s.StatusId = o.StatusId
    WHERE s.OrderStatus = 'Complete' AND o.DatePaid BETWEEN @StartDate AND @EndDate;
GO
-- Sales ex VAT of the orders invoiced inside the range.
CREATE PROCEDURE dbo.GetMonthlyTurnover @StartDate datetime, @EndDate datetime AS
    SELECT ISNULL(SUM(e.UnitPrice * e.Quantity), 0) FROM ORDER_ELEMENTS e INNER JOIN ORDERS o ON o.OrderNo = e.OrderNo
    WHERE o.Invoiced = 1 AND o.DateInvoiced BETWEEN @StartDate AND @EndDate;
GO
CREATE PROCEDURE dbo.GetProblemOrderCount AS
    SELECT COUNT(*) FROM ORDERS o INNER JOIN ORDER_STATUS s ON s.StatusId = o.StatusId WHERE s.OrderStatus = 'Problem';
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
INSERT INTO ListViews (ListViewId, ListViewName) VALUES (1, 'lvwCustomers');
INSERT INTO ListViews (ListViewId, ListViewName) VALUES (2, 'lvwOrders');
INSERT INTO ListViewColumns (ListViewId, Text, Width, Name, DataTypeName, TextAlignType, Visible) VALUES (1, 'Customer No', 80, 'CustomerNo', 'Integer', 'Left', 1);
INSERT INTO ListViewColumns (ListViewId, Text, Width, Name, DataTypeName, TextAlignType, Visible) VALUES (1, 'Company', 150, 'Company', 'String', 'Left', 1);
INSERT INTO ListViewColumns (ListViewId, Text, Width, Name, DataTypeName, TextAlignType, Visible) VALUES (2, 'Order No', 70, 'ORDER_NO', 'Integer', 'Left', 1);
INSERT INTO ListViewColumns (ListViewId, Text, Width, Name, DataTypeName, TextAlignType, Visible) VALUES (2, 'Date', 90, 'DATE_PLACED', 'Date', 'Left', 1);
INSERT INTO ListViewColumns (ListViewId, Text, Width, Name, DataTypeName, TextAlignType, Visible) VALUES (2, 'Customer', 150, 'Surname', 'String', 'Left', 1);
INSERT INTO ListViewColumns (ListViewId, Text, Width, Name, DataTypeName, TextAlignType, Visible) VALUES (2, 'Status', 100, 'ORDER_STATUS', 'String', 'Left', 1);
INSERT INTO ORDER_STATUS (OrderStatus, IsDefault) VALUES ('Quote in progress', 0);
INSERT INTO ORDER_STATUS (OrderStatus, IsDefault) VALUES ('New Order', 1);
INSERT INTO ORDER_STATUS (OrderStatus, IsDefault) VALUES ('In Progress', 0);
INSERT INTO ORDER_STATUS (OrderStatus, IsDefault) VALUES ('Problem', 0);
INSERT INTO ORDER_STATUS (OrderStatus, IsDefault) VALUES ('Complete', 0);
INSERT INTO ORDER_ELEMENT_STATUS (OrderElementStatus) VALUES ('In stock');
INSERT INTO ORDER_ELEMENT_STATUS (OrderElementStatus) VALUES ('Out of stock');
INSERT INTO ORDER_ELEMENT_STATUS (OrderElementStatus) VALUES ('Ordered');
INSERT INTO ORDER_ELEMENT_STATUS (OrderElementStatus) VALUES ('Waiting to Go');
INSERT INTO ORDER_ELEMENT_STATUS (OrderElementStatus) VALUES ('Delivered');
INSERT INTO ORDER_TYPES (Description) VALUES ('Shop Sale');
INSERT INTO ORDER_TYPES (Description) VALUES ('Trade Sale');
INSERT INTO ORDER_TYPES (Description) VALUES ('Workshop Job');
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
