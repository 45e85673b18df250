CREATE TABLE [dbo].[personnel] (
    [ppr] INT NOT NULL PRIMARY KEY,
    [nom_personnel] VARCHAR(50) NOT NULL,
    [prenom_personnel] VARCHAR(50) NOT NULL,
    [telephone] INT NOT NULL,
    [num_bureau] INT NOT NULL,
    [num_post] INT NOT NULL,
    [email] VARCHAR(100) NOT NULL,
    [num_service] INT NOT NULL
)
