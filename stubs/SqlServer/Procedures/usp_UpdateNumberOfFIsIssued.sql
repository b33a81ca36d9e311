-- Stand-in for Microsoft SQL Server: procedure usp_UpdateNumberOfFIsIssued, in SQLite's SQL.
-- Stores @NumFIsIssued as the number of FIs issued by clinic @clnId.
UPDATE Clinic SET NumFIsIssued = @NumFIsIssued WHERE ID = @clnId;
