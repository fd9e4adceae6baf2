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
    WHERE FIRST_NAME LIKE CONCAT('%', @SearchTerm, '%') OR Surname LIKE CONCAT('%', @SearchTerm, '%')
        OR Company LIKE CONCAT('%', @SearchTerm, '%') OR POST_CODE LIKE CONCAT('%', @SearchTerm, '%')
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
        WHERE (@SearchString IS NULL OR @SearchString = ''
        OR FIRST_NAME LIKE CONCAT('%', @SearchString, '%') OR Surname LIKE CONCAT('%', @SearchString, '%')
        OR Company LIKE CONCAT('%', @SearchString, '%') OR POST_CODE LIKE CONCAT('%', @SearchString, '%')
        OR Town LIKE CONCAT('%', @SearchString, '%') OR TEL_NO LIKE CONCAT('%', @SearchString, '%'))) AS Window
    WHERE RowNo BETWEEN @StartIndex AND @EndIndex
    ORDER BY RowNo;
GO
CREATE PROCEDURE dbo.GetCustomerVirtualListviewItemCount @StartIndex int, @EndIndex int, @SearchString nvarchar(50), @SortColumn int, @SortDirection int AS
    SELECT COUNT(*) FROM CUSTOMERS
    WHERE (@SearchString IS NULL OR @SearchString = ''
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
CREATE PROCEDURE dbo.GetSuppliersBySearchString @SearchString nvarchar(50) AS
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
