-- blankPlayer.db only: the player (id 1) and the player as pilot 1, before a company exists.

-- frmStartCompany/Company_do_start reads and updates Player 1 (cash above 50,000 pays the incorporation fee) and inserts the Company row.

-- BlankPlayer.db, which the AH1 import copies, leaves these out: the import inserts Company 1, Pilot 1 and Player 1 itself.

INSERT INTO Player (PlayerId, PlayerHandle, PlayerName, PlayerTwitter, PlayerCash, PlayerExp, PlayerRank, PlayerRankText, PlayerGameType, PlayerHasCompany, PlayerTT) VALUES
  (1, 'Pilot', 'New Pilot', '', 250000.0, 0, 1, 'Student Pilot', 0, 0, 0);

INSERT INTO Pilot (PilotId, PilotName, PilotRank, PilotLocation, PilotStatus, PilotDeleted, PilotJoinDate, PilotLastPayDay, HomeAirport)
  VALUES (1, 'New Pilot', 1, 'KSEA', 'Idle', 0, datetime('now'), datetime('now'), 'KSEA');
