-- Stands in for the Oracle server's cascading foreign keys, appended by the build to OracleStandIn.db's tables:
-- the exports delete an old record's main row and count on the server to remove its child rows with it.
CREATE TRIGGER USEMain_usageacts AFTER DELETE ON USEMain BEGIN DELETE FROM usageacts WHERE USE_ID = old.USE_ID; END;
CREATE TRIGGER UOF_UOFofficers AFTER DELETE ON UOF BEGIN DELETE FROM UOFofficers WHERE UOF_ID = old.UOF_ID; END;
CREATE TRIGGER training_trainingacts AFTER DELETE ON training BEGIN DELETE FROM trainingacts WHERE TNG_ID = old.TNG_ID; END;
