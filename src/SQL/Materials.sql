-- The Materials database that RetrieveProperties reads: a table per standard, with the columns that
-- its Select Case pairs for that table. Strengths in MPa; EN 10025-2 gives the tensile strength as
-- a range, held as text.
CREATE TABLE [IS800-2007] ([Classification] VARCHAR(20), [Fu] INT, [Fy20-] INT);
INSERT INTO [IS800-2007] VALUES ('E 250', 410, 250), ('E 300', 440, 300), ('E 350', 490, 350);

CREATE TABLE [IS2062] ([Classification] VARCHAR(20), [Fu] INT, [Fy20-] INT);
INSERT INTO [IS2062] VALUES ('E250', 410, 250), ('E350', 490, 350), ('E410', 540, 410);

CREATE TABLE [EN10025-2-T7] ([Classification] VARCHAR(20), [Fu3-] VARCHAR(20), [Fy16-] INT);
INSERT INTO [EN10025-2-T7] VALUES ('S235', '360-510', 235), ('S275', '410-560', 275), ('S355', '470-630', 355);

CREATE TABLE [EN10025-2-T8] ([Classification] VARCHAR(20), [Fu3-] INT, [Fy16-] INT);
INSERT INTO [EN10025-2-T8] VALUES ('E295', 470, 295), ('E335', 570, 335), ('E360', 670, 360);

CREATE TABLE [EN10025-3] ([Classification] VARCHAR(20), [Fu100-] INT, [Fy16-] INT);
INSERT INTO [EN10025-3] VALUES ('S275N', 370, 275), ('S355N', 470, 355), ('S460N', 540, 460);

CREATE TABLE [EN10025-4] ([Classification] VARCHAR(20), [Fu40-] INT, [Fy16-] INT);
INSERT INTO [EN10025-4] VALUES ('S275M', 370, 275), ('S355M', 470, 355), ('S460M', 540, 460);

CREATE TABLE [EN10025-5] ([Classification] VARCHAR(20), [Fu3-] INT, [Fy16-] INT);
INSERT INTO [EN10025-5] VALUES ('S235J0W', 360, 235), ('S355J0W', 470, 355);

CREATE TABLE [GBT1591-1994] ([Classification] VARCHAR(20), [Fu] INT, [Fy16-] INT);
INSERT INTO [GBT1591-1994] VALUES ('Q295', 390, 295), ('Q345', 470, 345), ('Q390', 490, 390);

CREATE TABLE [GBT1591-2008] ([Classification] VARCHAR(20), [Fu40-] INT, [Fy16-] INT);
INSERT INTO [GBT1591-2008] VALUES ('Q345', 470, 345), ('Q390', 490, 390), ('Q420', 520, 420);
