-- Stand-in for the game server's database: the plainest form of the two tables the editor reads.
-- frmMain lists the first column of accounts and counts characters whose online is 1.
CREATE TABLE IF NOT EXISTS accounts (
  login VARCHAR(45) NOT NULL PRIMARY KEY
);

CREATE TABLE IF NOT EXISTS characters (
  online TINYINT NOT NULL DEFAULT 0
);
