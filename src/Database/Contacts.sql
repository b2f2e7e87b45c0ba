-- Schema of the EvvaRix database tables that the Contacts module reads and writes.
-- Columns and types follow the typed DataSet (EvvaRixDataSet) and its table adapters.

CREATE TABLE Contacts (
    ContactID uniqueidentifier NOT NULL PRIMARY KEY,
    Company nvarchar(40) NULL,
    Reference nvarchar(25) NULL,
    Account nvarchar(30) NULL,
    Website ntext NULL,
    Inactive bit NULL,
    DateEstablished datetime NULL,
    ContactType smallint NULL,
    Address1 nvarchar(30) NULL,
    Address2 nvarchar(30) NULL,
    City nvarchar(30) NULL,
    State nvarchar(30) NULL,
    Postal nvarchar(10) NULL,
    Country nvarchar(30) NULL,
    Memo ntext NULL,
    ContactName nvarchar(40) NULL,
    ContactTitle nvarchar(30) NULL,
    ContactEmail ntext NULL,
    BusinessPhone nvarchar(15) NULL,
    Extension nvarchar(10) NULL,
    MobilePhone nvarchar(15) NULL,
    FaxNumber nvarchar(15) NULL,
    BillCompany nvarchar(40) NULL,
    BillAddress1 nvarchar(30) NULL,
    BillAddress2 nvarchar(30) NULL,
    BillCity nvarchar(30) NULL,
    BillState nvarchar(30) NULL,
    BillPostal nvarchar(30) NULL,
    BillCountry nvarchar(30) NULL,
    User1 nvarchar(30) NULL,
    User2 nvarchar(30) NULL,
    User3 nvarchar(30) NULL,
    User4 nvarchar(30) NULL,
    User5 nvarchar(30) NULL,
    User6 nvarchar(30) NULL,
    User7 nvarchar(30) NULL,
    User8 nvarchar(30) NULL,
    Rating nvarchar(20) NULL,
    RatingNotes ntext NULL,
    Classification nvarchar(30) NULL,
    Notes ntext NULL
);

CREATE TABLE AltContacts (
    UniqueID uniqueidentifier NOT NULL PRIMARY KEY,
    ContactID uniqueidentifier NULL,
    AltName nvarchar(40) NULL,
    AltTitle nvarchar(30) NULL,
    AltEmail ntext NULL,
    AltPhone nvarchar(15) NULL,
    AltExt nvarchar(10) NULL,
    AltMobile nvarchar(15) NULL,
    AltFax nvarchar(15) NULL
);

CREATE TABLE Attachments (
    AttachID uniqueidentifier NOT NULL PRIMARY KEY,
    ParentID uniqueidentifier NULL,
    Module smallint NULL,
    Link ntext NULL,
    AttType smallint NULL,
    Description nvarchar(50) NULL
);

CREATE TABLE Contact_Groups (
    GroupID uniqueidentifier NOT NULL PRIMARY KEY,
    Description nvarchar(40) NULL,
    Type smallint NULL
);

CREATE TABLE Contacts_Assign (
    AssignID uniqueidentifier NOT NULL PRIMARY KEY,
    GroupID uniqueidentifier NULL,
    ContactID uniqueidentifier NULL,
    Description nvarchar(50) NULL
);

CREATE TABLE DocGroups (
    GroupID uniqueidentifier NOT NULL PRIMARY KEY,
    Description nvarchar(40) NULL,
    DocType smallint NULL,
    RecordID uniqueidentifier NULL
);

CREATE TABLE Documents (
    DocumentID uniqueidentifier NOT NULL PRIMARY KEY,
    Description nvarchar(30) NULL,
    GroupID uniqueidentifier NULL,
    DocType smallint NULL,
    DocLink ntext NULL,
    Picture image NULL
);

CREATE TABLE QuickAssign (
    AssignID uniqueidentifier NOT NULL PRIMARY KEY,
    QItem nvarchar(30) NULL,
    ItemType int NULL
);

CREATE TABLE Rec_Links (
    LinkID uniqueidentifier NOT NULL PRIMARY KEY,
    ParentID uniqueidentifier NULL,
    ChildID uniqueidentifier NULL,
    Description nvarchar(50) NULL
);

CREATE TABLE ModSettings (
    SettingsID uniqueidentifier NOT NULL PRIMARY KEY,
    ModuleNo int NULL,
    OptionsString ntext NULL,
    Option1 nvarchar(50) NULL,
    Option2 nvarchar(50) NULL,
    Option3 nvarchar(50) NULL,
    UserGroup nvarchar(30) NULL,
    User1 nvarchar(30) NULL,
    User2 nvarchar(30) NULL,
    User3 nvarchar(30) NULL,
    User4 nvarchar(30) NULL,
    User5 nvarchar(30) NULL,
    User6 nvarchar(30) NULL,
    User7 nvarchar(30) NULL,
    User8 nvarchar(30) NULL,
    User9 nvarchar(30) NULL,
    User10 nvarchar(30) NULL
);

CREATE TABLE Special (
    UniqueID uniqueidentifier NOT NULL PRIMARY KEY,
    ParentUID uniqueidentifier NULL,
    ModuleNo smallint NULL,
    Type smallint NULL,
    GroupName nvarchar(25) NULL,
    Title1 nvarchar(25) NULL,
    Title2 nvarchar(25) NULL,
    Title3 nvarchar(25) NULL,
    Title4 nvarchar(25) NULL,
    Title5 nvarchar(25) NULL,
    Title6 nvarchar(25) NULL,
    Title7 nvarchar(25) NULL,
    Title8 nvarchar(25) NULL,
    Title9 nvarchar(25) NULL,
    Title10 nvarchar(25) NULL,
    Field1 nvarchar(40) NULL,
    Field2 nvarchar(40) NULL,
    Field3 nvarchar(40) NULL,
    Field4 nvarchar(40) NULL,
    Field5 nvarchar(40) NULL,
    Field6 nvarchar(40) NULL,
    Field7 nvarchar(40) NULL,
    Field8 nvarchar(40) NULL,
    Field9 nvarchar(40) NULL,
    Field10 nvarchar(40) NULL
);
