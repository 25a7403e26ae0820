-- NavDB.db: navaids for the route finder and the map.

CREATE TABLE NavData (
  Id INTEGER PRIMARY KEY AUTOINCREMENT,
  Ref TEXT,
  Type INTEGER DEFAULT 0,
  Lat DOUBLE DEFAULT 0,
  Lon DOUBLE DEFAULT 0,
  Freq TEXT,
  Comment TEXT
);
