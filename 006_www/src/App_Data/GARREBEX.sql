-- GARREBEX: the site's SQL Server database. Columns, types and keys follow the typed DataSets
-- (Content, VALVITIX, LinksDAL) and the table adapters' SQL. Every identity starts at 1000:
-- ContentBLL counts a new ID above 999 as success. An item goes with its group, an attachment with
-- its item and a file with its attachment (the DataSet's relations), as the pages delete only the parent.

CREATE TABLE [dbo].[GARREBEX_ContentServices] (
    [ContentServiceID] bigint IDENTITY(1000,1) NOT NULL PRIMARY KEY,
    [Title] nvarchar(50) NULL,
    [OwnerSignature] nvarchar(50) NULL,
    [Status] bit NULL,
    [CustomOrder] smallint NULL,
    [UserID] bigint NULL
)
GO

CREATE TABLE [dbo].[GARREBEX_ContentCategories] (
    [ContentCategoryID] bigint IDENTITY(1000,1) NOT NULL PRIMARY KEY,
    [ContentServiceID] bigint NULL,
    [ParentID] bigint NULL,
    [Title] nvarchar(50) NULL,
    [URL] nvarchar(1000) NULL,
    [VisitCounter] bigint NULL,
    [Status] bit NULL,
    [CustomOrder] smallint NULL,
    [UserID] bigint NULL
)
GO

CREATE TABLE [dbo].[GARREBEX_Contents] (
    [ContentID] bigint IDENTITY(1000,1) NOT NULL PRIMARY KEY,
    [ContentCategoryID] bigint NULL,
    [Title] nvarchar(500) NULL,
    [Detail] nvarchar(max) NULL,
    [CreationDate] datetime NULL,
    [PublishDate] datetime NULL,
    [ArchiveDate] datetime NULL,
    [CustomOrder] smallint NULL,
    [VisitCounter] bigint NULL,
    [UserID] bigint NULL,
    [Archived] bit NULL,
    [Status] bit NULL,
    CONSTRAINT [FK_GARREBEX_Contents_GARREBEX_ContentCategories] FOREIGN KEY ([ContentCategoryID]) REFERENCES [dbo].[GARREBEX_ContentCategories] ([ContentCategoryID]) ON DELETE CASCADE
)
GO

CREATE TABLE [dbo].[GARREBEX_ContentAttachments] (
    [ContentAttachmentID] bigint IDENTITY(1000,1) NOT NULL PRIMARY KEY,
    [Title] nvarchar(50) NULL,
    [Description] nvarchar(max) NULL,
    [ContentID] bigint NULL,
    [AttachmentFileURL] varchar(500) NULL,
    [IsDefault] bit NULL,
    [VisitCounter] bigint NULL,
    [UserID] bigint NULL,
    [CustomOrder] smallint NULL,
    [Status] bit NULL,
    CONSTRAINT [FK_GARREBEX_ContentAttachments_GARREBEX_Contents] FOREIGN KEY ([ContentID]) REFERENCES [dbo].[GARREBEX_Contents] ([ContentID]) ON DELETE CASCADE
)
GO

-- An attachment's file when files are kept in the database (the Content DataSet's Files table).
CREATE TABLE [dbo].[GARREBEX_Files] (
    [FileID] bigint IDENTITY(1000,1) NOT NULL PRIMARY KEY,
    [ContentAttachmentID] bigint NULL,
    [FileContent] varbinary(max) NULL,
    [FileFormat] nvarchar(50) NULL,
    CONSTRAINT [FK_GARREBEX_Files_GARREBEX_ContentAttachments] FOREIGN KEY ([ContentAttachmentID]) REFERENCES [dbo].[GARREBEX_ContentAttachments] ([ContentAttachmentID]) ON DELETE CASCADE
)
GO

CREATE TABLE [dbo].[GARREBEX_ContentComments] (
    [CommentID] bigint IDENTITY(1000,1) NOT NULL PRIMARY KEY,
    [ContentID] bigint NULL,
    [Name] nvarchar(500) NULL,
    [Email] nvarchar(150) NULL,
    [WebPage] nvarchar(150) NULL,
    [Text] nvarchar(max) NULL,
    [InsertDate] datetime NULL,
    [Status] bit NULL
)
GO

CREATE TABLE [dbo].[GARREBEX_AboutMeTable] (
    [AboutMEID] bigint IDENTITY(1000,1) NOT NULL PRIMARY KEY,
    [Name] nvarchar(200) NULL,
    [LName] nvarchar(200) NULL,
    [Email] nvarchar(150) NULL,
    [Text] nvarchar(max) NULL,
    [RDate] datetime NULL
)
GO

CREATE TABLE [dbo].[GARREBEX_LinkServices] (
    [LinkServiceID] bigint IDENTITY(1000,1) NOT NULL PRIMARY KEY,
    [ServiceName] nvarchar(50) NULL,
    [OwnerSignature] varchar(500) NULL,
    [UserID] bigint NULL,
    [CustomOrder] smallint NULL,
    [Status] bit NULL
)
GO

CREATE TABLE [dbo].[GARREBEX_LinkCategories] (
    [LinkCategoryID] bigint IDENTITY(1000,1) NOT NULL PRIMARY KEY,
    [ParentID] bigint NULL,
    [LinkServiceID] bigint NULL,
    [Title] nvarchar(50) NULL,
    [Description] nvarchar(500) NULL,
    [UserID] bigint NULL,
    [CustomOrder] smallint NULL,
    [Status] bit NULL
)
GO

CREATE TABLE [dbo].[GARREBEX_Links] (
    [LinkID] bigint IDENTITY(1000,1) NOT NULL PRIMARY KEY,
    [LinkCategoryID] bigint NULL,
    [Title] nvarchar(50) NULL,
    [Description] nvarchar(500) NULL,
    [URL] varchar(500) NULL,
    [UserID] bigint NULL,
    [CustomOrder] smallint NULL,
    [Status] bit NULL,
    [ThumbImage] varbinary(max) NULL,
    [ThumbImageType] varchar(50) NULL
)
GO

-- The one link service: no page adds link services, and Links.aspx and the link controls list this one.
INSERT INTO [dbo].[GARREBEX_LinkServices] ([ServiceName], [OwnerSignature], [CustomOrder], [Status]) VALUES (N'پیوندها', 'links', 0, 1)
GO
