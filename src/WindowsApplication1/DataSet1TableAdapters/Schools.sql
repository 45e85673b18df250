CREATE TABLE [dbo].[Schools] (
    [id] INT NOT NULL PRIMARY KEY,
    [name] NVARCHAR(50) NOT NULL,
    [phone] NVARCHAR(50) NOT NULL,
    [supervisor] NVARCHAR(50) NOT NULL,
    [admin] NVARCHAR(50) NOT NULL,
    [location] NVARCHAR(50) NOT NULL,
    [fax] NVARCHAR(50) NOT NULL,
    [email] NVARCHAR(50) NOT NULL,
    [password] NVARCHAR(50) NOT NULL
)
