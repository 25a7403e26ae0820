-- Rows every new company save starts from (blankPlayer.db and BlankPlayer.db).

-- Env: the versions Module_UPDATE_SCHEMA checks (DBVer 1013 = every company step applied) and the values its steps would have written.

INSERT INTO Env (EnvItem, EnvStr, EnvValue, EnvBool) VALUES
  ('DBVer', '', 1013.0, 0),
  ('FSVer', 'X:SE', 0.0, 0),
  ('MasterVolume', '', 100.0, 0),
  ('ShowFSTraffic', '', 0.0, 1),
  ('LoadFLTFromPath', '', 0.0, 1),
  ('AidMissionLastId', '', 0.0, 0),
  ('LineColour', 'Blue', 0.0, 0),
  ('LineInboundColour', 'Green', 0.0, 0),
  ('HighlightColour', 'Yellow', 0.0, 0),
  ('AcceptedColour', 'Red', 0.0, 0),
  ('BaseToBaseColour', 'Purple', 0.0, 0),
  ('PaxSectorColor', 'Orange', 0.0, 0),
  ('MissionColor', 'Magenta', 0.0, 0),
  -- The online service and the quote service: the stand-in on this machine (stubs/OnlineService, started on port 8421).
  ('VAURL', 'http://127.0.0.1:8421/AH2/', 0.0, 0),
  ('AH2WebURL', 'http://127.0.0.1:8421/', 0.0, 0),
  ('StockQuoteURL', 'http://127.0.0.1:8421/', 0.0, 0);

-- Ledger categories (CompanyLedgerType / PLedgerType).
INSERT INTO L_Nominal (L_NominalId, L_NominalDesc) VALUES
  (1, 'General'),
  (2, 'Fuel'),
  (3, 'Aircraft and Parts'),
  (4, 'Salaries'),
  (5, 'Commodities'),
  (6, 'Rent'),
  (7, 'Loans'),
  (8, 'Missions'),
  (9, 'Passenger Revenue'),
  (10, 'Cargo Revenue'),
  (11, 'Bases'),
  (12, 'Landing Fees'),
  (13, 'Lease Payments'),
  (14, 'Training'),
  (15, 'Base Upgrades'),
  (16, 'Factories and Construction'),
  (17, 'Maintenance and Transfers'),
  (18, 'Virtual Airline'),
  (19, 'Overland Transport'),
  (20, 'Travel Costs'),
  (21, 'Insurance'),
  (22, 'Personal Account');

-- Pilot and crew ranks: the MTOW each may fly (lbs) and the completed jobs that reach it.
INSERT INTO L_Rank (L_RankId, L_RankDesc, L_RankMTOWLimit, L_RankUpAtJobs) VALUES
  (0, 'Trainee', 5000.0, 0),
  (1, 'Student Pilot', 5000.0, 5),
  (2, 'Private Pilot', 5000.0, 20),
  (3, 'Commercial Pilot', 10000.0, 45),
  (4, 'Air Taxi Pilot', 10000.0, 80),
  (5, 'Charter Pilot', 25000.0, 125),
  (6, 'Senior Charter Pilot', 25000.0, 180),
  (7, 'Second Officer', 55000.0, 245),
  (8, 'Senior Second Officer', 55000.0, 320),
  (9, 'First Officer', 100000.0, 405),
  (10, 'Senior First Officer', 100000.0, 500),
  (11, 'Junior Captain', 500000.0, 605),
  (12, 'Captain', 500000.0, 720),
  (13, 'Senior Captain', 1000000.0, 845),
  (14, 'Line Training Captain', 1000000.0, 980),
  (15, 'Training Captain', 2000000.0, 1125),
  (16, 'Check Captain', 2000000.0, 1280),
  (17, 'Senior Check Captain', 2000000.0, 1445),
  (18, 'Chief Pilot', 2000000.0, 1620),
  (19, 'Fleet Captain', 3000000.0, 1805),
  (20, 'Senior Fleet Captain', 3000000.0, 2000),
  (21, 'Director of Flight Operations', 3000000.0, 2205),
  (22, 'Legend', 3000000.0, 2420);

-- Achievements (AchRef is the case in Achievement_check_Completed).
INSERT INTO Achievement (AchRef, AchType, AchName, AchDescription, AchImage, AchAwarded) VALUES
  (100, 1, 'Greetings', 'Started your flying career.', 'trophy', 0),
  (200, 1, 'Own', 'Own a personal aircraft.', 'trophy', 0),
  (300, 2, 'Extension of Hand', 'A company fleet of 5 aircraft.', 'trophy', 0),
  (400, 2, 'Enterprise', 'A company fleet of 10 aircraft.', 'trophy', 0),
  (500, 3, 'Sparrow', 'Complete your first cargo job.', 'trophy', 0),
  (600, 3, 'Sweet Dreams', 'Complete your first passenger flight.', 'trophy', 0),
  (700, 3, 'First Blood', 'Complete your first mission.', 'trophy', 0),
  (800, 3, 'Humanitarian', 'Deliver a humanitarian aid mission.', 'trophy', 0),
  (900, 3, 'Timer', 'Complete 100 cargo jobs.', 'trophy', 0),
  (1000, 4, 'Fresh Takings', 'Hold more than 1 million in personal cash.', 'trophy', 0),
  (1100, 4, 'Crisp Sheaf', 'Hold more than 10 million in personal cash.', 'trophy', 0),
  (1200, 5, 'Healthy Balance', 'Company cash above 5 million.', 'trophy', 0),
  (1300, 5, 'Big Business', 'Company cash above 50 million.', 'trophy', 0),
  (1400, 5, 'Cash Rich', 'Company cash above 100 million.', 'trophy', 0),
  (1500, 6, 'Two', 'Open a second base.', 'trophy', 0),
  (1600, 6, 'Centurion', 'Own 10 bases.', 'trophy', 0),
  (1700, 6, 'Imperialist', 'Own 100 bases.', 'trophy', 0),
  (1800, 7, 'HR Starter', 'Hire your first pilot.', 'trophy', 0),
  (1900, 7, 'HR Beginner', 'Employ 3 pilots.', 'trophy', 0),
  (2000, 7, 'HR Specialist', 'Employ 10 pilots.', 'trophy', 0),
  (2100, 7, 'HR Professional', 'Employ 100 pilots.', 'trophy', 0);

-- Employers offering flying jobs, and the aircraft types they fly.
INSERT INTO Employer (EmployerId, EmployerName, EmployerLocation, EmployerSize) VALUES
  (1, 'Cascade Air Taxi', 'KBFI', 3),
  (2, 'Columbia Gorge Freight', 'KPDX', 5),
  (3, 'Golden Gate Commuter', 'KOAK', 4),
  (4, 'Desert Sun Charter', 'KLAS', 6);

INSERT INTO EmployerType (EmployerTypeEmployer, EmployerTypeDesc, EmployerTypeFlightSimType) VALUES
  (1, 'C172', 'C172'),
  (1, 'BE58', 'BE58'),
  (2, 'DHC2', 'DHC2'),
  (2, 'DC3', 'DC3'),
  (2, 'B350', 'B350'),
  (3, 'B350', 'B350'),
  (3, 'CRJ7', 'CRJ7'),
  (4, 'LJ45', 'LJ45'),
  (4, 'B738', 'B738');
