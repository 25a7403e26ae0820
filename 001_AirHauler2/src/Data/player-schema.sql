-- blankPlayer.db / BlankPlayer.db: the empty company save.

CREATE TABLE AccHistory (
  AccHistoryId INTEGER PRIMARY KEY AUTOINCREMENT,
  AccHistoryTimestamp DATETIME,
  AccHistoryOverhead DECIMAL DEFAULT 0,
  AccHistoryCash DECIMAL DEFAULT 0,
  AccHistoryRep DOUBLE DEFAULT 0,
  AccHistoryAircraft INTEGER DEFAULT 0,
  AccHistoryBases INTEGER DEFAULT 0,
  AccHistoryFactories INTEGER DEFAULT 0,
  AccHistoryPilots INTEGER DEFAULT 0
);

CREATE TABLE Achievement (
  AchId INTEGER PRIMARY KEY AUTOINCREMENT,
  AchRef INTEGER DEFAULT 0,
  AchType INTEGER DEFAULT 0,
  AchName TEXT,
  AchDescription TEXT,
  AchImage TEXT,
  AchAwarded INTEGER DEFAULT 0,
  AchTimestamp DATETIME,
  AchRewardType TEXT,
  AchRewardAmount DOUBLE DEFAULT 0
);

CREATE TABLE AI_Job (
  AI_JobId INTEGER PRIMARY KEY AUTOINCREMENT,
  AI_Job_JobId INTEGER DEFAULT 0,
  AI_Job_FleetId INTEGER DEFAULT 0,
  AI_Job_PilotId INTEGER DEFAULT 0,
  AI_Job_Priority INTEGER DEFAULT 0,
  AI_Job_Activity_Destination TEXT,
  AI_Job_AssignedAt DATETIME,
  AI_Job_Delivered INTEGER DEFAULT 0,
  AI_Job_Activity INTEGER DEFAULT 0
);

CREATE TABLE AI_Task (
  AI_TaskId INTEGER PRIMARY KEY AUTOINCREMENT,
  AI_TaskPilot INTEGER DEFAULT 0,
  AI_TaskType INTEGER DEFAULT 0,
  AI_TaskETD DATETIME,
  AI_TaskETA DATETIME,
  AI_TaskFrom TEXT,
  AI_TaskTo TEXT,
  AI_TaskFleet INTEGER DEFAULT 0,
  AI_TaskJobId INTEGER DEFAULT 0,
  AI_TaskDesc TEXT
);

CREATE TABLE AILog (
  AILogId INTEGER PRIMARY KEY AUTOINCREMENT,
  AILogPilotName TEXT,
  AILogPilotId INTEGER DEFAULT 0,
  AILogTimestamp DATETIME,
  AILogDesc TEXT,
  AILogLocation TEXT
);

-- As Module_UPDATE_SCHEMA creates it.
CREATE TABLE 'Autosave' (
  'ID' INTEGER PRIMARY KEY AUTOINCREMENT,
  'Timestamp' DATETIME,
  'Path' TEXT,
  'FromICAO' TEXT,
  'ToICAO' TEXT,
  'TOTime' DATETIME,
  'LandingTime' DATETIME,
  'PaxNum' INTEGER,
  'IsPax' INTEGER,
  'IsVA' INTEGER,
  'MissionID' INTEGER,
  'PaxSectorID' INTEGER,
  'VAPaxID' INTEGER,
  'FlightPhase' INTEGER,
  'FleetId' INTEGER,
  'AD_UsedEco' INTEGER,
  'AD_UsedPrem' INTEGER,
  'AD_UsedBus' INTEGER,
  'AD_UsedFirst' INTEGER,
  'AD_TotalPax' INTEGER,
  'AD_IncomeEco' DOUBLE,
  'AD_IncomePrem' DOUBLE,
  'AD_IncomeBus' DOUBLE,
  'AD_IncomeFirst' DOUBLE,
  'AD_TotalIncome' DOUBLE,
  'AD_PaxWeight' DOUBLE,
  'AD_PaxLuggageWeight' DOUBLE,
  'Airspeed' INTEGER,
  'Lat' DOUBLE,
  'Lon' DOUBLE,
  'Alt' DOUBLE,
  'FuelTank' TEXT,
  'Hdg' DOUBLE,
  'PaxSat' DOUBLE,
  'FP_From' TEXT,
  'FP_To' TEXT
);

CREATE TABLE AvailEmp (
  AvailEmpId INTEGER PRIMARY KEY AUTOINCREMENT,
  AvailEmpEmployerName TEXT,
  AvailEmpAircraftId INTEGER DEFAULT 0,
  AvailEmpType TEXT,
  AvailEmpPosition TEXT,
  AvailEmpReq INTEGER DEFAULT 0,
  AvailEmpMonthly DECIMAL DEFAULT 0,
  AvailEmpSector DECIMAL DEFAULT 0,
  AvailEmpICAO TEXT,
  AvailEmpExpiry DATETIME,
  AvailEmpRankUp INTEGER DEFAULT 0,
  AvailEmpRankRequired INTEGER DEFAULT 0
);

CREATE TABLE Base (
  BaseId INTEGER PRIMARY KEY AUTOINCREMENT,
  BaseICAO TEXT,
  BaseName TEXT,
  BaseCity TEXT,
  BaseState TEXT,
  BaseCountry TEXT,
  BaseOpeningDate DATETIME,
  BaseOpeningCost DECIMAL DEFAULT 0,
  BaseMonthlyRental DECIMAL DEFAULT 0,
  BaseNextRentDue DATETIME,
  BaseInactive BOOLEAN DEFAULT 0,
  BaseFuelStorage INTEGER DEFAULT 0,
  BaseCommodStorage INTEGER DEFAULT 0,
  BaseFuelCurrent_JetA1 INTEGER DEFAULT 0,
  BaseFuelCurrent_100LL INTEGER DEFAULT 0,
  BaseLastActivity DATETIME,
  BaseStatus TEXT,
  BaseHasFuelRecycler INTEGER DEFAULT 0,
  BasePercentageComplete DOUBLE DEFAULT 0,
  BaseCompletionDate DATETIME
);

CREATE TABLE BaseCargo (
  BaseCargoId INTEGER PRIMARY KEY AUTOINCREMENT,
  BaseCargoICAO TEXT,
  BaseCargoToICAO TEXT,
  BaseCargoQuantity INTEGER DEFAULT 0,
  BaseCargoCondition INTEGER DEFAULT 0,
  BaseCargoType INTEGER DEFAULT 0,
  BaseCargoTypeDesc TEXT,
  BaseCargoJobId INTEGER DEFAULT 0,
  BaseCargoMissionId INTEGER DEFAULT 0,
  BaseCargoTimeElapsed INTEGER DEFAULT 0,
  BaseCargoInTransit INTEGER DEFAULT 0,
  BaseCargoFromICAO TEXT,
  BaseCargoVAJobId INTEGER DEFAULT 0
);

CREATE TABLE CargoJobs (
  JobId INTEGER PRIMARY KEY AUTOINCREMENT,
  JobToICAO TEXT,
  JobToCity TEXT,
  JobFromICAO TEXT,
  JobFromCity TEXT,
  JobDistance INTEGER DEFAULT 0,
  JobCargo INTEGER DEFAULT 0,
  JobCargoDesc TEXT,
  JobTASRequired INTEGER DEFAULT 0,
  JobWeightLBS INTEGER DEFAULT 0,
  JobFee DOUBLE DEFAULT 0,
  JobExpiry TEXT,
  JobTime INTEGER DEFAULT 0,
  JobInProgress TEXT,
  JobIsAI TEXT,
  JobStartLat DOUBLE DEFAULT 0,
  JobStartLon DOUBLE DEFAULT 0,
  JobEndLat DOUBLE DEFAULT 0,
  JobEndLon DOUBLE DEFAULT 0,
  JobCompleted TEXT,
  JobCompletedBy TEXT,
  JobDelivered DOUBLE DEFAULT 0,
  JobCondition INTEGER DEFAULT 0,
  JobFeePaid DOUBLE DEFAULT 0,
  JobCompletedAt TEXT,
  JobSuggestedAC TEXT,
  JobStatus INTEGER DEFAULT 0,
  JobFragile TEXT,
  JobWrongDelivery TEXT,
  JobCurrentPilot INTEGER DEFAULT 0,
  JobIsAntiMeridian TEXT,
  JobOriginalFee DOUBLE DEFAULT 0,
  JobUD1 TEXT,
  JobUD2 TEXT,
  JobUD3 INTEGER DEFAULT 0,
  JobUD4 INTEGER DEFAULT 0,
  JobUD5 TEXT,
  JobCargoTransferred INTEGER DEFAULT 0
);

-- CargoType: Data/cargotype.sql, shared with static.db.

CREATE TABLE Company (
  CompanyId INTEGER PRIMARY KEY AUTOINCREMENT,
  CompanyName TEXT,
  CompanyDesc TEXT,
  CompanyCash DECIMAL DEFAULT 0,
  CompanyRep DOUBLE DEFAULT 0,
  CompanyMorale DOUBLE DEFAULT 0,
  CompanyAirlineID TEXT,
  CompanyImage BLOB,
  CompanyPaxCarried DOUBLE DEFAULT 0,
  CompanyPaxMultipleEcon DOUBLE DEFAULT 0,
  CompanyPaxMultiplePrem DOUBLE DEFAULT 0,
  CompanyPaxMultipleBus DOUBLE DEFAULT 0,
  CompanyPaxMultipleFirst DOUBLE DEFAULT 0,
  CompanyCargoRep DOUBLE DEFAULT 0,
  CompanyPaxRep DOUBLE DEFAULT 0,
  CompanyMissionRep DOUBLE DEFAULT 0
);

CREATE TABLE CompanyLedger (
  CompanyLedgerId INTEGER PRIMARY KEY AUTOINCREMENT,
  CompanyLedgerType INTEGER DEFAULT 0,
  CompanyLedgerAmount DECIMAL DEFAULT 0,
  CompanyLedgerPilot INTEGER DEFAULT 0,
  CompanyLedgerPilotName TEXT,
  CompanyLedgerDescription TEXT,
  CompanyLedgerDate DATETIME,
  CompanyLedgerCashIn BOOLEAN DEFAULT 0,
  CompanyLedgerQuantity INTEGER DEFAULT 0,
  CompanyLedgerUnitPrice DECIMAL DEFAULT 0
);

CREATE TABLE ConFac (
  ConFacId INTEGER PRIMARY KEY AUTOINCREMENT,
  ConFacStatus TEXT,
  ConFacICAO TEXT,
  ConFacName TEXT,
  ConFacOpeningDate DATETIME,
  ConFacOpeningCost DOUBLE DEFAULT 0,
  ConFacMTOWLimit DOUBLE DEFAULT 0,
  ConFacOperatingCost DOUBLE DEFAULT 0,
  ConFacCompletedAt DATETIME,
  ConFacPercentComplete INTEGER DEFAULT 0,
  ConFacCompleted INTEGER DEFAULT 0
);

CREATE TABLE ConFacQueue (
  ConFacQueueId INTEGER PRIMARY KEY AUTOINCREMENT,
  ConFacQueueAircraftId INTEGER DEFAULT 0,
  ConFacQueuePercentComplete INTEGER DEFAULT 0,
  ConFacQueueFactoryId INTEGER DEFAULT 0,
  ConFacQueueType TEXT,
  ConFacQueueUIVar TEXT,
  ConFacQueueICAO TEXT,
  ConFacQueueCompleteAt DATETIME,
  ConFacQueueScheduledAt DATETIME,
  ConFacQueueBuildCost DOUBLE DEFAULT 0
);

CREATE TABLE Crew (
  CrewId INTEGER PRIMARY KEY AUTOINCREMENT,
  CrewName TEXT,
  CrewRank INTEGER DEFAULT 0,
  CrewHours INTEGER DEFAULT 0,
  CrewMonthlySalary DOUBLE DEFAULT 0,
  CrewDescription TEXT,
  CrewExpires TEXT,
  CrewPTime DOUBLE DEFAULT 0,
  CrewPDamage DOUBLE DEFAULT 0,
  CrewPPay DOUBLE DEFAULT 0,
  CrewPRepair DOUBLE DEFAULT 0,
  HomeAirport TEXT,
  CrewPic INTEGER DEFAULT 0,
  CrewBack INTEGER DEFAULT 0
);

CREATE TABLE CrewSkill (
  CrewSkillPilotId INTEGER DEFAULT 0,
  PSM1 INTEGER DEFAULT 0,
  PSM2 INTEGER DEFAULT 0,
  PSM3 INTEGER DEFAULT 0,
  PSC1 INTEGER DEFAULT 0,
  PSC2 INTEGER DEFAULT 0,
  PSC3 INTEGER DEFAULT 0,
  PSC4 INTEGER DEFAULT 0,
  PSP1 INTEGER DEFAULT 0,
  PSP2 INTEGER DEFAULT 0,
  PSP3 INTEGER DEFAULT 0,
  PSP4 INTEGER DEFAULT 0,
  PSA1 INTEGER DEFAULT 0,
  PSA2 INTEGER DEFAULT 0,
  PSA3 INTEGER DEFAULT 0,
  PSA4 INTEGER DEFAULT 0,
  PST1 INTEGER DEFAULT 0,
  PST2 INTEGER DEFAULT 0,
  PST3 INTEGER DEFAULT 0
);

CREATE TABLE CrewTR (
  CrewTRId INTEGER PRIMARY KEY AUTOINCREMENT,
  CrewTRCrewId INTEGER DEFAULT 0,
  CrewTRAircraftType TEXT,
  CrewTRHoursOnType INTEGER DEFAULT 0,
  CrewTRMTOW DOUBLE DEFAULT 0
);

CREATE TABLE Emp (
  EmpId INTEGER PRIMARY KEY AUTOINCREMENT,
  EmpEmployerName TEXT,
  EmpHomeBaseICAO TEXT,
  EmpMonthlyPay DOUBLE DEFAULT 0,
  EmpSectorPay DOUBLE DEFAULT 0,
  EmpCurrent INTEGER DEFAULT 0,
  EmpStartDate DATETIME,
  EmpEndDate DATETIME,
  EmpJobsStarted INTEGER DEFAULT 0,
  EmpJobsPassed INTEGER DEFAULT 0,
  EmpJobsFailed INTEGER DEFAULT 0,
  EmpTotalPay DOUBLE DEFAULT 0,
  EmpCurrentType TEXT
);

CREATE TABLE Employer (
  EmployerId INTEGER PRIMARY KEY AUTOINCREMENT,
  EmployerName TEXT,
  EmployerLocation TEXT,
  EmployerSize INTEGER DEFAULT 0
);

CREATE TABLE EmployerType (
  EmployerTypeId INTEGER PRIMARY KEY AUTOINCREMENT,
  EmployerTypeEmployer INTEGER DEFAULT 0,
  EmployerTypeDesc TEXT,
  EmployerTypeFlightSimType TEXT
);

CREATE TABLE Env (
  EnvId INTEGER PRIMARY KEY AUTOINCREMENT,
  EnvItem TEXT,
  EnvStr TEXT,
  EnvValue DOUBLE DEFAULT 0,
  EnvBool BOOLEAN DEFAULT 0
);

CREATE TABLE Factory (
  FactoryId INTEGER PRIMARY KEY AUTOINCREMENT,
  FactoryICAO TEXT,
  FactoryName TEXT,
  FactoryDefault INTEGER DEFAULT 0,
  FactoryInactive INTEGER DEFAULT 0,
  FactoryProd1 INTEGER DEFAULT 0,
  FactoryProd2 INTEGER DEFAULT 0,
  FactoryProd3 INTEGER DEFAULT 0,
  FactoryProd1Desc TEXT,
  FactoryProd2Desc TEXT,
  FactoryProd3Desc TEXT,
  FactoryRequires TEXT,
  FactoryProd1Priority INTEGER DEFAULT 0,
  FactoryProd2Priority INTEGER DEFAULT 0,
  FactoryProd3Priority INTEGER DEFAULT 0,
  FactoryLastProcess DATETIME,
  FactoryStatus TEXT,
  FactoryOpeningCost DOUBLE DEFAULT 0,
  FactoryOpeningDate DATETIME,
  FactoryCompletedAt DATETIME,
  FactoryCompleted INTEGER DEFAULT 0,
  FactoryPercentComplete INTEGER DEFAULT 0
);

CREATE TABLE FactoryQueue (
  FactoryQueueId INTEGER PRIMARY KEY AUTOINCREMENT,
  FactoryQueueFactoryId INTEGER DEFAULT 0,
  FactoryQueueItemId INTEGER DEFAULT 0,
  FactoryQueueQuantity INTEGER DEFAULT 0,
  FactoryQueueStartedAt DATETIME,
  FactoryQueueFinishedAt DATETIME,
  FactoryQuantityProduced INTEGER DEFAULT 0,
  FactoryQueueLastProcessed DATETIME,
  FactoryQueueStatus TEXT
);

CREATE TABLE FactoryStock (
  FactoryStockId INTEGER PRIMARY KEY AUTOINCREMENT,
  FactoryStockFactoryId INTEGER DEFAULT 0,
  FactoryStockCargoItem INTEGER DEFAULT 0,
  FactoryStockQuantity INTEGER DEFAULT 0,
  FactoryStockFactoryICAO TEXT,
  FactoryStockCargoDesc TEXT
);

CREATE TABLE Fleet (
  FleetId INTEGER PRIMARY KEY AUTOINCREMENT,
  FleetDesc TEXT,
  FleetRegistry TEXT,
  FleetFlightSimAircraft TEXT,
  FleetFlightSimVariation TEXT,
  FleetStatus TEXT,
  FleetAircraftId INTEGER DEFAULT 0,
  FleetEndurance DOUBLE DEFAULT 0,
  FleetCruiseSpeed INTEGER DEFAULT 0,
  FleetRange INTEGER DEFAULT 0,
  FleetMTOW INTEGER DEFAULT 0,
  FleetEmptyWeight INTEGER DEFAULT 0,
  FleetFuelType INTEGER DEFAULT 0,
  FleetFuelCapacityLBS INTEGER DEFAULT 0,
  FleetFuelCurrentLBS INTEGER DEFAULT 0,
  FleetCondition INTEGER DEFAULT 0,
  FleetLocation TEXT,
  FleetTotalPax INTEGER DEFAULT 0,
  FleetCargoCapacity INTEGER DEFAULT 0,
  FleetCurrentCargoCapacity INTEGER DEFAULT 0,
  FleetPilotsRequired INTEGER DEFAULT 0,
  FleetCurrentRoute INTEGER DEFAULT 0,
  FleetInactive BOOLEAN DEFAULT 0,
  FleetConfig INTEGER DEFAULT 0,
  FleetISFLYING BOOLEAN DEFAULT 0,
  FleetCurrentPilot INTEGER DEFAULT 0,
  FleetFlightSimType TEXT,
  FleetImage BLOB,
  FleetLat DOUBLE DEFAULT 0,
  FleetLon DOUBLE DEFAULT 0,
  FleetElev DOUBLE DEFAULT 0,
  FleetHeading DOUBLE DEFAULT 0,
  FleetSpeed DOUBLE DEFAULT 0,
  FleetLeased BOOLEAN DEFAULT 0,
  FleetMonthlyRental DOUBLE DEFAULT 0,
  FleetMonthlyRentalNextDue DATETIME,
  FleetLeaseDeposit DOUBLE DEFAULT 0,
  FleetLeasePaidToDate DOUBLE DEFAULT 0,
  FleetInsured BOOLEAN DEFAULT 0,
  FleetNumClaims INTEGER DEFAULT 0,
  FleetPriceNew DOUBLE DEFAULT 0,
  FleetUnavailable BOOLEAN DEFAULT 0,
  FleetUnavailableUntil DATETIME,
  FleetUnavailableReason TEXT,
  FleetFuelBurnPerHourUSG INTEGER DEFAULT 0,
  FleetFuelCapacityUSG INTEGER DEFAULT 0,
  FleetFuelCurrentUSG INTEGER DEFAULT 0,
  FleetClassConfig INTEGER DEFAULT 0,
  FleetClass1 INTEGER DEFAULT 0,
  FleetClass2 INTEGER DEFAULT 0,
  FleetClass3 INTEGER DEFAULT 0,
  FleetClass4 INTEGER DEFAULT 0,
  FleetPersonal BOOLEAN DEFAULT 0,
  FleetIsVA BOOLEAN DEFAULT 0,
  FleetMission INTEGER DEFAULT 0,
  FleetLocalX DOUBLE DEFAULT 0,
  FleetLocalY DOUBLE DEFAULT 0,
  FleetLocalZ DOUBLE DEFAULT 0,
  FleetInsurancePremium DOUBLE DEFAULT 0,
  FleetInsuranceNextDue TEXT,
  FleetFail TEXT,
  FleetConfigTitle TEXT,
  FleetCurrentPilot2 INTEGER DEFAULT 0,
  FleetCurrentPilot3 INTEGER DEFAULT 0,
  FleetCurrentPilot4 INTEGER DEFAULT 0,
  FleetMaxPax INTEGER DEFAULT 0,
  FleetVAAircraftId INTEGER DEFAULT 0,
  FleetPurchaseCost DOUBLE DEFAULT 0,
  FleetTimeTo50HourCheck DOUBLE DEFAULT 0,
  FleetTimeTo100HourCheck DOUBLE DEFAULT 0,
  FleetPurchaseDate DATETIME,
  FleetTimeToAnnualCheck DOUBLE DEFAULT 0,
  FleetVAAirlineID TEXT,
  FleetTurnaroundTime INTEGER DEFAULT 0
);

CREATE TABLE FleetCargo (
  FleetCargoId INTEGER PRIMARY KEY AUTOINCREMENT,
  FleetCargoFleetId INTEGER DEFAULT 0,
  FleetCargoFromICAO TEXT,
  FleetCargoToICAO TEXT,
  FleetCargoOtherId INTEGER DEFAULT 0,
  FleetCargoCommodId INTEGER DEFAULT 0,
  FleetCargoCommodDesc TEXT,
  FleetCargoQuantity INTEGER DEFAULT 0,
  FleetCargoLoadedBy INTEGER DEFAULT 0,
  FleetCargoLoadPrice DECIMAL DEFAULT 0,
  FleetCargoCondition INTEGER DEFAULT 0,
  FleetCargoJobId INTEGER DEFAULT 0,
  FleetCargoMissionId INTEGER DEFAULT 0,
  FleetCargoVAJobId INTEGER DEFAULT 0,
  FleetCargoTimeElapsed INTEGER DEFAULT 0
);

CREATE TABLE FleetPax (
  FleetPaxId INTEGER PRIMARY KEY AUTOINCREMENT,
  FleetPaxVARouteId INTEGER DEFAULT 0,
  FleetPaxMissionId INTEGER DEFAULT 0,
  FleetPaxTotalLuggage DOUBLE DEFAULT 0,
  FleetPaxTotal INTEGER DEFAULT 0,
  FleetPaxFleetId INTEGER DEFAULT 0,
  FleetPaxSatisfaction INTEGER DEFAULT 0,
  FleetPaxWeight DOUBLE DEFAULT 0,
  FleetPaxFromICAO TEXT,
  FleetPaxToICAO TEXT,
  FleetPaxDepartTime DATETIME,
  FleetPaxArriveTime DATETIME,
  FleetPaxDuration INTEGER DEFAULT 0,
  FleetPaxEcon INTEGER DEFAULT 0,
  FleetPaxPrem INTEGER DEFAULT 0,
  FleetPaxBus INTEGER DEFAULT 0,
  FleetPaxFirst INTEGER DEFAULT 0,
  FleetPaxSalesEcon DOUBLE DEFAULT 0,
  FleetPaxSalesPrem DOUBLE DEFAULT 0,
  FleetPaxSalesBus DOUBLE DEFAULT 0,
  FleetPaxSalesFirst DOUBLE DEFAULT 0,
  FleetPaxSalesTotal DOUBLE DEFAULT 0,
  FleetPaxSectorId INTEGER DEFAULT 0
);

CREATE TABLE L_Nominal (
  L_NominalId INTEGER PRIMARY KEY AUTOINCREMENT,
  L_NominalDesc TEXT
);

CREATE TABLE L_Rank (
  L_RankId INTEGER PRIMARY KEY AUTOINCREMENT,
  L_RankDesc TEXT,
  L_RankMTOWLimit DOUBLE DEFAULT 0,
  L_RankUpAtJobs INTEGER DEFAULT 0
);

CREATE TABLE Loan (
  LoanId INTEGER PRIMARY KEY AUTOINCREMENT,
  LoanCapitalAmount DOUBLE DEFAULT 0,
  LoanInterestRate DOUBLE DEFAULT 0,
  LoanMonthlyRepayment DOUBLE DEFAULT 0,
  LoanStartDate DATETIME,
  LoanDateNextDue DATETIME,
  LoanSettlementFee DOUBLE DEFAULT 0,
  LoanMonthlyCapital DOUBLE DEFAULT 0,
  LoanType INTEGER DEFAULT 0,
  LoanBank INTEGER DEFAULT 0
);

CREATE TABLE Mission (
  MissionId INTEGER PRIMARY KEY AUTOINCREMENT,
  MissionType INTEGER DEFAULT 0,
  MissionStartICAO TEXT,
  MissionEndICAO TEXT,
  MissionDistance INTEGER DEFAULT 0,
  MissionName TEXT,
  MissionDescription TEXT,
  MissionExpiry DATETIME,
  MissionTimeLimit INTEGER DEFAULT 0,
  MissionFee DECIMAL DEFAULT 0,
  MissionPercentComplete INTEGER DEFAULT 0,
  MissionResult INTEGER DEFAULT 0,
  MissionCommodity INTEGER DEFAULT 0,
  MissionCommodityPrice DECIMAL DEFAULT 0,
  MissionCommodityLimit INTEGER DEFAULT 0,
  MissionSuggestedAC INTEGER DEFAULT 0,
  MissionQuantity INTEGER DEFAULT 0,
  MissionMaxAlt INTEGER DEFAULT 0,
  MissionLightsOff BOOLEAN DEFAULT 0,
  MissionPax INTEGER DEFAULT 0,
  MissionAccepted BOOLEAN DEFAULT 0,
  MissionAmountDone INTEGER DEFAULT 0,
  MissionAid BOOLEAN DEFAULT 0,
  MissionAidRef INTEGER DEFAULT 0,
  MissionRepAward DOUBLE DEFAULT 0,
  MissionRepPenalty DOUBLE DEFAULT 0,
  MissionNPC INTEGER DEFAULT 0,
  MissionTimeElapsed INTEGER DEFAULT 0,
  MissionExpAccept DATETIME
);

CREATE TABLE MissionPax (
  MissionPaxId INTEGER PRIMARY KEY AUTOINCREMENT,
  MissionPaxMission INTEGER DEFAULT 0,
  MissionPaxName TEXT
);

CREATE TABLE MissionWaypoint (
  MissionWaypointId INTEGER PRIMARY KEY AUTOINCREMENT,
  MissionWaypointMissionId INTEGER DEFAULT 0,
  MissionWaypointOrder INTEGER DEFAULT 0,
  MissionWaypointLon DOUBLE DEFAULT 0,
  MissionWaypointLat DOUBLE DEFAULT 0,
  MissionWaypointICAO TEXT,
  MissionWaypointDesc TEXT,
  MissionWaypointWithinNM INTEGER DEFAULT 0,
  MissionWaypointBelowSpeed INTEGER DEFAULT 0,
  MissionWaypointAboveSpeed INTEGER DEFAULT 0,
  MissionWaypointBelowAlt INTEGER DEFAULT 0,
  MissionWaypointAboveAlt INTEGER DEFAULT 0,
  MissionWaypointType INTEGER DEFAULT 0,
  MissionWaypointStatus INTEGER DEFAULT 0,
  MissonWaypointStatusText TEXT,
  MissionWaypointSectorDistance DOUBLE DEFAULT 0
);

CREATE TABLE News (
  NewsId INTEGER PRIMARY KEY AUTOINCREMENT,
  NewsDate DATETIME,
  NewsSubject TEXT,
  NewsDeleted INTEGER DEFAULT 0,
  NewsBody TEXT,
  NewsLocation TEXT,
  NewsPilot TEXT,
  NewsAircraft TEXT
);

CREATE TABLE NPC (
  NPCId INTEGER PRIMARY KEY AUTOINCREMENT,
  NPCName TEXT,
  NPCGender TEXT,
  NPCDefaultICAO TEXT,
  NPCRep INTEGER DEFAULT 0,
  NPCPreferredCommodTypeList TEXT,
  NPCPreferredCommodBonusList TEXT,
  NPCDeleted INTEGER DEFAULT 0,
  CrewPic INTEGER DEFAULT 0,
  CrewBack INTEGER DEFAULT 0
);

CREATE TABLE NPCRepLog (
  NPCRepLogId INTEGER PRIMARY KEY AUTOINCREMENT,
  NPCId INTEGER DEFAULT 0,
  NPCTimestamp DATETIME,
  NPCRep DOUBLE DEFAULT 0
);

CREATE TABLE Overland (
  OverlandId INTEGER PRIMARY KEY AUTOINCREMENT,
  OverlandCargoItemId INTEGER DEFAULT 0,
  OverlandCargoJobId INTEGER DEFAULT 0,
  OverlandMissionId INTEGER DEFAULT 0,
  OverlandFromICAO TEXT,
  OverlandToICAO TEXT,
  OverlandCargoDesc TEXT,
  OverlandCargoId TEXT,
  OverlandQuantity DOUBLE DEFAULT 0,
  OverlandCharge DOUBLE DEFAULT 0,
  OverlandETA DATETIME
);

CREATE TABLE OwnedPart (
  OwnedPartId INTEGER PRIMARY KEY AUTOINCREMENT,
  OwnedPartICAO TEXT,
  OwnedPartTransitToICAO TEXT,
  OwnedPartAircraftType TEXT,
  OwnedPartType TEXT,
  OwnedPartTransitETA DATETIME,
  OwnedPartName TEXT,
  OwnedPartTransitCost DOUBLE DEFAULT 0,
  OwnedPartCost DOUBLE DEFAULT 0,
  OwnedPartWeight DOUBLE DEFAULT 0
);

CREATE TABLE Part (
  PartId INTEGER PRIMARY KEY AUTOINCREMENT,
  PartICAO TEXT,
  PartExpiry DATETIME,
  PartAircraftType TEXT,
  PartType TEXT,
  PartName TEXT,
  PartCost DOUBLE DEFAULT 0,
  PartWeight DOUBLE DEFAULT 0
);

CREATE TABLE PaxRoute (
  RouteID INTEGER PRIMARY KEY AUTOINCREMENT,
  RouteFromICAO TEXT,
  RouteToICAO TEXT,
  RouteAircraft TEXT,
  RouteFleetId INTEGER DEFAULT 0,
  RouteClass INTEGER DEFAULT 0,
  RouteSchedule INTEGER DEFAULT 0,
  RouteSectors INTEGER DEFAULT 0,
  RouteDistance INTEGER DEFAULT 0,
  RouteDuration DOUBLE DEFAULT 0,
  RouteEstFuel DOUBLE DEFAULT 0,
  RouteCabinService INTEGER DEFAULT 0,
  RouteCabinCrewReq INTEGER DEFAULT 0,
  RoutePilots INTEGER DEFAULT 0,
  RouteMaxSeats INTEGER DEFAULT 0,
  RouteSeatsEcon INTEGER DEFAULT 0,
  RouteSeatsPrem INTEGER DEFAULT 0,
  RouteSeatsBus INTEGER DEFAULT 0,
  RouteSeatsFirst INTEGER DEFAULT 0,
  RoutePriceEcon DECIMAL DEFAULT 0,
  RoutePricePrem DECIMAL DEFAULT 0,
  RoutePriceBus DECIMAL DEFAULT 0,
  RoutePriceFirst DECIMAL DEFAULT 0,
  RoutePopFROM DOUBLE DEFAULT 0,
  RoutePopTO DOUBLE DEFAULT 0,
  RouteDeleted BOOLEAN DEFAULT 0,
  RouteStartTime DATETIME,
  RouteEndTime DATETIME,
  RouteStartTimeLocal DATETIME,
  RouteEndTimeLocal DATETIME,
  RouteFlightPlan TEXT,
  RouteSlotTotal DECIMAL DEFAULT 0,
  RouteLandingTotal DECIMAL DEFAULT 0,
  RouteHandlingTotal DECIMAL DEFAULT 0,
  RouteLastProcess DATETIME,
  RouteStartDayOfWeek INTEGER DEFAULT 0,
  RouteStatus TEXT,
  RouteActiveFrom DATETIME
);

CREATE TABLE PaxSat (
  PaxSatValue DOUBLE DEFAULT 0,
  PaxSatTimestamp DATETIME
);

CREATE TABLE PersonalAccHistory (
  PersonalAccHistoryId INTEGER PRIMARY KEY AUTOINCREMENT,
  PersonalAccHistoryTimestamp DATETIME,
  PersonalAccHistoryCash DOUBLE DEFAULT 0,
  PersonalAccHistoryAircraft INTEGER DEFAULT 0
);

CREATE TABLE PersonalLedger (
  PLedgerId INTEGER PRIMARY KEY AUTOINCREMENT,
  PLedgerType INTEGER DEFAULT 0,
  PLedgerAmount DOUBLE DEFAULT 0,
  PLedgerDescription TEXT,
  PLedgerDate DATETIME,
  PLedgerQuantity INTEGER DEFAULT 0,
  PLedgerUnitCost DOUBLE DEFAULT 0
);

CREATE TABLE Pilot (
  PilotId INTEGER PRIMARY KEY AUTOINCREMENT,
  PilotName TEXT,
  PilotFlightMin INTEGER DEFAULT 0,
  PilotRWMin INTEGER DEFAULT 0,
  PilotRank INTEGER DEFAULT 0,
  PilotLocation TEXT,
  PilotLocationId INTEGER DEFAULT 0,
  PilotJobsCompleted INTEGER DEFAULT 0,
  PilotJobsFailed INTEGER DEFAULT 0,
  PilotMaxJobSize INTEGER DEFAULT 0,
  PilotMaxJobDistance INTEGER DEFAULT 0,
  PilotMaxPayDay DOUBLE DEFAULT 0,
  PilotStatus TEXT,
  PilotMonthlySalary DOUBLE DEFAULT 0,
  PilotPay DOUBLE DEFAULT 0,
  PilotNextPayDay TEXT,
  PilotPayMissed INTEGER DEFAULT 0,
  PilotPTime DOUBLE DEFAULT 0,
  PilotPDamage DOUBLE DEFAULT 0,
  PilotPPay DOUBLE DEFAULT 0,
  PilotPRepair DOUBLE DEFAULT 0,
  PilotUD1 TEXT,
  PilotUD2 TEXT,
  PilotUD3 INTEGER DEFAULT 0,
  PilotUD4 INTEGER DEFAULT 0,
  PilotUD5 TEXT,
  PilotDeleted BOOLEAN DEFAULT 0,
  PilotJoinDate DATETIME,
  PilotPaxFlightsCompleted INTEGER DEFAULT 0,
  PilotMissionCompleted INTEGER DEFAULT 0,
  PilotFleetId INTEGER DEFAULT 0,
  PilotCrewId INTEGER DEFAULT 0,
  PilotDesc TEXT,
  HomeAirport TEXT,
  CrewPic INTEGER DEFAULT 0,
  CrewBack INTEGER DEFAULT 0,
  OwnPic BLOB,
  PilotLastPayDay DATETIME,
  PilotBusy INTEGER DEFAULT 0,
  PilotRoute INTEGER DEFAULT 0
);

CREATE TABLE PilotAward (
  PilotAwardId INTEGER PRIMARY KEY AUTOINCREMENT,
  PilotAwardDesc TEXT,
  PilotAwardPilot INTEGER DEFAULT 0,
  PilotAwardTrophy INTEGER DEFAULT 0,
  PilotAwardDate TEXT
);

-- As Module_UPDATE_SCHEMA creates it.
CREATE TABLE 'PilotLog' (
  'ID' INTEGER PRIMARY KEY AUTOINCREMENT,
  'FromICAO' TEXT,
  'ToICAO' TEXT,
  'TOTime' Timestamp,
  'TDTime' Timestamp,
  'TOFuel' DOUBLE DEFAULT 0,
  'TDFuel' DOUBLE DEFAULT 0,
  'MaxAlt' DOUBLE DEFAULT 0,
  'MaxPitch' DOUBLE DEFAULT 0,
  'MaxRoll' DOUBLE DEFAULT 0,
  'MaxSpeed' INTEGER DEFAULT 0,
  'MinG' DOUBLE DEFAULT 0,
  'MinGExceeded' BIT DEFAULT 0,
  'MaxG' DOUBLE DEFAULT 0,
  'MaxGExceeded' BIT DEFAULT 0,
  'Stall' BIT DEFAULT 0,
  'Overspeed' BIT DEFAULT 0,
  'LandingDesc' TEXT,
  'GearDown' BIT DEFAULT 0,
  'Surface' TEXT,
  'SurfaceDamage' DOUBLE DEFAULT 0,
  'LandingDamage' DOUBLE DEFAULT 0,
  'VSI' DOUBLE DEFAULT 0,
  'Speed' INTEGER DEFAULT 0,
  'Pitch' DOUBLE DEFAULT 0,
  'Roll' DOUBLE DEFAULT 0,
  'Heading' INTEGER DEFAULT 0,
  'Windspeed' INTEGER DEFAULT 0,
  'WindDirection' INTEGER DEFAULT 0,
  'PaxSat' DOUBLE DEFAULT 0,
  'DepartureDelta' DOUBLE DEFAULT 0,
  'ArrivalDelta' DOUBLE DEFAULT 0,
  'NumPax' INTEGER DEFAULT 0,
  'Duration' INTEGER DEFAULT 0,
  'IsPax' BIT DEFAULT 0,
  'CargoOnboard' DOUBLE DEFAULT 0,
  'AircraftDesc' TEXT,
  'AircraftType' TEXT,
  'AircraftFSType' TEXT,
  'AircraftManufacturer' TEXT
);

CREATE TABLE PilotSkill (
  PilotSkillPilotId INTEGER DEFAULT 0,
  PSM1 INTEGER DEFAULT 0,
  PSM2 INTEGER DEFAULT 0,
  PSM3 INTEGER DEFAULT 0,
  PSC1 INTEGER DEFAULT 0,
  PSC2 INTEGER DEFAULT 0,
  PSC3 INTEGER DEFAULT 0,
  PSC4 INTEGER DEFAULT 0,
  PSP1 INTEGER DEFAULT 0,
  PSP2 INTEGER DEFAULT 0,
  PSP3 INTEGER DEFAULT 0,
  PSP4 INTEGER DEFAULT 0,
  PSA1 INTEGER DEFAULT 0,
  PSA2 INTEGER DEFAULT 0,
  PSA3 INTEGER DEFAULT 0,
  PSA4 INTEGER DEFAULT 0,
  PST1 INTEGER DEFAULT 0,
  PST2 INTEGER DEFAULT 0,
  PST3 INTEGER DEFAULT 0
);

CREATE TABLE PilotTypeRating (
  PilotTypeRatingId INTEGER PRIMARY KEY AUTOINCREMENT,
  PilotTypeRatingPilot INTEGER DEFAULT 0,
  PilotTypeRatingType TEXT,
  PilotTypeRatingAwarded DATETIME,
  PilotTypeRatingSim TEXT,
  PilotTypeRatingInformed INTEGER DEFAULT 0
);

CREATE TABLE Player (
  PlayerId INTEGER PRIMARY KEY AUTOINCREMENT,
  PlayerHandle TEXT,
  PlayerName TEXT,
  PlayerTwitter TEXT,
  PlayerCash DECIMAL DEFAULT 0,
  PlayerExp INTEGER DEFAULT 0,
  PlayerRank INTEGER DEFAULT 0,
  PlayerRankText TEXT,
  PlayerGameType INTEGER DEFAULT 0,
  PlayerHasCompany BOOLEAN DEFAULT 0,
  PlayerTT INTEGER DEFAULT 0,
  PlayerSmuggler INTEGER DEFAULT 0,
  PlayerVACompanyID INTEGER DEFAULT 0,
  PlayerVAUserId INTEGER DEFAULT 0,
  PlayerVAUserName TEXT,
  PlayerVAUserPassword TEXT,
  PlayerVAEmailAddress TEXT,
  PlayerVAName TEXT
);

CREATE TABLE RepLog (
  RepLogDesc TEXT,
  RepLogTimestamp DATETIME,
  RepLogTotal DOUBLE DEFAULT 0,
  RepLogCargo DOUBLE DEFAULT 0,
  RepLogPax DOUBLE DEFAULT 0,
  RepLogMission DOUBLE DEFAULT 0
);

CREATE TABLE Route (
  RouteID INTEGER PRIMARY KEY AUTOINCREMENT,
  RouteFromICAO TEXT,
  RouteToICAO TEXT,
  RouteAircraft TEXT,
  RouteFleetId INTEGER DEFAULT 0,
  RouteClass INTEGER DEFAULT 0,
  RouteSchedule INTEGER DEFAULT 0,
  RouteSectors INTEGER DEFAULT 0,
  RouteDistance INTEGER DEFAULT 0,
  RouteDuration DOUBLE DEFAULT 0,
  RouteEstFuel DOUBLE DEFAULT 0,
  RouteCabinService INTEGER DEFAULT 0,
  RouteCabinCrewReq INTEGER DEFAULT 0,
  RoutePilots INTEGER DEFAULT 0,
  RouteMaxSeats INTEGER DEFAULT 0,
  RouteSeatsEcon INTEGER DEFAULT 0,
  RouteSeatsPrem INTEGER DEFAULT 0,
  RouteSeatsBus INTEGER DEFAULT 0,
  RouteSeatsFirst INTEGER DEFAULT 0,
  RoutePriceEcon DECIMAL DEFAULT 0,
  RoutePricePrem DECIMAL DEFAULT 0,
  RoutePriceBus DECIMAL DEFAULT 0,
  RoutePriceFirst DECIMAL DEFAULT 0,
  RoutePopFROM DOUBLE DEFAULT 0,
  RoutePopTO DOUBLE DEFAULT 0,
  RouteDeleted BOOLEAN DEFAULT 0,
  RouteStartTime TEXT,
  RouteFlightPlan TEXT,
  RouteSlotTotal DECIMAL DEFAULT 0,
  RouteLandingTotal DECIMAL DEFAULT 0,
  RouteHandlingTotal DECIMAL DEFAULT 0,
  RouteLastProcess DATETIME,
  RouteStartDayOfWeek INTEGER DEFAULT 0,
  RouteStatus TEXT
);

CREATE TABLE RouteLog (
  RouteLogId INTEGER PRIMARY KEY AUTOINCREMENT,
  RouteLogRouteId INTEGER DEFAULT 0,
  RouteLogFromICAO TEXT,
  RouteLogToICAO TEXT,
  RouteLogAircraft TEXT,
  RouteLogDayOfWeek INTEGER DEFAULT 0,
  RouteLogProcessTime DATETIME,
  RouteLogStartTime DATETIME,
  RouteLogActualStartTime DATETIME,
  RouteLogPaxEcon INTEGER DEFAULT 0,
  RouteLogPaxPrem INTEGER DEFAULT 0,
  RouteLogPaxBus INTEGER DEFAULT 0,
  RouteLogPaxFirst INTEGER DEFAULT 0,
  RouteLogIncomeEcon DOUBLE DEFAULT 0,
  RouteLogIncomePrem DOUBLE DEFAULT 0,
  RouteLogIncomeBus DOUBLE DEFAULT 0,
  RouteLogIncomeFirst DOUBLE DEFAULT 0,
  RouteLogSeatsEcon INTEGER DEFAULT 0,
  RouteLogSeatsPrem INTEGER DEFAULT 0,
  RouteLogSeatsBus INTEGER DEFAULT 0,
  RouteLogSeatsFirst INTEGER DEFAULT 0,
  RouteLogPaxTotal INTEGER DEFAULT 0,
  RouteLogIncomeTotal DOUBLE DEFAULT 0,
  RouteLogFuelCost DOUBLE DEFAULT 0,
  RouteLogCabinSales DOUBLE DEFAULT 0,
  RouteLogLandingFees DOUBLE DEFAULT 0,
  RouteLogCrewWages DOUBLE DEFAULT 0
);

CREATE TABLE RouteRes (
  RouteResId INTEGER PRIMARY KEY AUTOINCREMENT,
  RouteResRoute INTEGER DEFAULT 0,
  RouteResFlightNumber TEXT,
  RouteResFrom TEXT,
  RouteResTo TEXT,
  RouteResAircraft TEXT,
  RouteResFleet TEXT,
  RouteResETD DATETIME,
  RouteResSeatsTotal INTEGER DEFAULT 0,
  RouteResSeatsEcon INTEGER DEFAULT 0,
  RouteResSeatsPrem INTEGER DEFAULT 0,
  RouteResSeatsBus INTEGER DEFAULT 0,
  RouteResSeatsFirst INTEGER DEFAULT 0,
  RouteResEcon INTEGER DEFAULT 0,
  RouteResPrem INTEGER DEFAULT 0,
  RouteResBus INTEGER DEFAULT 0,
  RouteResFirst INTEGER DEFAULT 0,
  RouteResTicketsTotal INTEGER DEFAULT 0,
  RouteResEconRevenue DECIMAL DEFAULT 0,
  RouteResBusRevenue DECIMAL DEFAULT 0,
  RouteResPremRevenue DECIMAL DEFAULT 0,
  RouteResFirstRevenue DECIMAL DEFAULT 0,
  RouteLoadFactor DOUBLE DEFAULT 0,
  RouteRevenueTotal DECIMAL DEFAULT 0,
  RouteUtilisation TEXT
);

CREATE TABLE RouteSector (
  RouteSectorId INTEGER PRIMARY KEY AUTOINCREMENT,
  RouteSectorFlightNumber TEXT,
  RouteSectorRoute INTEGER DEFAULT 0,
  RouteSectorToICAO TEXT,
  RouteSectorFromICAO TEXT,
  RouteSectorFleetId INTEGER DEFAULT 0,
  RouteSectorAircraftId INTEGER DEFAULT 0,
  RouteSectorDay INTEGER DEFAULT 0,
  RouteSectorDeparture TEXT,
  RouteSectorArrival TEXT,
  RouteSectorDistance DOUBLE DEFAULT 0,
  RouteSectorDuration DOUBLE DEFAULT 0,
  RouteSectorProcess BOOLEAN DEFAULT 0,
  RouteSectorSlotCost DECIMAL DEFAULT 0,
  RouteSectorLastProcess DATETIME
);

CREATE TABLE Sector (
  SectorId INTEGER PRIMARY KEY AUTOINCREMENT,
  SectorIdent TEXT,
  SectorCrewId_1 INTEGER DEFAULT 0,
  SectorFromICAO TEXT,
  SectorStatus TEXT,
  SectorFleetId INTEGER DEFAULT 0,
  SectorCrewId INTEGER DEFAULT 0,
  SectorLastProcessed DATETIME,
  SectorCrewId_2 INTEGER DEFAULT 0,
  SectorCrewId_3 INTEGER DEFAULT 0,
  SectorCrewId_4 INTEGER DEFAULT 0,
  SectorArrivalMins INTEGER DEFAULT 0,
  SectorFleetDesc TEXT,
  SectorToICAO TEXT,
  SectorDepartMins INTEGER DEFAULT 0,
  SectorCrewNumReq INTEGER DEFAULT 0,
  SectorDepartDay INTEGER DEFAULT 0,
  SectorCrewName_1 TEXT,
  SectorCrewName_2 TEXT,
  SectorCrewName_3 TEXT,
  SectorCrewName_4 TEXT,
  SectorFlightTime INTEGER DEFAULT 0,
  SectorPriceEcon DOUBLE DEFAULT 0,
  SectorPricePrem DOUBLE DEFAULT 0,
  SectorPriceBus DOUBLE DEFAULT 0,
  SectorPriceFirst DOUBLE DEFAULT 0,
  SectorFlyNowIncome DOUBLE DEFAULT 0
);

CREATE TABLE SectorResult (
  SRId INTEGER PRIMARY KEY AUTOINCREMENT,
  SRStatus TEXT,
  SRSectorId INTEGER DEFAULT 0,
  SRFrom TEXT,
  SRTo TEXT,
  SRDistance INTEGER DEFAULT 0,
  SRDepart TEXT,
  SRArrive TEXT,
  SRDuration INTEGER DEFAULT 0,
  SRFleetId INTEGER DEFAULT 0,
  SRFleetDesc TEXT,
  SRPilot1 TEXT,
  SRPilot2 TEXT,
  SRPilot3 TEXT,
  SRPilot4 TEXT,
  SRPilotReq INTEGER DEFAULT 0,
  SRTotalPax INTEGER DEFAULT 0,
  SRTotalIncome DOUBLE DEFAULT 0,
  SREconIncome DOUBLE DEFAULT 0,
  SRPremIncome DOUBLE DEFAULT 0,
  SRBusIncome DOUBLE DEFAULT 0,
  SRFirstIncome DOUBLE DEFAULT 0,
  SRBoardingTime INTEGER DEFAULT 0,
  SRPaxEcon INTEGER DEFAULT 0,
  SRPaxPrem INTEGER DEFAULT 0,
  SRPaxBus INTEGER DEFAULT 0,
  SRPaxFirst INTEGER DEFAULT 0,
  SRHandFly INTEGER DEFAULT 0,
  SRPaxSatisfaction INTEGER DEFAULT 0
);

CREATE TABLE Stock (
  StockId INTEGER PRIMARY KEY AUTOINCREMENT,
  StockSymbol TEXT,
  StockCompany TEXT,
  StockExchange TEXT,
  StockCountry TEXT,
  StockPosition DOUBLE DEFAULT 0,
  StockPrice DOUBLE DEFAULT 0,
  StockValue DOUBLE DEFAULT 0,
  StockTimestamp DATETIME,
  StockCapital DOUBLE DEFAULT 0
);

CREATE TABLE VA (
  VAid INTEGER PRIMARY KEY AUTOINCREMENT,
  VADeleted INTEGER DEFAULT 0
);

-- As Module_UPDATE_SCHEMA creates it.
CREATE TABLE 'VAEvent' (
  'VAEventId' INTEGER PRIMARY KEY AUTOINCREMENT,
  'VAEventDesc' TEXT,
  'VAEventUTC' timestamp,
  'VAEventPilot' TEXT,
  'VAEventAmount' DOUBLE,
  'VAEventLocation' TEXT
);

CREATE TABLE Visit (
  VisitICAO TEXT,
  VisitNumber INTEGER DEFAULT 0,
  VisitLastDate DATETIME
);
