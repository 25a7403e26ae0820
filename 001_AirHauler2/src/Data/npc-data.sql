-- NPC.db rows: a portrait for every Gender (1, 2), Eth (W, B, L, A) and Age (Y young, A older) the code asks for,
-- and backgrounds of BackType 2 (the only type requested). Mugshot is NULL: BlobToImage returns a blank bitmap for it.

INSERT INTO NPC (Gender, Eth, Age) VALUES
  (1, 'W', 'Y'),
  (1, 'W', 'A'),
  (1, 'B', 'Y'),
  (1, 'B', 'A'),
  (1, 'L', 'Y'),
  (1, 'L', 'A'),
  (1, 'A', 'Y'),
  (1, 'A', 'A'),
  (2, 'W', 'Y'),
  (2, 'W', 'A'),
  (2, 'B', 'Y'),
  (2, 'B', 'A'),
  (2, 'L', 'Y'),
  (2, 'L', 'A'),
  (2, 'A', 'Y'),
  (2, 'A', 'A');

INSERT INTO BACK (BackType) VALUES
  (2),
  (2),
  (2);
