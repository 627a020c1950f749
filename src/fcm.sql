-- The FirearmInfo table of the typed dataset fcmDataSet: its 17 columns, in its order, and its
-- primary key. The build creates fcm.db from this file beside fcm.exe when none is there.
CREATE TABLE FirearmInfo (
    MfgImporter NVARCHAR(50) NOT NULL,
    Model NVARCHAR(50) NOT NULL,
    SerialNumber NVARCHAR(50) NOT NULL,
    TypeAction NVARCHAR(50),
    TypeFirearm NVARCHAR(50),
    TypeStock NVARCHAR(50),
    TypeFinish NVARCHAR(50),
    TypeSights NVARCHAR(50),
    YearMfg NVARCHAR(50),
    PurchasePrice DECIMAL(19, 4),
    EstimatedValue DECIMAL(19, 4),
    DistinguishingMarks NTEXT,
    Notes NTEXT,
    SoldTo NVARCHAR(50),
    DateSold DATETIME,
    DLNumber NVARCHAR(50),
    GaugeCaliber NVARCHAR(50),
    PRIMARY KEY (MfgImporter, Model, SerialNumber)
);
