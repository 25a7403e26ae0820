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
  -- The online service: the stand-in on this machine (stubs/OnlineService, started on port 8421).
  ('VAURL', 'http://127.0.0.1:8421/AH2/', 0.0, 0),
  ('AH2WebURL', 'http://127.0.0.1:8421/', 0.0, 0);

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

-- Commodities (the same rows as static.db).
INSERT INTO CargoType (CargoTypeId, CargoTypeDesc, CargoTypeCategory, CargoTypeCanBuy, CargoTypePriority, CargoTypeWeightPerUnit, CargoTypeFee, CargoTypeVolatile, CargoTypeFragile, CargoTypeIllegal, CargoTypeTimeCritical, CargoTypeMinAmount, CargoTypeMaxAmount, CargoTypeTimeModifier, CargoTypeDamageModifier, CargoTypeReputation, CargoTypeMonthMin, CargoTypeMonthMax, CargoTypeMinAirport, CargoTypeTier, CargoTypeRecipe, CargoTypeRecipeTimeMins, CargoTypeNominalCost, CargoTypeVerboseDescription, CargoTypeRecipeKnown) VALUES
  (1, 'Mail', 1, 0, 0, 1, 1.2, 0, 0, 0, 1, 50, 2000, 1.0, 1.0, 0, 0, 0, 0, 0, NULL, 0, 0, 'Letters and parcels for the postal service.', 0),
  (2, 'General Freight', 1, 0, 0, 1, 0.8, 0, 0, 0, 0, 100, 8000, 1.0, 1.0, 0, 0, 0, 0, 0, NULL, 0, 0, 'Palletised freight of every kind.', 0),
  (3, 'Fresh Fish', 2, 1, 0, 50, 1.5, 0, 0, 0, 1, 200, 5000, 1.5, 1.0, 10, 0, 0, 2, 1, NULL, 0, 300, 'Iced seafood that must arrive quickly.', 0),
  (4, 'Fresh Fruit', 2, 1, 0, 40, 1.3, 0, 0, 0, 1, 200, 6000, 1.5, 1.0, 0, 6, 10, 2, 1, NULL, 0, 120, 'Seasonal fruit from the growers.', 0),
  (5, 'Timber', 5, 1, 0, 500, 0.5, 0, 0, 0, 0, 1000, 20000, 1.0, 1.0, 0, 0, 0, 1, 1, NULL, 0, 400, 'Sawn lumber.', 0),
  (6, 'Machinery Parts', 5, 1, 0, 100, 1.0, 0, 0, 0, 0, 200, 6000, 1.0, 1.0, 20, 0, 0, 3, 1, NULL, 0, 900, 'Spares for industrial machinery.', 0),
  (7, 'Medical Supplies', 3, 1, 1, 20, 2.5, 0, 1, 0, 1, 50, 1500, 1.2, 1.5, 30, 0, 0, 2, 1, NULL, 0, 1500, 'Dressings, drugs and equipment for hospitals.', 0),
  (8, 'Gold Bullion', 3, 0, 0, 27, 5.0, 0, 0, 0, 0, 50, 500, 1.0, 1.0, 60, 0, 0, 20, 1, NULL, 0, 20000, 'Bars for the bullion vaults.', 0),
  (9, 'Electronics', 5, 1, 0, 30, 1.8, 0, 1, 0, 0, 100, 3000, 1.0, 1.5, 20, 0, 0, 4, 1, NULL, 0, 800, 'Consumer electronics.', 0),
  (10, 'Newspapers', 1, 0, 0, 10, 0.9, 0, 0, 0, 1, 100, 2000, 1.5, 1.0, 0, 0, 0, 1, 0, NULL, 0, 0, 'Morning editions for the newsstands.', 0),
  (11, 'Livestock', 2, 1, 0, 400, 1.4, 0, 1, 0, 1, 500, 6000, 1.2, 1.5, 20, 0, 0, 2, 1, NULL, 0, 1200, 'Live animals in crates.', 0),
  (12, 'Pharmaceuticals', 3, 1, 0, 10, 2.2, 0, 1, 0, 0, 50, 1000, 1.0, 1.5, 30, 0, 0, 4, 1, NULL, 0, 2500, 'Medicines in bulk packs.', 0),
  (13, 'Organ Transplant', 3, 0, 0, 10, 6.0, 0, 1, 0, 1, 10, 50, 2.0, 2.0, 40, 0, 0, 8, 0, NULL, 0, 0, 'A donor organ for a waiting patient.', 0),
  (14, 'Copper Wire', 5, 1, 0, 100, 0.9, 0, 0, 0, 0, 200, 5000, 1.0, 1.0, 10, 0, 0, 2, 1, NULL, 0, 600, 'Drums of copper wire.', 0),
  (15, 'Coffee', 1, 1, 0, 130, 1.0, 0, 0, 0, 0, 200, 4000, 1.0, 1.0, 0, 0, 0, 1, 1, NULL, 0, 500, 'Sacks of roasted coffee beans.', 0),
  (16, 'Wine', 1, 1, 0, 35, 1.3, 0, 1, 0, 0, 100, 3000, 1.0, 1.5, 10, 0, 0, 2, 1, NULL, 0, 700, 'Cases of wine.', 0),
  (17, 'Fireworks', 4, 1, 0, 50, 2.0, 1, 0, 0, 0, 100, 2000, 1.0, 2.0, 30, 6, 7, 3, 1, NULL, 0, 650, 'Display fireworks for the summer festivals.', 0),
  (18, 'Contraband', 4, 0, 0, 20, 4.0, 0, 0, 1, 0, 50, 800, 1.0, 1.0, 50, 0, 0, 1, 0, NULL, 0, 0, 'Goods nobody wants declared.', 0),
  (19, 'Television Sets', 7, 1, 0, 40, 1.6, 0, 1, 0, 0, 100, 3000, 1.0, 1.5, 20, 0, 0, 4, 2, '79,80,82', 30, 900, 'Flat screen televisions.', 1),
  (20, 'Microwave Ovens', 7, 1, 0, 35, 1.4, 0, 1, 0, 0, 100, 3000, 1.0, 1.5, 20, 0, 0, 4, 2, '79,79,80,81', 30, 600, 'Kitchen microwave ovens.', 1),
  (21, 'Jewellery', 3, 1, 0, 5, 4.5, 0, 1, 0, 0, 10, 200, 1.0, 1.5, 50, 0, 0, 8, 3, '8,8', 60, 30000, 'Fine jewellery.', 1),
  (22, 'Flowers', 2, 1, 0, 20, 1.6, 0, 1, 0, 1, 50, 2000, 1.5, 1.5, 0, 2, 5, 2, 1, NULL, 0, 200, 'Cut flowers for the markets.', 0),
  (23, 'Sporting Goods', 1, 1, 0, 60, 0.9, 0, 0, 0, 0, 100, 4000, 1.0, 1.0, 0, 0, 0, 2, 1, NULL, 0, 350, 'Equipment for sports shops.', 0),
  (24, 'Textiles', 1, 1, 0, 80, 0.8, 0, 0, 0, 0, 200, 5000, 1.0, 1.0, 0, 0, 0, 2, 1, NULL, 0, 300, 'Bolts of cloth.', 0),
  (25, 'Paper', 1, 1, 0, 200, 0.6, 0, 0, 0, 0, 500, 8000, 1.0, 1.0, 0, 0, 0, 1, 1, NULL, 0, 150, 'Reels of paper.', 0),
  (46, 'Circuit Boards', 7, 1, 0, 15, 1.8, 0, 1, 0, 0, 50, 2000, 1.0, 1.5, 20, 0, 0, 4, 2, '14,79', 30, 1100, 'Assembled circuit boards.', 1),
  (47, 'Display Screens', 7, 1, 0, 25, 1.8, 0, 1, 0, 0, 50, 2000, 1.0, 1.5, 20, 0, 0, 4, 2, '79,82', 30, 1000, 'Panels for avionics and televisions.', 1),
  (79, 'Electronic Components', 5, 1, 0, 10, 1.5, 0, 1, 0, 0, 50, 3000, 1.0, 1.5, 10, 0, 0, 3, 1, NULL, 0, 450, 'Chips, resistors and connectors.', 0),
  (80, 'Plastic Resin', 5, 1, 0, 50, 0.7, 0, 0, 0, 0, 200, 6000, 1.0, 1.0, 0, 0, 0, 2, 1, NULL, 0, 180, 'Sacks of plastic pellets.', 0),
  (81, 'Steel', 5, 1, 0, 500, 0.5, 0, 0, 0, 0, 1000, 20000, 1.0, 1.0, 0, 0, 0, 2, 1, NULL, 0, 350, 'Steel sections and plate.', 0),
  (82, 'Glass', 5, 1, 0, 100, 1.1, 0, 1, 0, 0, 200, 5000, 1.0, 2.0, 10, 0, 0, 2, 1, NULL, 0, 250, 'Sheet glass in crates.', 0),
  (87, 'Building Materials', 5, 1, 0, 1000, 0.5, 0, 0, 0, 0, 1000, 20000, 1.0, 1.0, 0, 0, 0, 1, 1, NULL, 0, 300, 'Cement, bricks and fittings for construction.', 0),
  (100, '100LL Fuel', 6, 0, 0, 6, 0.0, 1, 0, 0, 0, 0, 0, 1.0, 1.0, 0, 0, 0, 0, 0, NULL, 0, 0, 'Aviation gasoline in drums.', 0),
  (101, 'Jet A Fuel', 6, 0, 0, 6.7, 0.0, 1, 0, 0, 0, 0, 0, 1.0, 1.0, 0, 0, 0, 0, 0, NULL, 0, 0, 'Jet fuel in drums.', 0),
  (300, 'Prefabricated Buildings', 7, 0, 0, 2000, 0.0, 0, 0, 0, 0, 0, 0, 1.0, 1.0, 0, 0, 0, 0, 3, '81,87,87', 20, 5000, 'Sections for hangars and offices.', 1),
  (301, 'Avionics Units', 7, 0, 0, 20, 0.0, 0, 1, 0, 0, 0, 0, 1.0, 1.5, 0, 0, 0, 0, 3, '14,46,47', 20, 8000, 'Complete avionics boxes.', 1),
  (302, 'Medical Kits', 7, 0, 1, 15, 0.0, 0, 1, 0, 1, 0, 0, 1.0, 1.5, 0, 0, 0, 0, 3, '12,12', 20, 6000, 'Emergency medical kits.', 1);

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
