-- static.db / StaticTemp.db: the world every company shares.

CREATE TABLE Aircraft (
  AircraftId INTEGER PRIMARY KEY AUTOINCREMENT,
  AircraftTitle TEXT,
  AircraftManufacturer TEXT,
  AircraftType TEXT,
  AircraftUIVar TEXT,
  AircraftCruiseSpeed DOUBLE DEFAULT 0,
  AircraftFlapDamageSpeed DOUBLE DEFAULT 0,
  AircraftGearDamageSpeed DOUBLE DEFAULT 0,
  AircraftMaxWeight DOUBLE DEFAULT 0,
  AircraftEmptyWeight DOUBLE DEFAULT 0,
  AircraftCargoPositions INTEGER DEFAULT 0,
  AircraftTotalCargoCapacity DOUBLE DEFAULT 0,
  AircraftFuelStations INTEGER DEFAULT 0,
  AircraftMaxFuelGallons DOUBLE DEFAULT 0,
  AircraftRange DOUBLE DEFAULT 0,
  AircraftFuelBurnPerHour DOUBLE DEFAULT 0,
  AircraftFuelType INTEGER DEFAULT 0,
  AircraftCostNew DOUBLE DEFAULT 0,
  AircraftIsDefault INTEGER DEFAULT 0,
  AircraftIsDeluxe INTEGER DEFAULT 0,
  AircraftFSVersion TEXT,
  AircraftRetractable INTEGER DEFAULT 0,
  AircraftSize INTEGER DEFAULT 0,
  AircraftImage BLOB,
  AircraftMaxPax INTEGER DEFAULT 0,
  AircraftNumEngines INTEGER DEFAULT 0,
  AircraftSwap INTEGER DEFAULT 0,
  AircraftNetworked INTEGER DEFAULT 0,
  AircraftNoATC INTEGER DEFAULT 0,
  AircraftConfigTitle TEXT,
  AircraftSBType TEXT,
  AircraftFilename TEXT,
  AircraftIsHelo INTEGER DEFAULT 0,
  AircraftAuthor TEXT
);

CREATE TABLE Aircraft_Cargo (
  Aircraft_Cargo_ID INTEGER PRIMARY KEY AUTOINCREMENT,
  Aircraft_Cargo_Aircraft INTEGER DEFAULT 0,
  Aircraft_Cargo_Station TEXT,
  Aircraft_Cargo_Weight DOUBLE DEFAULT 0
);

CREATE TABLE Aircraft_Fuel (
  Aircraft_Fuel_Id INTEGER PRIMARY KEY AUTOINCREMENT,
  Aircraft_Fuel_Aircraft INTEGER DEFAULT 0,
  Aircraft_Fuel_Station TEXT,
  Aircraft_Fuel_Amount DOUBLE DEFAULT 0
);

CREATE TABLE Airport (
  AirportId INTEGER PRIMARY KEY AUTOINCREMENT,
  AirportICAO TEXT,
  AirportName TEXT,
  AirportCity TEXT,
  AirportRegion TEXT,
  AirportCountry TEXT,
  AirportState TEXT,
  AirportLat DOUBLE DEFAULT 0,
  AirportLon DOUBLE DEFAULT 0,
  AirportRawLat TEXT,
  AirportRawLon TEXT,
  AirportAlt DOUBLE DEFAULT 0,
  AirportRunways INTEGER DEFAULT 0,
  AirportLongestRunway DOUBLE DEFAULT 0,
  AirportGates INTEGER DEFAULT 0,
  AirportGatesGA INTEGER DEFAULT 0,
  AirportHasILS INTEGER DEFAULT 0,
  AirportHasLights INTEGER DEFAULT 0,
  AirportBaseOpeningCost DECIMAL DEFAULT 0,
  AirportBaseMonthlyRental DECIMAL DEFAULT 0,
  AirportLandingFee DECIMAL DEFAULT 0,
  AirportGallon100LL DECIMAL DEFAULT 0,
  AirportGallonJetA DECIMAL DEFAULT 0,
  AirportFSDefault INTEGER DEFAULT 0,
  AirportScenery TEXT,
  AirportFound INTEGER DEFAULT 0,
  AirportPopulation INTEGER DEFAULT 0,
  AirportSize INTEGER DEFAULT 0,
  AirportHasMarket BOOLEAN DEFAULT 0,
  AirportCustom BOOLEAN DEFAULT 0,
  AirportDisabled INTEGER DEFAULT 0
);

CREATE TABLE AirportCountry2 (
  ICAO TEXT PRIMARY KEY,
  Country TEXT,
  State TEXT
);

CREATE TABLE AirportPrices (
  AirportPricesId INTEGER PRIMARY KEY AUTOINCREMENT,
  AirportPricesCargoId INTEGER DEFAULT 0,
  AirportPricesPrice DECIMAL DEFAULT 0,
  AirportPricesICAO TEXT,
  AirportPricesAirport INTEGER DEFAULT 0,
  AirportPricesStockHigh INTEGER DEFAULT 0,
  AirportPricesStockLow INTEGER DEFAULT 0,
  AirportPricesStockCurrent INTEGER DEFAULT 0,
  AirportPricesLastCheck TEXT,
  AirportPricesLastStockUpdate TEXT,
  AirportPricesStockNominal INTEGER DEFAULT 0,
  AirportPricesAirportSize INTEGER DEFAULT 0,
  AirportPricesPCDelta DOUBLE DEFAULT 0,
  AirportPricesCargoMinAirport INTEGER DEFAULT 0,
  AirportPricesCargoNominalPrice DOUBLE DEFAULT 0,
  AirportPricesProduce INTEGER DEFAULT 0,
  AirportPricesConsume INTEGER DEFAULT 0,
  AirportPricesMinStock INTEGER DEFAULT 0,
  AirportPricesMaxStock INTEGER DEFAULT 0
);

-- CargoType: Data/cargotype.sql, shared with the company save.

CREATE TABLE Cities (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  Country TEXT,
  City TEXT,
  AccentCity TEXT,
  Region TEXT,
  Population INTEGER DEFAULT 0,
  Latitude DOUBLE DEFAULT 0,
  Longitude DOUBLE DEFAULT 0
);

CREATE TABLE DBVer (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  DBVer INTEGER DEFAULT 0
);

CREATE TABLE ForSale (
  FSid INTEGER PRIMARY KEY AUTOINCREMENT,
  FSAircraftId INTEGER DEFAULT 0,
  FSName TEXT,
  FSType TEXT,
  FSUiVar TEXT,
  FSCondition INTEGER DEFAULT 0,
  FSPrice DOUBLE DEFAULT 0,
  FSLocation TEXT,
  FSExpiry DATETIME,
  FSAdvertText TEXT,
  FSCargoCapacity INTEGER DEFAULT 0,
  FSMTOW INTEGER DEFAULT 0,
  FSPrivateSale INTEGER DEFAULT 0,
  FSDealerName TEXT,
  FSConfig INTEGER DEFAULT 0,
  FSConfigDesc TEXT,
  FSVersion TEXT
);

CREATE TABLE Fuel (
  FuelId INTEGER PRIMARY KEY AUTOINCREMENT,
  FuelValue DOUBLE DEFAULT 0
);

CREATE TABLE Gate (
  GateId INTEGER PRIMARY KEY AUTOINCREMENT,
  GateAirport INTEGER DEFAULT 0,
  GateType TEXT,
  GateNumber INTEGER DEFAULT 0,
  GateLat DOUBLE DEFAULT 0,
  GateLon DOUBLE DEFAULT 0,
  GateHeading DOUBLE DEFAULT 0,
  GateRawLat TEXT,
  GateRawLon TEXT,
  GateIsManual INTEGER DEFAULT 0,
  GateICAO TEXT
);

CREATE TABLE Names (
  First TEXT,
  Surname TEXT,
  Gender INTEGER DEFAULT 0
);

CREATE TABLE NavData (
  Id INTEGER PRIMARY KEY AUTOINCREMENT,
  Ref TEXT,
  Type INTEGER DEFAULT 0,
  Lat DOUBLE DEFAULT 0,
  Lon DOUBLE DEFAULT 0,
  Freq TEXT,
  Comment TEXT
);

CREATE TABLE NewStock (
  ICAO TEXT,
  CommodId INTEGER DEFAULT 0,
  CommodName TEXT
);

CREATE TABLE Runway (
  RunwayId INTEGER PRIMARY KEY AUTOINCREMENT,
  RunwayAirportId INTEGER DEFAULT 0,
  RunwayNumber TEXT,
  RunwayRecip TEXT,
  RunwayDesignator TEXT,
  RunwayLength DOUBLE DEFAULT 0,
  RunwayWidth DOUBLE DEFAULT 0,
  RunwayHeading DOUBLE DEFAULT 0,
  RunwayRawLat TEXT,
  RunwayRawLon TEXT,
  RunwayLat DOUBLE DEFAULT 0,
  RunwayLon DOUBLE DEFAULT 0,
  RunwaySurface TEXT,
  RunwayLights INTEGER DEFAULT 0,
  RunwayVASI INTEGER DEFAULT 0,
  RunwayILS INTEGER DEFAULT 0,
  RunwayILSFreq TEXT,
  RunwayRecipILSFreq TEXT,
  RunwayAlt INTEGER DEFAULT 0,
  RunwayAirportICAO TEXT
);

CREATE TABLE StockCodes (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  Name TEXT,
  Symbol TEXT,
  Exchange TEXT,
  Country TEXT,
  LastUpdate DATETIME,
  LastPrice DATETIME
);

-- As Module_UPDATE_SCHEMA creates it.
CREATE TABLE SurfaceIgnore (
  'ICAO' text NOT NULL,
  PRIMARY KEY ('ICAO' ASC),
  CONSTRAINT 'icao' UNIQUE ('ICAO')
);
