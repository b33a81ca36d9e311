-- Stand-in for Microsoft SQL Server: procedure usp_SaveForwardFacingIDForClinicRoster, in SQLite's SQL.
-- Adds @count forward-facing IDs of type @name for clinic @clinicId, inserted by staff @stfpId, and returns the
-- number of rows inserted.
WITH RECURSIVE Numbers (N) AS (SELECT 1 WHERE @count > 0 UNION ALL SELECT N + 1 FROM Numbers WHERE N < @count)
INSERT INTO ForwardFacingID (ID, Cln_ID, TypeNm, InsertStfpID)
SELECT hex(randomblob(4)) || '-' || hex(randomblob(2)) || '-' || hex(randomblob(2)) || '-' || hex(randomblob(2)) || '-' || hex(randomblob(6)),
       @clinicId, @name, @stfpId
FROM Numbers;
RETURN changes();
