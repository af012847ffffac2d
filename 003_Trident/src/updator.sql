-- The table that the update window (Fenêtre_Krypton1) reads: the version of its first row.
CREATE TABLE IF NOT EXISTS updator (version VARCHAR(20) NOT NULL);
