CREATE TABLE [KitType] (
    [DiveKitType] TEXT PRIMARY KEY,
    [EquipmentTypeLocked] BIT,
    [KitSizeLabel01] TEXT,
    [KitSizeLabel02] TEXT,
    [KitSizeLabel03] TEXT
);

CREATE TABLE [KitDetails] (
    [KitID] INTEGER PRIMARY KEY,
    [DiveKitType] TEXT,
    [KitIDNumber] INTEGER,
    [KitTypeAndNumber] TEXT,
    [KitMake] TEXT,
    [KitModel] TEXT,
    [KitSerialNumber] TEXT,
    [KitType] TEXT,
    [KitSize1] TEXT,
    [KitSize2] TEXT,
    [KitSize3] REAL,
    [KitDatePurchased] DATETIME,
    [KitFrom] TEXT,
    [KitDespossesed] BIT,
    [KitDisposesedDate] DATETIME,
    [KitNotes] TEXT,
    [KitPartOfDefaultKit] BIT,
    [KitAddToCheckList] BIT,
    [KitVisualLast] DATETIME,
    [KitVisualInterval] TEXT,
    [KitVisualNext] DATETIME,
    [KitMechanicalLast] DATETIME,
    [KitMechanicalInterval] TEXT,
    [KitMechanicalNext] DATETIME,
    [KitServiceLast] DATETIME,
    [KitServiceInterval] TEXT,
    [KitServiceNext] DATETIME,
    [KitServiceInstructions] TEXT,
    [KitDiveHoursSinceVisual] REAL,
    [KitDiveHoursSinceMechanical] REAL,
    [KitDiveHoursSinceService] REAL,
    [KitTotalDivedHours1] REAL,
    [KitTotalDivedHours3] REAL
);

INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Hood', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Mask', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Snorkel', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Suit (Swim)', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Suit (Half Wet)', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Suit (Full Wet)', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Suit (Semi-Dry)', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Suit (Dry)', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Thermals', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Compass', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Gloves', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Mittens', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('SPG', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Computer', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Knife', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Boots', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Fins', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('BCD', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Tank', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Weights', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Buoy', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Flashlight', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Reel', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Spear Gun', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Regulator(1st)', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Regulator(2nd)', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Slate', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Camera', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Video', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Net', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Flag', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Buddy Line', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Scooter', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('First Aid', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Strobe', 1, '', '', '');
INSERT INTO [KitType] ([DiveKitType], [EquipmentTypeLocked], [KitSizeLabel01], [KitSizeLabel02], [KitSizeLabel03]) VALUES ('Depth Guage', 1, '', '', '');
