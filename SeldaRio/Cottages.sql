-- The Cottages database: its rooms and the stored procedure that lists them.
CREATE TABLE dbo.Rooms (
    Room nvarchar(10) NOT NULL PRIMARY KEY,
    BedCode nchar(1),
    Jacuzzi bit,
    [Private Access] bit,
    Fireplace bit
);
GO
INSERT INTO dbo.Rooms (Room, BedCode, Jacuzzi, [Private Access], Fireplace) VALUES ('101', 'K', 1, 0, 1);
INSERT INTO dbo.Rooms (Room, BedCode, Jacuzzi, [Private Access], Fireplace) VALUES ('102', 'Q', 0, 1, 0);
INSERT INTO dbo.Rooms (Room, BedCode, Jacuzzi, [Private Access], Fireplace) VALUES ('103', 'D', 0, 0, 1);
GO
CREATE PROCEDURE dbo.StoredProcedure1
AS
    SELECT Room, BedCode, Jacuzzi, [Private Access], Fireplace FROM dbo.Rooms;
GO
