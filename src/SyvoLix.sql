-- The projects index: each project's description and the date of each of its parts, shown by its
-- month; a project with fewer than seven parts leaves the rest empty.
CREATE TABLE "TORSAREL - Constructional Projects" (
    ID INTEGER PRIMARY KEY,
    Description TEXT NOT NULL,
    "Part 1" DATETIME,
    "Part 2" DATETIME,
    "Part 3" DATETIME,
    "Part 4" DATETIME,
    "Part 5" DATETIME,
    "Part 6" DATETIME,
    "Part 7" DATETIME
);

INSERT INTO "TORSAREL - Constructional Projects" (ID, Description, "Part 1", "Part 2", "Part 3", "Part 4", "Part 5", "Part 6", "Part 7") VALUES
    (1, 'Amplifier for Small Speakers', '1992-01-01 00:00:00', NULL, NULL, NULL, NULL, NULL, NULL),
    (2, 'Headphone Amplifier', '1992-03-01 00:00:00', '1992-04-01 00:00:00', NULL, NULL, NULL, NULL, NULL),
    (3, 'Bench Power Supply', '1992-04-01 00:00:00', NULL, NULL, NULL, NULL, NULL, NULL),
    (4, 'Digital Clock', '1993-02-01 00:00:00', NULL, NULL, NULL, NULL, NULL, NULL),
    (5, 'Guitar Pre-amp', '1993-11-01 00:00:00', '1993-12-01 00:00:00', '1994-01-01 00:00:00', NULL, NULL, NULL, NULL),
    (6, 'Sampling Oscilloscope', '1994-06-01 00:00:00', '1994-07-01 00:00:00', '1994-08-01 00:00:00', '1994-09-01 00:00:00', '1994-10-01 00:00:00', '1994-11-01 00:00:00', '1994-12-31 00:00:00'),
    (7, 'Model Train Controller', '1995-05-01 00:00:00', NULL, NULL, NULL, NULL, NULL, NULL),
    (8, 'Stereo Valve Amplifier', '1996-09-01 00:00:00', '1996-10-01 00:00:00', NULL, NULL, NULL, NULL, NULL),
    (9, 'Burglar Alarm', '1996-12-01 00:00:00', NULL, NULL, NULL, NULL, NULL, NULL),
    (10, 'Camping Lamp', '1997-01-01 00:00:00', NULL, NULL, NULL, NULL, NULL, NULL);
