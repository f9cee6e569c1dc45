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
