CREATE TABLE [WeighInTable] (
    [RecNo] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Date] datetime NULL,
    [Weight (kg)] decimal(18, 3) NULL,
    [Chest size (cm)] decimal(18, 1) NULL,
    [Waist size (cm)] decimal(18, 1) NULL,
    [Hip size (cm)] decimal(18, 1) NULL,
    [Target Weight] decimal(18, 3) NULL
);
