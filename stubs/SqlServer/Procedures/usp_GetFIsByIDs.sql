-- Stand-in for Microsoft SQL Server: procedure usp_GetFIsByIDs, in SQLite's SQL.
-- The food instruments whose IDs are in the comma-separated list @FI_Ids.
SELECT ID FROM FoodInstrument
WHERE ',' || replace(@FI_Ids, ' ', '') || ',' LIKE '%,' || ID || ',%';
