-- The BoltDB database that RetrieveProperties reads: a table per AISC 360 edition, with the
-- nominal tensile (Fnt) and shear (Fnv, threads included) strengths of each bolt grade in MPa.
CREATE TABLE [AISC360-05] ([Classification] VARCHAR(20), [Fnt] INT, [Fnv] INT);
INSERT INTO [AISC360-05] VALUES ('A307', 310, 188), ('A325-N', 620, 330), ('A490-N', 780, 414);

CREATE TABLE [AISC360-10] ([Classification] VARCHAR(20), [Fnt] INT, [Fnv] INT);
INSERT INTO [AISC360-10] VALUES ('A307', 310, 188), ('A325-N', 620, 372), ('A490-N', 780, 457);

CREATE TABLE [AISC360-16] ([Classification] VARCHAR(20), [Fnt] INT, [Fnv] INT);
INSERT INTO [AISC360-16] VALUES ('A307', 310, 188), ('Group A-N', 620, 372), ('Group B-N', 780, 469);
