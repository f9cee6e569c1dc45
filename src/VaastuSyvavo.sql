-- The database of Vaastu Syvavo (VaastuSyvavo.mdb): its nine tables and their rows.
-- Text is compared without regard to case, as Jet compares it (COLLATE NOCASE).

CREATE TABLE AboutVaastu (ID INTEGER PRIMARY KEY, Intro TEXT COLLATE NOCASE, Abt TEXT COLLATE NOCASE);
CREATE TABLE AboutVaastuH (ID INTEGER PRIMARY KEY, Intro TEXT COLLATE NOCASE, Abt TEXT COLLATE NOCASE);
CREATE TABLE Rmdy (ID INTEGER PRIMARY KEY, EastRmdy TEXT COLLATE NOCASE, WestRmdy TEXT COLLATE NOCASE, NorthRmdy TEXT COLLATE NOCASE, SouthRmdy TEXT COLLATE NOCASE,
  NorthEastRmdy TEXT COLLATE NOCASE, NorthWestRmdy TEXT COLLATE NOCASE, SouthEastRmdy TEXT COLLATE NOCASE, SouthWestRmdy TEXT COLLATE NOCASE);
CREATE TABLE RmdyH (ID INTEGER PRIMARY KEY, EastRmdy TEXT COLLATE NOCASE, WestRmdy TEXT COLLATE NOCASE, NorthRmdy TEXT COLLATE NOCASE, SouthRmdy TEXT COLLATE NOCASE,
  NorthEastRmdy TEXT COLLATE NOCASE, NorthWestRmdy TEXT COLLATE NOCASE, SouthEastRmdy TEXT COLLATE NOCASE, SouthWestRmdy TEXT COLLATE NOCASE);
CREATE TABLE R_HE (ID INTEGER PRIMARY KEY, HData TEXT COLLATE NOCASE, EData TEXT COLLATE NOCASE, Stts BOOLEAN NOT NULL DEFAULT 0,
  AbtE TEXT COLLATE NOCASE, AbtH TEXT COLLATE NOCASE, RH TEXT COLLATE NOCASE, RE TEXT COLLATE NOCASE);
CREATE TABLE OtrRmdy (ID INTEGER PRIMARY KEY, HData TEXT COLLATE NOCASE, EData TEXT COLLATE NOCASE, stts BOOLEAN NOT NULL DEFAULT 0);
CREATE TABLE DrP (Drcn TEXT COLLATE NOCASE PRIMARY KEY, mg INTEGER, k1 INTEGER, k2 INTEGER, bd1 INTEGER,
  bd2 INTEGER, bd3 INTEGER, bd4 INTEGER, cr INTEGER, dr INTEGER, dr2 INTEGER, pr INTEGER, gr INTEGER,
  sr INTEGER, sr2 INTEGER, t1 INTEGER, t2 INTEGER, t3 INTEGER, t4 INTEGER);
CREATE TABLE W_H (WH TEXT COLLATE NOCASE, BR INTEGER, Drcn TEXT COLLATE NOCASE, Nmbr INTEGER);
CREATE TABLE Clr (Vlu INTEGER PRIMARY KEY, Fb TEXT COLLATE NOCASE, Unfb TEXT COLLATE NOCASE);

-- AboutVaastu and AboutVaastuH: the guidance pages (column Intro); ID 38 holds the footer lines.
INSERT INTO AboutVaastu (ID, Intro, Abt) VALUES
(1, 'Vaastu Shastra is the ancient Indian science of building. It teaches how a plot, a house and each of its rooms should face and be placed, so that the five elements (earth, water, fire, air and space) and the sun''s energy work in favour of the people who live there.

This guide explains the rules of Vaastu and Feng-Shui room by room, evaluates your house and suggests remedies where a room does not follow the rules.', 'Vaastu Syvavo'),
(38, 'Vaastu Syvavo', 'Vaastu and Feng-Shui guidance');
INSERT INTO AboutVaastuH (ID, Intro, Abt) VALUES
(1, 'वास्तु शास्त्र भवन निर्माण का प्राचीन भारतीय विज्ञान है। यह बताता है कि भूखंड, घर और उसका हर कमरा किस दिशा में और कहाँ हो, ताकि पाँच तत्व (पृथ्वी, जल, अग्नि, वायु और आकाश) और सूर्य की ऊर्जा वहाँ रहने वालों के पक्ष में काम करें।

यह मार्गदर्शिका वास्तु और फेंग-शुई के नियम कमरे-दर-कमरे समझाती है, आपके घर का मूल्यांकन करती है और जहाँ कमरा नियमों के अनुसार न हो वहाँ उपाय बताती है।', 'वास्तु सिवावो'),
(38, 'वास्तु सिवावो', 'वास्तु और फेंग-शुई मार्गदर्शन');

-- The other guidance pages' rows.

-- R_HE: the remedy report, one row for each evaluation slot (slot k is ID k + 1).
INSERT INTO R_HE (ID, HData, EData, Stts, AbtE, AbtH, RH, RE) VALUES
(1, '', '', 0, 'Main Gate', 'मुख्य द्वार', '', ''),
(2, '', '', 0, 'Kitchen', 'रसोई', '', ''),
(3, '', '', 0, 'Kitchen 2', 'रसोई 2', '', ''),
(4, '', '', 0, 'Bed Room', 'शयन कक्ष', '', ''),
(5, '', '', 0, 'Bed Room 2', 'शयन कक्ष 2', '', ''),
(6, '', '', 0, 'Bed Room 3', 'शयन कक्ष 3', '', ''),
(7, '', '', 0, 'Bed Room 4', 'शयन कक्ष 4', '', ''),
(8, '', '', 0, 'Children''s Room', 'बच्चों का कमरा', '', ''),
(9, '', '', 0, 'Dining Room', 'भोजन कक्ष', '', ''),
(10, '', '', 0, 'Drawing Room', 'बैठक', '', ''),
(11, '', '', 0, 'Puja Room', 'पूजा कक्ष', '', ''),
(12, '', '', 0, 'Guest Room', 'अतिथि कक्ष', '', ''),
(13, '', '', 0, 'Study Room', 'अध्ययन कक्ष', '', ''),
(14, '', '', 0, 'Strong Room', 'तिजोरी कक्ष', '', ''),
(15, '', '', 0, 'Toilet', 'शौचालय', '', ''),
(16, '', '', 0, 'Toilet 2', 'शौचालय 2', '', ''),
(17, '', '', 0, 'Toilet 3', 'शौचालय 3', '', ''),
(18, '', '', 0, 'Toilet 4', 'शौचालय 4', '', '');

-- DrP, Rmdy, RmdyH and OtrRmdy: the evaluation's scores and remedies.

-- W_H and Clr: the layouts' stock plots and colours.
INSERT INTO W_H (WH, BR, Drcn, Nmbr) VALUES
('31.5'' x 59''', 3, 'E', 1), ('17.5'' x 30''', 1, 'E', 2), ('29'' x 50''', 3, 'E', 3), ('40'' x 63''', 2, 'E', 4),
('41'' x 67''', 3, 'E', 5), ('26'' x 53''', 3, 'E', 6), ('24'' x 45''', 2, 'E', 7), ('26'' x 48.5''', 2, 'E', 8),
('29.5'' x 44''', 3, 'E', 9), ('23.5'' x 42''', 1, 'E', 10), ('32'' x 63''', 3, 'E', 11), ('36'' x 54''', 2, 'E', 12),
('25.5'' x 55''', 2, 'E', 13), ('13.5'' x 50''', 2, 'E', 14), ('25.5'' x 39.5''', 2, 'E', 15),
('24.5'' x 52.5''', 1, 'E', 16), ('33.5'' x 37''', 2, 'E', 17), ('36'' x 67''', 2, 'E', 18),
('23.5'' x 41''', 1, 'E', 19), ('31.5'' x 22.5''', 1, 'E', 20), ('35.5'' x 33.5''', 1, 'E', 21),
('34.5'' x 35''', 1, 'E', 22), ('44'' x 31''', 1, 'E', 23), ('30'' x 45.5''', 1, 'E', 24), ('46'' x 31''', 1, 'E', 25),
('43'' x 59''', 2, 'E', 26), ('63'' x 44''', 1, 'E', 27), ('40.5'' x 22.5''', 1, 'E', 28),
('32'' x 23.5''', 1, 'E', 29), ('40'' x 67''', 3, 'E', 30),
('18'' x 31''', 1, 'SE', 1), ('25'' x 40''', 2, 'SE', 2), ('29'' x 49''', 2, 'SE', 3), ('40'' x 66''', 3, 'SE', 4),
('39'' x 68''', 4, 'SE', 6), ('36'' x 34''', 1, 'SE', 7), ('43'' x 60''', 2, 'SE', 8),
('18'' x 31''', 1, 'SW', 1), ('30'' x 49''', 3, 'SW', 2), ('35'' x 62''', 2, 'SW', 3), ('41'' x 68''', 3, 'SW', 4),
('41'' x 68''', 4, 'SW', 5),
('28'' x 46''', 2, 'W', 1), ('42'' x 73''', 2, 'W', 2), ('32'' x 53''', 2, 'W', 3), ('28'' x 60''', 2, 'W', 4),
('28'' x 50''', 2, 'W', 5), ('26'' x 54''', 2, 'W', 6), ('28'' x 60''', 1, 'W', 7), ('29'' x 56''', 2, 'W', 8),
('25'' x 41''', 2, 'W', 9), ('28'' x 44''', 2, 'W', 10), ('14.5'' x 48''', 1, 'W', 11), ('30'' x 50''', 3, 'W', 12),
('35'' x 65''', 4, 'W', 13), ('40.5'' x 68''', 4, 'W', 14), ('22'' x 41''', 1, 'W', 15), ('26'' x 46''', 2, 'W', 16),
('26'' x 49''', 2, 'W', 17), ('24'' x 41''', 1, 'W', 18),
('36'' x 51''', 2, 'S', 1), ('18'' x 32''', 1, 'S', 2), ('35'' x 64''', 3, 'S', 3), ('28'' x 64''', 1, 'S', 4),
('37'' x 62''', 3, 'S', 5), ('26'' x 41''', 2, 'S', 6), ('32'' x 67''', 2, 'S', 7), ('29'' x 50''', 3, 'S', 8),
('32'' x 52''', 2, 'S', 9), ('30'' x 44''', 2, 'S', 10), ('15'' x 50''', 1, 'S', 11), ('38'' x 64''', 3, 'S', 12),
('40'' x 73''', 3, 'S', 13), ('25'' x 62''', 2, 'S', 14), ('25'' x 57''', 2, 'S', 15), ('40'' x 65''', 3, 'S', 16),
('22'' x 41''', 1, 'S', 17), ('30'' x 54''', 3, 'S', 18),
('18'' x 31''', 1, 'NW', 1), ('18'' x 30''', 1, 'NW', 2), ('26'' x 40''', 2, 'NW', 3), ('31'' x 49''', 3, 'NW', 4),
('35'' x 64''', 4, 'NW', 5), ('38'' x 68''', 4, 'NW', 6), ('40'' x 67''', 4, 'NW', 7), ('35'' x 28''', 1, 'NW', 8),
('35'' x 35''', 1, 'NW', 9), ('47'' x 31''', 1, 'NW', 11), ('31'' x 46''', 1, 'NW', 13), ('61'' x 43''', 2, 'NW', 14),
('43'' x 60''', 1, 'NW', 15), ('36'' x 23''', 1, 'NW', 16), ('22'' x 36''', 1, 'NW', 17),
('18'' x 31''', 1, 'NE', 1), ('25'' x 41''', 2, 'NE', 2), ('30'' x 51''', 2, 'NE', 3), ('35'' x 61''', 2, 'NE', 4),
('40'' x 65''', 3, 'NE', 5), ('27'' x 35''', 1, 'NE', 7), ('38'' x 27''', 1, 'NE', 8), ('35'' x 27''', 1, 'NE', 9),
('35'' x 36''', 1, 'NE', 10), ('46'' x 31''', 1, 'NE', 11), ('42'' x 57''', 2, 'NE', 12), ('22'' x 36''', 1, 'NE', 13),
('35'' x 22''', 1, 'NE', 14),
('18'' x 31''', 1, 'N', 1), ('31'' x 61''', 2, 'N', 2), ('26'' x 42''', 1, 'N', 3), ('30'' x 50''', 2, 'N', 4),
('15'' x 42''', 2, 'N', 5), ('33'' x 64''', 2, 'N', 6), ('15'' x 43''', 2, 'N', 7), ('32'' x 48''', 2, 'N', 8),
('29'' x 38''', 3, 'N', 9), ('30'' x 60''', 2, 'N', 10), ('36'' x 47''', 2, 'N', 11), ('40'' x 70''', 3, 'N', 12),
('24'' x 53''', 2, 'N', 13), ('25'' x 50''', 2, 'N', 14), ('21'' x 50''', 2, 'N', 15), ('40'' x 74''', 3, 'N', 16),
('32'' x 24''', 1, 'N', 17), ('30'' x 24''', 1, 'N', 18), ('38'' x 35''', 1, 'N', 19), ('34'' x 35''', 1, 'N', 20),
('45'' x 30''', 1, 'N', 21), ('44'' x 56''', 3, 'N', 22), ('57'' x 43''', 2, 'N', 23), ('40'' x 23''', 1, 'N', 24),
('27'' x 46''', 2, 'N', 25), ('26'' x 43''', 2, 'N', 26), ('26'' x 51''', 2, 'N', 27), ('26'' x 41''', 1, 'N', 28),
('24'' x 42''', 1, 'N', 29);
INSERT INTO Clr (Vlu, Fb, Unfb) VALUES
(1, 'Orange, Yellow, Golden', 'Black, Dark Blue'),
(2, 'White, Cream, Light Green', 'Red, Black'),
(3, 'Yellow, Pink, Violet', 'Black, Dark Green'),
(4, 'Blue, Grey, Khaki', 'Black, Red'),
(5, 'Light Green, White, Light Grey', 'Dark Red, Dark Brown'),
(6, 'Light Blue, Pink, White', 'Black, Dark Red'),
(7, 'Light Green, White, Pale Yellow', 'Black, Dark Red'),
(8, 'Dark Blue, Grey, Purple', 'Red, Bright Yellow'),
(9, 'Red, Pink, Maroon', 'Black, Dark Green');
