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
INSERT INTO AboutVaastu (ID, Intro, Abt) VALUES
(2, 'The main gate is the mouth of the house: through it the energy of the site enters. The best place for it is the north-east part of the east or the north wall; the south-east part of the south wall and the north-west part of the west wall are also good.

Avoid a main gate in the south-west corner, in the south-east part of the east wall and in the north-west part of the north wall. The main door should be the largest door of the house, with two shutters that open inwards in a clockwise direction, with a threshold, and kept clean and well lit.', ''),
(3, 'Nothing should block the main entrance. A tree, an electric or telephone pole, a pillar, the corner of another building, the shadow of a temple, a drain, a heap of stones or a dead-end road directly in front of the gate is called Dwar Vedha; it stops the flow of energy into the house.

An obstacle farther away than twice the height of the building, or with a public road between it and the gate, has no effect. Where an obstacle cannot be removed, shift the gate a little or hang a Pa-Kua mirror above the door.', ''),
(4, 'Feng-Shui ("wind and water") is the Chinese art of placing a home and its contents in harmony with the flow of Chi, the life energy. Chi flows gently along curves and is lost along straight lines, sharp corners and clutter.

Feng-Shui rests on the balance of the opposites Yin and Yang and on five elements: wood, fire, earth, metal and water. Its eight-sided chart of directions, the Pa-Kua, links each part of the house to an area of life: wealth, fame, relationships, family, children, knowledge, career and helpful people.', ''),
(5, '- Keep the north-east of the house and the plot light, open and clean; keep the south-west heavy and high.
- Keep the centre of the house (Brahmasthan) free of pillars, toilets and heavy things.
- Sleep with the head to the south or the east, never to the north.
- Do not keep broken mirrors, stopped clocks, thorny plants or leaking taps in the house.
- Let the morning sun in from the east; keep more windows in the north and east than in the south and west.
- Let the floor slope towards the north-east so that water drains out there.', ''),
(6, '- Keep the entrance bright and free of clutter so that Chi can enter.
- Do not hang a mirror facing the main door; it sends Chi back out.
- Do not sit or sleep under an exposed beam.
- Place the bed and the desk so that you can see the door without being in line with it.
- Soften sharp corners ("poison arrows") that point at you with plants or cloth.
- Repair leaks and broken things at once; they drain away wealth and energy.
- Keep healthy green plants in the east and south-east for growth and wealth.', ''),
(7, '- Wind chimes: metal ones in the west and north-west, wooden ones in the east and south-east, to stir stagnant Chi.
- Crystal ball: hung in a window or in the south-west, it spreads light and strengthens relationships.
- Laughing Buddha: facing the main door, it brings joy and wealth.
- Three-legged frog with a coin: near the entrance, facing inside, for money.
- Pa-Kua mirror: only outside, above the door, to turn poison arrows away.
- Aquarium: in the north or east, for career and wealth.
- Bamboo flutes: two flutes tied with a red ribbon under a beam ease its pressure.', ''),
(8, 'Test the soil before you buy a plot. Dig a pit one cubit (about 45 cm) deep and wide and fill it with the same soil: if soil is left over, the land is excellent; if it just fills the pit, average; if the pit is not filled, do not take the plot.

Fill the pit with water and look again after a few hours: if the water stands, the soil is good; if it soaks away quickly, the soil is weak. Good soil is firm, of one colour and pleasant in smell. Avoid soil with bones, hair, charcoal, ant hills, worms or rubbish, black clayey soil, and land that was a burial ground.', ''),
(9, '- Main entrance in the north or east; the customers'' hall in the north and east parts.
- Cash counters in the north, with the cashier facing north or east.
- Strong room and lockers in the south-west or south; the safe against the south wall, opening towards the north.
- Manager''s cabin in the south-west, seated facing north or east.
- Keep the north-east open and clean; the generator and electrical panels in the south-east.
- Toilets in the north-west or west, never in the north-east.', ''),
(10, '- Main entrance in the north or east; open grounds in the north and east.
- Classrooms arranged so that students face east or north; the teacher faces west or south.
- Principal''s office in the south-west, seated facing north or east.
- Library in the west or south-west; laboratories and the computer room in the south-east.
- Prayer or meditation hall in the north-east; hostels in the south or west.
- Canteen in the south-east; toilets in the north-west; taller blocks in the south and west.', ''),
(11, '- Main entrance in the north or east; reception and waiting hall in the north-east part.
- Doctors'' chambers in the south or west, with the doctor facing north or east.
- Patients'' beds with the head towards the south; patients recover faster in the south-west part.
- Operation theatre in the west or south, with the surgeon facing east.
- Intensive care unit in the north-west; pharmacy in the north or east.
- Kitchen and electrical room in the south-east; mortuary in the south-west, away from the wards.', ''),
(12, 'Buying a plot next to your own changes the shape of the whole site, so choose it with care.

Buying the adjacent plot on the north, the east or the north-east is good: the site grows towards the north-east, which brings progress and prosperity. Avoid buying the adjacent plot on the south, the west or the south-west; if you must, merge it fully so that the joined plot is square or rectangular, and keep its south-west part high. After joining, treat the two as one plot: remove the dividing wall, fix the new centre and keep the corners at right angles.', ''),
(13, 'The porch is best in the north or east of the house, on the north-east side of the main door; its roof should be lower than the main roof and slope towards the north or east.

Park vehicles in the north-west or the south-east; the north-west suits vehicles used every day. Do not park in the north-east corner or close it with a garage. A garage should not touch the north or east compound wall, and its floor should slope towards the north or east. Park vehicles facing north or east.', ''),
(14, 'Pyra Vaastu uses the shape of the pyramid, which gathers and balances energy, to correct Vaastu faults without breaking the building.

A pyramid has four triangular faces meeting at a point, and its square base is laid along the four directions. Pyramids of copper, brass, wood or plastic are placed under the floor, on the ceiling or in the ground at the faulty spot: at a cut corner, under a toilet or kitchen in the wrong place, or at the centre of the house. Keep the sides of a pyramid parallel to the walls.', ''),
(15, 'The south and west parts of a building should be higher and heavier than the north and east parts. The roof should slope down towards the north and east, and the highest part of the house, such as an upper floor, the mumty or the water tank, belongs in the south-west.

A building higher in the north or east than in the south and west brings loss of wealth and health. Floor levels should also step down from the south-west to the north-east. Higher neighbouring buildings on your south and west are good; higher buildings on your north or east block the morning sun and are not good.', ''),
(16, 'Square and rectangular shapes are the best for a plot and a building. A square brings balance, health and wealth. A rectangle is good when its length is not more than twice its width; a rectangle long from north to south or from east to west both suit a house, but very long and narrow shapes should be avoided.', ''),
(17, 'An extension in the north-east, where the plot or building grows out towards the north-east, is very auspicious: it brings wealth, health, fame and happiness. An extension of the north side towards the east, or of the east side towards the north, is also good.', ''),
(18, 'A cut or missing corner weakens what that corner rules. A cut north-east is the worst: it blocks progress and harms the health of the family and the children. A cut south-west harms the stability of the head of the family, a cut south-east the health of the women and the kitchen fire, and a cut north-west friendships and support. Complete the corner with a wall, a room or a garden, or correct it with pyramids.', ''),
(19, 'Extensions in the south-east, the south-west or the north-west are not good. A south-west extension brings loss of wealth and quarrels, a south-east extension fire, debts and legal trouble, and a north-west extension instability and unrest. Separate such an extension with a wall so that the main plot is again square or rectangular.', ''),
(20, 'Triangular plots are inauspicious: they bring fire, quarrels and legal trouble. Circular and oval buildings suit temples, stadiums and halls but not homes; hexagonal and octagonal shapes do not suit houses either. Divide such a plot so that the part used for the house is square or rectangular, and use the rest as a garden.', ''),
(21, 'L-shaped, T-shaped and other irregular shapes leave some corners cut and others extended, which upsets the balance of the directions. Gaumukhi plots (narrow in front, wide at the back) are good for homes; Shermukhi plots (wide in front, narrow at the back) suit shops and offices. Correct an irregular plot by dividing it with a wall into a square or a rectangle.', ''),
(22, 'Vaastu Purusha is the spirit of the site. He lies face down on every plot, with his head in the north-east, his feet in the south-west, his arms towards the south-east and the north-west, and his navel at the centre (Brahmasthan).

The 45 deities of the Vaastu Purusha Mandala rest on his body, so each zone has its own use: the north-east, at his head, must stay light, open and pure; the south-west, at his feet, heavy and closed; the centre free of building. Hurting a part of his body with a pit, a toilet or a heavy load in the wrong place brings trouble to the part of life it rules.', ''),
(23, 'Build the compound wall before the house. The walls on the south and west should be higher and thicker than those on the north and east; the north and east walls low enough to let the morning sun in.

The corners of the compound wall should be right angles; a rounded or cut north-east corner is not good. Leave more open space inside the wall on the north and east than on the south and west. Gates in the compound wall follow the rules of the main gate; do not place a gate in the south-west.', ''),
(24, 'The overhead water tank is best in the south-west or west part of the roof, on a raised platform, so that this part of the house stays the highest and heaviest. The south is also acceptable.

Never place the tank in the north-east or at the centre of the roof; in the south-east it brings loss of money and accidents. Do not let the tank leak, and prefer a dark-coloured plastic tank or a concrete one.', ''),
(25, 'A well, a bore-well or an underground water tank is best in the north-east part of the plot; the north and the east are also good. Water in the north-east brings wealth, health and progress.', ''),
(26, 'Do not dig a well or a bore in the south-east, the south, the south-west or the west, nor at the centre of the plot. A well in the south-west is the worst: it brings loss of wealth, illness and danger to the head of the family. A well in the south-east causes quarrels and fear of fire.', ''),
(27, 'In the north-east, keep the well off the diagonal that runs from the north-east corner to the south-west corner: place it a little to the east or to the north of that line. Keep it some distance from the compound wall and from the foundation of the building.', ''),
(28, 'Dig the well or the bore before the construction starts. Keep it covered and clean, and build septic tanks and soak pits far from it, in the north-west. An old well in a wrong place should be filled with sand and closed properly after a small puja.', ''),
(29, 'Toilets are best in the north-west or the west; the south side of the south-east and the west side of the south-west are acceptable. Never build a toilet in the north-east, at the centre of the house or in the south-west corner.

Place the seat so that the user faces north or south, not east or west. The toilet floor should be a little higher than the other floors, and the outlet should run towards the north, east or north-west. Keep the toilet door closed, with a small window or exhaust fan in the east or north wall. Do not build a toilet next to, above or below the kitchen or the puja room.', ''),
(30, 'The kitchen belongs to Agni, the god of fire, so its best place is the south-east of the house; the north-west is the second choice. Never put the kitchen in the north-east, the south-west or the centre.

Place the cooking range in the south-east corner of the kitchen so that the cook faces east. The sink and the drinking water belong in the north-east of the kitchen, away from the stove. Keep grains and heavy things in the south or west, and the refrigerator in the south-west or west. Keep a window or exhaust fan in the east. Do not build the kitchen directly opposite the main door or next to a toilet.', ''),
(31, 'The master bedroom belongs in the south-west of the house; it gives the head of the family stability and good health. Bedrooms for children and guests suit the north-west, the west or the south. Avoid a bedroom in the north-east or the south-east, where it brings illness and quarrels.

Place the bed in the south or west part of the room, with the head towards the south or east; never sleep with the head to the north. Do not place a mirror facing the bed, and keep the centre of the room free. Wardrobes and heavy furniture belong along the south and west walls. Soft, light colours suit a bedroom.', ''),
(32, 'A staircase is heavy, so it belongs in the south, the west or the south-west of the house; the south-east and the north-west are also acceptable. Never build a staircase in the north-east or at the centre of the house.

Stairs should climb clockwise, from north to south or from east to west, turning to the right. The number of steps should be odd, such as 11, 15 or 21, so that you reach the top on the right foot. Do not build a toilet, a puja room or a strong room under the staircase; use the space for storage. A staircase should not start directly in front of the main door.', ''),
(33, 'The puja room is best in the north-east of the house; the north and the east are also good. Never place it in the south, under a staircase, in a bedroom, or next to or below a toilet.

Place the idols and pictures so that you face east or north while praying; the idols should not face each other and should stand a little away from the wall. Keep the lamp in the south-east of the room. Use white, cream or light yellow colours, keep the room clean, and do not store unused things there. A pyramid-shaped roof over the puja room is good.', ''),
(34, 'A study room that is well placed helps a student to concentrate. The best places for it are the west, the north-east, the north or the east of the house. Keep the room bright, airy and free of clutter, with light green, cream or light yellow walls.', ''),
(35, 'The dining room is best in the west of the house, or near the kitchen in the east or the south-east. The dining table should be square or rectangular, not round or oval, and should not stand under a beam.

The head of the family should sit facing east; the others may face east, north or west, but nobody should eat facing south. Do not place the dining table directly in front of the main door or next to a toilet. A wash basin belongs in the north or east of the dining room. Light, warm colours improve the appetite.', ''),
(36, 'The strong room, where cash, jewellery and documents are kept, is best in the north of the house, the direction of Kubera, the god of wealth. Place the safe against the south wall so that it opens towards the north; a safe in the south-west opening to the north is also good.

Do not keep the safe in the north-east or south-east corner, under a beam or under a staircase. The strong room should have only one door, no window in the south, and should not be next to a toilet. Keep it clean and never leave the safe empty.', ''),
(37, 'The living or drawing room, where the family meets and guests are received, is best in the north, the east or the north-east of the house; the north-west is also good.

Place heavy furniture such as sofas along the south and west walls, so that the family and the host sit facing north or east. Keep the north-east corner of the room light and open; a fountain or an aquarium may stand there. The television belongs in the south-east. Keep the room bright, in light colours such as white, cream or light green, and free of clutter.', ''),
(39, 'The guest room is best in the north-west of the house, the direction of the wind: guests are comfortable there but do not stay too long. The north-east is also acceptable for a guest room.

Do not give guests the south-west room, which belongs to the head of the family; a guest who sleeps there begins to dominate the house. Place the bed in the south or west of the room, with the head towards the south or east. Keep the room simple, airy and clean.', ''),
(40, 'The children''s room is best in the west or the north-west of the house; the east and the north also suit young children. Avoid the south-west for children, which makes them dominating, and the south-east, which makes them restless and short-tempered.

Place the bed in the south or west part of the room, with the head towards the east or south. The study table should let the child face east or north. Use light, cheerful colours such as light green, light blue or cream, and keep toys and books in the south or west of the room.', ''),
(41, 'Choose a plot that is square or rectangular, with its sides facing the four directions. A plot with roads on the north and the east is good; the land should slope down towards the north or east and be higher in the south and west.

Avoid a plot with a cut corner or a triangular or irregular shape, a road that ends at the plot, a temple, hospital or cremation ground next to it, a big tree or a high building on its north or east, or a river or canal flowing towards its south or west. Check the soil, the history of the land and the fortune of the earlier owners before you buy.', 'Points to check before you buy a plot'),
(42, 'In a layout of plots, roads that end at a plot or run straight into it make veedhi shoolas. When you choose a plot in a new colony, look at the roads around it.

Good: a plot struck on its north-east part by a road from the north (North-North-East) or from the east (East-North-East); a plot struck on its south-east part by a road from the south (South-South-East), or on its north-west part by a road from the west (West-North-West).

Bad: a plot struck on its south-east part by a road from the east (East-South-East), on its north-west part by a road from the north (North-North-West), or on its south-west part by a road from the south or the west (South-South-West, West-South-West). Avoid such plots, or correct them as Overcoming The Problem Of Veedhi Shoolas explains.', ''),
(43, 'A bad veedhi shoola can be weakened without leaving the house:
- Build a high compound wall on the side the road strikes, with no gate at that point.
- Plant a row of tall trees, or build a raised platform or a small shop, between the road and the house, so that the force of the road breaks before it reaches the house.
- Do not place the main gate where the road strikes; move it to an auspicious part of the same side.
- Hang a Pa-Kua mirror, or place a Vaastu pyramid or an image of Ganesha, facing the road.
- If the shoola is in the south-west, keep that part of the plot higher and heavier than the road.', ''),
(44, 'Each corner of a plot or house is ruled by its own element and deity; a corner that is cut, extended, raised or lowered changes its effect on the family.', ''),
(45, 'North-East (Ishanya), ruled by water and by Ishwar: the corner of knowledge, health, progress and sons. Keep it open, low, light and clean; a well, an underground tank, the puja room or open space belong here. An extended north-east brings prosperity and fame. A cut, raised or heavy north-east, or a toilet, kitchen or staircase in it, brings illness, loss and trouble to the children.', ''),
(46, 'North-West (Vayavya), ruled by air and by Vayu: the corner of movement, friendship, support from others and daughters. It suits the guest room, a store of finished goods, vehicles and toilets. It should be a little lower than the south-west but higher than the north-east. An extended or lowered north-west brings unrest, enmity and legal trouble; a cut north-west loses the support of friends.', ''),
(47, 'South-West (Nairutya), ruled by earth: the corner of stability, strength and the head of the family. It must be the highest and heaviest part of the plot and the house; the master bedroom, the staircase and the overhead tank suit it. A south-west that is low, extended or cut, or that has a well, a pit or the main gate, brings loss of wealth, illness, accidents and instability to the head of the family.', ''),
(48, 'South-East (Agneya), ruled by fire and by Agni: the corner of energy, health and the women of the house. It suits the kitchen, electrical equipment and the generator. It should be higher than the north-east and the north-west but lower than the south-west. A south-east that is extended or lowered, or that has water in it, brings fire, quarrels, debts, legal trouble and ill health to the women.', ''),
(49, 'A veedhi shoola is a road or street that runs straight towards a plot and ends there, striking it like a spear. Its effect depends on where it strikes: of the eight possible shoolas, four are good and four are bad. Use Next and Prev to see each of them.', ''),
(50, 'North-North-East: a road from the north striking the north-east part of the plot. Very good: it brings wealth, name and fame, and happiness, above all to the women of the house.', ''),
(51, 'East-North-East: a road from the east striking the north-east part of the plot. Very good: it brings prosperity, good health, progress and success to the men of the house.', ''),
(52, 'East-South-East: a road from the east striking the south-east part of the plot. Bad: it brings fire accidents, theft, quarrels and legal trouble, and strain for the women of the house.', ''),
(53, 'South-South-East: a road from the south striking the south-east part of the plot. Good: it brings wealth and peace, and suits a business run by women.', ''),
(54, 'South-South-West: a road from the south striking the south-west part of the plot. Bad: it brings illness, loss of wealth and trouble, above all to the women of the house.', ''),
(55, 'West-South-West: a road from the west striking the south-west part of the plot. Very bad: it brings accidents, long illness, debts and loss of name to the head of the family.', ''),
(56, 'West-North-West: a road from the west striking the north-west part of the plot. Good: it brings wealth, political power and success in business, above all to the men.', ''),
(57, 'North-North-West: a road from the north striking the north-west part of the plot. Bad: it brings restlessness, enmity, theft and legal trouble, and hardship to the women of the house.', ''),
(59, 'Good. A plot that slopes down from the south to the north brings overall growth, wealth and good health. Rain water flows out towards the north, the direction of Kubera.', 'Higher on the south, lower towards the north'),
(60, 'Good. A plot that slopes down from the west to the east brings prosperity, good health and name and fame to the men of the house; it receives the full morning sun.', 'Higher on the west, lower towards the east'),
(61, 'Best. A plot that slopes down from the south-west to the north-east brings wealth, peace, happiness and success in every field. This is the ideal slope for any building.', 'Higher on the south-west, lower towards the north-east'),
(62, 'Not good. A plot that slopes down from the north to the south brings loss of wealth, illness and worries, above all for the women of the house.', 'Higher on the north, lower towards the south'),
(63, 'A wrong slope can be corrected before building: raise the south, west and south-west parts with earth so that the plot slopes towards the north, the east or the north-east. Where the land cannot be levelled, keep the floors of the house and the compound higher in the south and west, build the heavier rooms there, and let rain water drain out through the north or east. Water from the roof should also flow out towards the north-east.', 'Correcting a wrong slope'),
(64, 'Not good. A plot that slopes down from the east to the west brings loss of wealth, loss of name and trouble to the men of the family.', 'Higher on the east, lower towards the west'),
(65, 'Worst. A plot that slopes down from the north-east to the south-west brings heavy loss, long illness, accidents and instability to the head of the family. Do not take such a plot unless the slope can be corrected.', 'Higher on the north-east, lower towards the south-west'),
(66, 'Not good. A plot that slopes down towards the south-east brings fire, quarrels and debts; one that slopes down towards the north-west brings unrest, enmity and legal trouble. Raise the lower corner so that the slope runs towards the north-east.', 'Lower towards the south-east or the north-west'),
(71, 'Place the study room in the west, which favours steady learning, or in the north or east near the north-east, which favours memory and understanding. Avoid the south-east, where the fire element makes the mind restless, and do not put the study under a staircase or next to a toilet. Books belong on shelves along the south or west walls.', ''),
(72, 'Place the study table so that the student faces east or north; facing east sharpens the memory and facing north brings new ideas. Do not sit with your back to the door or facing a wall without a window. The table should be square or rectangular and should not stand under a beam. Keep the table lamp on the south-east corner of the table.', '');
INSERT INTO AboutVaastuH (ID, Intro, Abt) VALUES
(2, 'मुख्य द्वार घर का मुख है: इसी से भूखंड की ऊर्जा घर में प्रवेश करती है। इसके लिए सबसे अच्छा स्थान पूर्व या उत्तर दीवार का उत्तर-पूर्वी भाग है; दक्षिण दीवार का दक्षिण-पूर्वी भाग और पश्चिम दीवार का उत्तर-पश्चिमी भाग भी शुभ हैं।

दक्षिण-पश्चिम कोने में, पूर्व दीवार के दक्षिण-पूर्वी भाग में और उत्तर दीवार के उत्तर-पश्चिमी भाग में मुख्य द्वार न बनाएँ। मुख्य द्वार घर का सबसे बड़ा द्वार हो, उसके दो पल्ले घड़ी की दिशा में अंदर की ओर खुलें, उसमें देहली हो, और वह साफ़ व रोशन रहे।', ''),
(3, 'मुख्य द्वार के सामने कोई बाधा नहीं होनी चाहिए। द्वार के ठीक सामने पेड़, बिजली या टेलीफ़ोन का खंभा, स्तंभ, किसी दूसरे भवन का कोना, मंदिर की छाया, नाली, पत्थरों का ढेर या बंद गली द्वार वेध कहलाते हैं; ये घर में ऊर्जा के प्रवाह को रोकते हैं।

जो बाधा भवन की ऊँचाई के दुगुने से अधिक दूरी पर हो, या जिसके और द्वार के बीच सार्वजनिक सड़क हो, उसका प्रभाव नहीं होता। जहाँ बाधा हटाई न जा सके, वहाँ द्वार को थोड़ा खिसकाएँ या द्वार के ऊपर पा-कुआ दर्पण लगाएँ।', ''),
(4, 'फेंग-शुई ("हवा और पानी") घर और उसकी वस्तुओं को जीवन ऊर्जा ची के प्रवाह के अनुरूप रखने की चीनी कला है। ची घुमावदार रास्तों पर धीरे बहती है और सीधी रेखाओं, नुकीले कोनों और अव्यवस्था में नष्ट होती है।

फेंग-शुई विपरीत शक्तियों यिन और यांग के संतुलन और पाँच तत्वों — लकड़ी, अग्नि, पृथ्वी, धातु और जल — पर आधारित है। दिशाओं का इसका आठ कोणों वाला चार्ट, पा-कुआ, घर के हर भाग को जीवन के किसी क्षेत्र से जोड़ता है: धन, यश, संबंध, परिवार, संतान, ज्ञान, करियर और सहायक लोग।', ''),
(5, '- घर और भूखंड का उत्तर-पूर्व भाग हल्का, खुला और साफ़ रखें; दक्षिण-पश्चिम भाग भारी और ऊँचा रखें।
- घर का मध्य भाग (ब्रह्मस्थान) खंभों, शौचालय और भारी वस्तुओं से मुक्त रखें।
- सोते समय सिर दक्षिण या पूर्व की ओर रखें, उत्तर की ओर कभी नहीं।
- घर में टूटे दर्पण, बंद घड़ियाँ, काँटेदार पौधे या टपकते नल न रखें।
- सुबह की धूप पूर्व से आने दें; उत्तर और पूर्व में दक्षिण और पश्चिम से अधिक खिड़कियाँ रखें।
- फ़र्श का ढलान उत्तर-पूर्व की ओर रखें ताकि पानी वहीं से बाहर निकले।', ''),
(6, '- प्रवेश द्वार को रोशन और अव्यवस्था से मुक्त रखें ताकि ची भीतर आ सके।
- मुख्य द्वार के सामने दर्पण न लगाएँ; वह ची को बाहर लौटा देता है।
- खुली बीम के नीचे न बैठें और न सोएँ।
- पलंग और मेज़ ऐसे रखें कि द्वार दिखे, पर आप उसकी सीध में न हों।
- आपकी ओर इंगित नुकीले कोनों ("विष बाण") को पौधों या कपड़े से ढँकें।
- रिसाव और टूटी वस्तुएँ तुरंत ठीक कराएँ; ये धन और ऊर्जा को बहा ले जाती हैं।
- वृद्धि और धन के लिए पूर्व और दक्षिण-पूर्व में हरे-भरे पौधे रखें।', ''),
(7, '- विंड चाइम: रुकी हुई ची को गति देने के लिए पश्चिम और उत्तर-पश्चिम में धातु की, पूर्व और दक्षिण-पूर्व में लकड़ी की।
- क्रिस्टल बॉल: खिड़की में या दक्षिण-पश्चिम में लटकाएँ; यह प्रकाश फैलाती है और संबंध मज़बूत करती है।
- लाफ़िंग बुद्धा: मुख्य द्वार की ओर मुख करके रखें; यह आनंद और धन लाता है।
- सिक्का लिए तीन टाँगों वाला मेंढक: धन के लिए प्रवेश द्वार के पास, भीतर की ओर मुख करके।
- पा-कुआ दर्पण: विष बाणों को लौटाने के लिए केवल बाहर, द्वार के ऊपर।
- मछलीघर: करियर और धन के लिए उत्तर या पूर्व में।
- बाँसुरी: बीम के नीचे लाल रिबन से बँधी दो बाँसुरियाँ उसका दबाव कम करती हैं।', ''),
(8, 'भूखंड खरीदने से पहले मिट्टी की जाँच करें। एक हाथ (लगभग 45 सेमी) गहरा और चौड़ा गड्ढा खोदकर उसी मिट्टी से भरें: मिट्टी बच जाए तो भूमि उत्तम है, गड्ढा ठीक भर जाए तो मध्यम, और गड्ढा न भरे तो वह भूखंड न लें।

गड्ढे में पानी भरकर कुछ घंटों बाद देखें: पानी रुका रहे तो मिट्टी अच्छी है, जल्दी सोख ले तो कमज़ोर। अच्छी मिट्टी ठोस, एक रंग की और सुगंधित होती है। हड्डी, बाल, कोयला, दीमक की बाँबी, कीड़े या कचरे वाली मिट्टी, काली चिकनी मिट्टी और श्मशान रही भूमि से बचें।', ''),
(12, 'अपने भूखंड के बगल का भूखंड खरीदने से पूरी भूमि का आकार बदल जाता है, इसलिए उसे सोच-समझकर चुनें।

उत्तर, पूर्व या उत्तर-पूर्व का बगल वाला भूखंड खरीदना शुभ है: भूमि उत्तर-पूर्व की ओर बढ़ती है, जिससे उन्नति और समृद्धि आती है। दक्षिण, पश्चिम या दक्षिण-पश्चिम का बगल वाला भूखंड खरीदने से बचें; यदि लेना ही पड़े, तो उसे पूरी तरह मिलाएँ ताकि संयुक्त भूखंड वर्गाकार या आयताकार हो, और उसका दक्षिण-पश्चिम भाग ऊँचा रखें। जोड़ने के बाद दोनों को एक भूखंड मानें: बीच की दीवार हटाएँ, नया मध्य भाग तय करें और कोने समकोण रखें।', ''),
(13, 'पोर्च घर के उत्तर या पूर्व में, मुख्य द्वार के उत्तर-पूर्व की ओर सबसे अच्छा है; इसकी छत मुख्य छत से नीची हो और उसका ढलान उत्तर या पूर्व की ओर हो।

वाहन उत्तर-पश्चिम या दक्षिण-पूर्व में खड़े करें; रोज़ चलने वाले वाहनों के लिए उत्तर-पश्चिम उपयुक्त है। उत्तर-पूर्व कोने में वाहन न खड़े करें और वहाँ गैरेज बनाकर उसे बंद न करें। गैरेज उत्तर या पूर्व की चारदीवारी से सटा न हो और उसके फ़र्श का ढलान उत्तर या पूर्व की ओर हो। वाहन उत्तर या पूर्व की ओर मुख करके खड़े करें।', ''),
(14, 'पिरा वास्तु पिरामिड के आकार का उपयोग करता है, जो ऊर्जा को एकत्र और संतुलित करता है, ताकि भवन तोड़े बिना वास्तु दोष दूर हों।

पिरामिड की चार त्रिकोणीय सतहें एक बिंदु पर मिलती हैं और उसका वर्गाकार आधार चारों दिशाओं की सीध में रखा जाता है। ताँबे, पीतल, लकड़ी या प्लास्टिक के पिरामिड दोष वाले स्थान पर फ़र्श के नीचे, छत पर या भूमि में रखे जाते हैं: कटे कोने पर, गलत स्थान पर बने शौचालय या रसोई के नीचे, या घर के मध्य में। पिरामिड की भुजाएँ दीवारों के समानांतर रखें।', ''),
(15, 'भवन का दक्षिण और पश्चिम भाग उत्तर और पूर्व भाग से ऊँचा और भारी होना चाहिए। छत का ढलान उत्तर और पूर्व की ओर हो, और घर का सबसे ऊँचा भाग, जैसे ऊपरी मंज़िल, ममटी या पानी की टंकी, दक्षिण-पश्चिम में हो।

जो भवन दक्षिण और पश्चिम की अपेक्षा उत्तर या पूर्व में ऊँचा हो, वह धन और स्वास्थ्य की हानि लाता है। फ़र्श भी दक्षिण-पश्चिम से उत्तर-पूर्व की ओर नीचे होते जाएँ। आपके दक्षिण और पश्चिम में ऊँचे पड़ोसी भवन शुभ हैं; उत्तर या पूर्व में ऊँचे भवन सुबह की धूप रोकते हैं और शुभ नहीं हैं।', ''),
(16, 'भूखंड और भवन के लिए वर्गाकार और आयताकार आकार सबसे अच्छे हैं। वर्गाकार आकार संतुलन, स्वास्थ्य और धन देता है। आयताकार आकार तब अच्छा है जब उसकी लंबाई चौड़ाई के दुगुने से अधिक न हो; उत्तर-दक्षिण या पूर्व-पश्चिम में लंबा आयत, दोनों घर के लिए ठीक हैं, पर बहुत लंबे और सँकरे आकारों से बचें।', ''),
(17, 'उत्तर-पूर्व में विस्तार, जहाँ भूखंड या भवन उत्तर-पूर्व की ओर बढ़ा हुआ हो, बहुत शुभ है: यह धन, स्वास्थ्य, यश और सुख देता है। उत्तर भाग का पूर्व की ओर या पूर्व भाग का उत्तर की ओर विस्तार भी अच्छा है।', ''),
(18, 'कटा या अनुपस्थित कोना उस कोने के प्रभाव को कमज़ोर करता है। कटा उत्तर-पूर्व सबसे बुरा है: यह उन्नति रोकता है और परिवार व बच्चों के स्वास्थ्य को हानि पहुँचाता है। कटा दक्षिण-पश्चिम परिवार के मुखिया की स्थिरता को, कटा दक्षिण-पूर्व स्त्रियों के स्वास्थ्य और रसोई की अग्नि को, और कटा उत्तर-पश्चिम मित्रता व सहयोग को हानि पहुँचाता है। कोने को दीवार, कमरे या बगीचे से पूरा करें, या पिरामिड से सुधारें।', ''),
(19, 'दक्षिण-पूर्व, दक्षिण-पश्चिम या उत्तर-पश्चिम में विस्तार शुभ नहीं है। दक्षिण-पश्चिम का विस्तार धन-हानि और झगड़े, दक्षिण-पूर्व का विस्तार अग्नि, कर्ज़ और कानूनी परेशानी, और उत्तर-पश्चिम का विस्तार अस्थिरता और अशांति लाता है। ऐसे विस्तार को दीवार से अलग करें ताकि मुख्य भूखंड फिर वर्गाकार या आयताकार हो जाए।', ''),
(20, 'त्रिकोणीय भूखंड अशुभ हैं: ये अग्नि, झगड़े और कानूनी परेशानी लाते हैं। गोल और अंडाकार भवन मंदिर, स्टेडियम और सभागार के लिए उपयुक्त हैं, घर के लिए नहीं; षट्कोणीय और अष्टकोणीय आकार भी घरों के लिए उपयुक्त नहीं हैं। ऐसे भूखंड को बाँटें ताकि घर वाला भाग वर्गाकार या आयताकार हो, और शेष भाग को बगीचा बनाएँ।', ''),
(21, 'L आकार, T आकार और अन्य अनियमित आकारों में कुछ कोने कटे और कुछ बढ़े हुए होते हैं, जिससे दिशाओं का संतुलन बिगड़ता है। गौमुखी भूखंड (आगे सँकरा, पीछे चौड़ा) घरों के लिए अच्छे हैं; शेरमुखी भूखंड (आगे चौड़ा, पीछे सँकरा) दुकानों और दफ़्तरों के लिए उपयुक्त हैं। अनियमित भूखंड को दीवार से बाँटकर वर्गाकार या आयताकार बनाएँ।', ''),
(22, 'वास्तु पुरुष भूमि की आत्मा है। वह हर भूखंड पर औंधे मुँह लेटा है: सिर उत्तर-पूर्व में, पैर दक्षिण-पश्चिम में, भुजाएँ दक्षिण-पूर्व और उत्तर-पश्चिम की ओर, और नाभि मध्य (ब्रह्मस्थान) में।

वास्तु पुरुष मंडल के 45 देवता उसके शरीर पर स्थित हैं, इसलिए हर क्षेत्र का अपना उपयोग है: सिर वाला उत्तर-पूर्व हल्का, खुला और पवित्र रहे; पैरों वाला दक्षिण-पश्चिम भारी और बंद रहे; और मध्य भाग निर्माण से मुक्त रहे। गलत स्थान पर गड्ढे, शौचालय या भारी बोझ से उसके किसी अंग को कष्ट देना जीवन के उस क्षेत्र में परेशानी लाता है।', ''),
(23, 'चारदीवारी घर से पहले बनाएँ। दक्षिण और पश्चिम की दीवारें उत्तर और पूर्व की दीवारों से ऊँची और मोटी हों; उत्तर और पूर्व की दीवारें इतनी नीची हों कि सुबह की धूप भीतर आ सके।

चारदीवारी के कोने समकोण हों; गोल या कटा हुआ उत्तर-पूर्व कोना शुभ नहीं है। दीवार के भीतर उत्तर और पूर्व में दक्षिण और पश्चिम से अधिक खुली जगह छोड़ें। चारदीवारी के द्वार मुख्य द्वार के नियमों के अनुसार हों; दक्षिण-पश्चिम में द्वार न बनाएँ।', ''),
(24, 'छत पर पानी की टंकी के लिए सबसे अच्छा स्थान छत का दक्षिण-पश्चिम या पश्चिम भाग है, ऊँचे चबूतरे पर, ताकि घर का यह भाग सबसे ऊँचा और भारी रहे। दक्षिण भी स्वीकार्य है।

टंकी कभी उत्तर-पूर्व में या छत के मध्य में न रखें; दक्षिण-पूर्व में यह धन-हानि और दुर्घटनाएँ लाती है। टंकी से रिसाव न होने दें, और गहरे रंग की प्लास्टिक टंकी या कंक्रीट की टंकी चुनें।', ''),
(25, 'कुआँ, बोरवेल या भूमिगत पानी की टंकी भूखंड के उत्तर-पूर्व भाग में सबसे अच्छी है; उत्तर और पूर्व भी शुभ हैं। उत्तर-पूर्व में जल धन, स्वास्थ्य और उन्नति लाता है।', ''),
(26, 'दक्षिण-पूर्व, दक्षिण, दक्षिण-पश्चिम या पश्चिम में, और भूखंड के मध्य में कुआँ या बोर न खोदें। दक्षिण-पश्चिम का कुआँ सबसे बुरा है: यह धन-हानि, रोग और परिवार के मुखिया पर संकट लाता है। दक्षिण-पूर्व का कुआँ झगड़े और अग्नि भय देता है।', ''),
(27, 'उत्तर-पूर्व में कुआँ उस विकर्ण रेखा पर न हो जो उत्तर-पूर्व कोने से दक्षिण-पश्चिम कोने तक जाती है; उसे इस रेखा से थोड़ा पूर्व या उत्तर की ओर रखें। कुआँ चारदीवारी और भवन की नींव से कुछ दूरी पर रखें।', ''),
(28, 'कुआँ या बोर निर्माण शुरू होने से पहले खुदवाएँ। उसे ढककर और साफ़ रखें, और सेप्टिक टैंक व सोख गड्ढे उससे दूर, उत्तर-पश्चिम में बनाएँ। गलत स्थान पर बना पुराना कुआँ छोटी पूजा के बाद रेत से भरकर ठीक से बंद करें।', ''),
(29, 'शौचालय उत्तर-पश्चिम या पश्चिम में सबसे अच्छा है; दक्षिण-पूर्व का दक्षिणी भाग और दक्षिण-पश्चिम का पश्चिमी भाग भी स्वीकार्य हैं। उत्तर-पूर्व में, घर के मध्य में या दक्षिण-पश्चिम कोने में शौचालय कभी न बनाएँ।

सीट ऐसे रखें कि बैठने वाले का मुख उत्तर या दक्षिण की ओर हो, पूर्व या पश्चिम की ओर नहीं। शौचालय का फ़र्श दूसरे फ़र्शों से थोड़ा ऊँचा हो और निकासी उत्तर, पूर्व या उत्तर-पश्चिम की ओर हो। शौचालय का द्वार बंद रखें और पूर्व या उत्तर की दीवार में छोटी खिड़की या एग्ज़ॉस्ट फ़ैन लगाएँ। रसोई या पूजा कक्ष के बगल में, ऊपर या नीचे शौचालय न बनाएँ।', ''),
(30, 'रसोई अग्नि देवता का स्थान है, इसलिए उसका सबसे अच्छा स्थान घर का दक्षिण-पूर्व है; उत्तर-पश्चिम दूसरा विकल्प है। रसोई कभी उत्तर-पूर्व, दक्षिण-पश्चिम या घर के मध्य में न बनाएँ।

चूल्हा रसोई के दक्षिण-पूर्व कोने में रखें ताकि खाना बनाने वाले का मुख पूर्व की ओर रहे। सिंक और पीने का पानी रसोई के उत्तर-पूर्व में, चूल्हे से दूर रखें। अनाज और भारी सामान दक्षिण या पश्चिम में, और फ़्रिज दक्षिण-पश्चिम या पश्चिम में रखें। पूर्व में खिड़की या एग्ज़ॉस्ट फ़ैन लगाएँ। रसोई मुख्य द्वार के ठीक सामने या शौचालय के बगल में न बनाएँ।', ''),
(31, 'मुख्य शयन कक्ष घर के दक्षिण-पश्चिम में हो; यह परिवार के मुखिया को स्थिरता और अच्छा स्वास्थ्य देता है। बच्चों और अतिथियों के शयन कक्ष उत्तर-पश्चिम, पश्चिम या दक्षिण में उपयुक्त हैं। उत्तर-पूर्व या दक्षिण-पूर्व में शयन कक्ष से बचें; वहाँ यह रोग और झगड़े लाता है।

पलंग कमरे के दक्षिण या पश्चिम भाग में रखें, सिर दक्षिण या पूर्व की ओर; उत्तर की ओर सिर करके कभी न सोएँ। पलंग के सामने दर्पण न रखें और कमरे का मध्य भाग खाली रखें। अलमारी और भारी फ़र्नीचर दक्षिण और पश्चिम की दीवारों के साथ रखें। शयन कक्ष के लिए हल्के, कोमल रंग उपयुक्त हैं।', ''),
(32, 'सीढ़ी भारी होती है, इसलिए वह घर के दक्षिण, पश्चिम या दक्षिण-पश्चिम में हो; दक्षिण-पूर्व और उत्तर-पश्चिम भी स्वीकार्य हैं। सीढ़ी कभी उत्तर-पूर्व में या घर के मध्य में न बनाएँ।

सीढ़ियाँ घड़ी की दिशा में चढ़ें, उत्तर से दक्षिण या पूर्व से पश्चिम, दाईं ओर मुड़ती हुई। सीढ़ियों की संख्या विषम हो, जैसे 11, 15 या 21, ताकि ऊपर दायाँ पैर पड़े। सीढ़ी के नीचे शौचालय, पूजा कक्ष या तिजोरी कक्ष न बनाएँ; उस जगह को भंडारण के लिए उपयोग करें। सीढ़ी मुख्य द्वार के ठीक सामने से शुरू न हो।', ''),
(33, 'पूजा कक्ष घर के उत्तर-पूर्व में सबसे अच्छा है; उत्तर और पूर्व भी शुभ हैं। इसे दक्षिण में, सीढ़ी के नीचे, शयन कक्ष में, या शौचालय के बगल में या नीचे कभी न बनाएँ।

मूर्तियाँ और चित्र ऐसे रखें कि पूजा करते समय आपका मुख पूर्व या उत्तर की ओर हो; मूर्तियाँ आमने-सामने न हों और दीवार से थोड़ा हटकर रखी हों। दीपक कमरे के दक्षिण-पूर्व में रखें। सफ़ेद, क्रीम या हल्के पीले रंग का उपयोग करें, कमरा साफ़ रखें और वहाँ बेकार सामान न रखें। पूजा कक्ष पर पिरामिड के आकार की छत शुभ है।', ''),
(34, 'अच्छे स्थान पर बना अध्ययन कक्ष विद्यार्थी को एकाग्र होने में मदद करता है। इसके लिए सबसे अच्छे स्थान घर का पश्चिम, उत्तर-पूर्व, उत्तर या पूर्व हैं। कमरा रोशन, हवादार और अव्यवस्था से मुक्त रखें, और दीवारें हल्के हरे, क्रीम या हल्के पीले रंग की हों।', ''),
(35, 'भोजन कक्ष घर के पश्चिम में सबसे अच्छा है, या रसोई के पास पूर्व या दक्षिण-पूर्व में। खाने की मेज़ वर्गाकार या आयताकार हो, गोल या अंडाकार नहीं, और बीम के नीचे न हो।

परिवार का मुखिया पूर्व की ओर मुख करके बैठे; अन्य सदस्य पूर्व, उत्तर या पश्चिम की ओर मुख कर सकते हैं, पर कोई भी दक्षिण की ओर मुख करके भोजन न करे। खाने की मेज़ मुख्य द्वार के ठीक सामने या शौचालय के बगल में न रखें। वॉश बेसिन भोजन कक्ष के उत्तर या पूर्व में हो। हल्के, गर्म रंग भूख बढ़ाते हैं।', ''),
(36, 'तिजोरी कक्ष, जहाँ नकद, आभूषण और दस्तावेज़ रखे जाते हैं, घर के उत्तर में सबसे अच्छा है, जो धन के देवता कुबेर की दिशा है। तिजोरी दक्षिण की दीवार से सटाकर रखें ताकि वह उत्तर की ओर खुले; दक्षिण-पश्चिम में उत्तर की ओर खुलने वाली तिजोरी भी शुभ है।

तिजोरी उत्तर-पूर्व या दक्षिण-पूर्व कोने में, बीम के नीचे या सीढ़ी के नीचे न रखें। तिजोरी कक्ष में केवल एक द्वार हो, दक्षिण में खिड़की न हो, और वह शौचालय के बगल में न हो। उसे साफ़ रखें और तिजोरी कभी खाली न छोड़ें।', ''),
(37, 'बैठक, जहाँ परिवार मिलता है और अतिथियों का स्वागत होता है, घर के उत्तर, पूर्व या उत्तर-पूर्व में सबसे अच्छी है; उत्तर-पश्चिम भी शुभ है।

सोफ़े जैसा भारी फ़र्नीचर दक्षिण और पश्चिम की दीवारों के साथ रखें, ताकि परिवार और मेज़बान उत्तर या पूर्व की ओर मुख करके बैठें। कमरे का उत्तर-पूर्व कोना हल्का और खुला रखें; वहाँ फव्वारा या मछलीघर रखा जा सकता है। टीवी दक्षिण-पूर्व में रखें। कमरा रोशन रखें, सफ़ेद, क्रीम या हल्के हरे जैसे हल्के रंगों में, और अव्यवस्था से मुक्त।', ''),
(39, 'अतिथि कक्ष घर के उत्तर-पश्चिम में सबसे अच्छा है, जो वायु की दिशा है: वहाँ अतिथि आराम से रहते हैं पर बहुत लंबे समय तक नहीं रुकते। उत्तर-पूर्व भी अतिथि कक्ष के लिए स्वीकार्य है।

अतिथियों को दक्षिण-पश्चिम का कमरा न दें, जो परिवार के मुखिया का है; वहाँ सोने वाला अतिथि घर पर हावी होने लगता है। पलंग कमरे के दक्षिण या पश्चिम में रखें, सिर दक्षिण या पूर्व की ओर। कमरा सादा, हवादार और साफ़ रखें।', ''),
(40, 'बच्चों का कमरा घर के पश्चिम या उत्तर-पश्चिम में सबसे अच्छा है; छोटे बच्चों के लिए पूर्व और उत्तर भी उपयुक्त हैं। बच्चों के लिए दक्षिण-पश्चिम से बचें, जो उन्हें हावी बनाता है, और दक्षिण-पूर्व से, जो उन्हें चंचल और क्रोधी बनाता है।

पलंग कमरे के दक्षिण या पश्चिम भाग में रखें, सिर पूर्व या दक्षिण की ओर। पढ़ाई की मेज़ ऐसी हो कि बच्चे का मुख पूर्व या उत्तर की ओर रहे। हल्के हरे, हल्के नीले या क्रीम जैसे हल्के, प्रसन्न रंगों का उपयोग करें, और खिलौने व किताबें कमरे के दक्षिण या पश्चिम में रखें।', ''),
(41, 'ऐसा भूखंड चुनें जो वर्गाकार या आयताकार हो और जिसकी भुजाएँ चारों दिशाओं की ओर हों। उत्तर और पूर्व में सड़क वाला भूखंड शुभ है; भूमि का ढलान उत्तर या पूर्व की ओर हो और वह दक्षिण और पश्चिम में ऊँची हो।

कटे कोने वाले, त्रिकोणीय या अनियमित भूखंड से बचें, और उससे भी जिस पर कोई सड़क आकर समाप्त हो, जिसके बगल में मंदिर, अस्पताल या श्मशान हो, जिसके उत्तर या पूर्व में बड़ा पेड़ या ऊँचा भवन हो, या जिसके दक्षिण या पश्चिम की ओर नदी या नहर बहती हो। खरीदने से पहले मिट्टी, भूमि का इतिहास और पिछले स्वामियों का भाग्य जाँच लें।', 'भूखंड खरीदने से पहले जाँचने योग्य बातें'),
(42, 'प्लॉटों के लेआउट में जो सड़कें किसी भूखंड पर आकर समाप्त होती हैं या सीधे उससे टकराती हैं, वे वीथि शूल बनाती हैं। नई कॉलोनी में भूखंड चुनते समय उसके आसपास की सड़कें देखें।

शुभ: जिस भूखंड के उत्तर-पूर्वी भाग से उत्तर की सड़क (उत्तर-ईशान) या पूर्व की सड़क (पूर्व-ईशान) टकराए; जिसके दक्षिण-पूर्वी भाग से दक्षिण की सड़क (दक्षिण-आग्नेय), या उत्तर-पश्चिमी भाग से पश्चिम की सड़क (पश्चिम-वायव्य) टकराए।

अशुभ: जिस भूखंड के दक्षिण-पूर्वी भाग से पूर्व की सड़क (पूर्व-आग्नेय), उत्तर-पश्चिमी भाग से उत्तर की सड़क (उत्तर-वायव्य), या दक्षिण-पश्चिमी भाग से दक्षिण या पश्चिम की सड़क (दक्षिण-नैऋत्य, पश्चिम-नैऋत्य) टकराए। ऐसे भूखंडों से बचें, या वीथि शूल की समस्या के समाधान में बताए उपायों से उन्हें सुधारें।', ''),
(43, 'अशुभ वीथि शूल का प्रभाव घर छोड़े बिना कम किया जा सकता है:
- सड़क जिस ओर से टकराती है, वहाँ ऊँची चारदीवारी बनाएँ और उस स्थान पर द्वार न रखें।
- सड़क और घर के बीच ऊँचे पेड़ों की पंक्ति लगाएँ, या ऊँचा चबूतरा या छोटी दुकान बनाएँ, ताकि सड़क का वेग घर तक पहुँचने से पहले टूट जाए।
- सड़क जहाँ टकराती है वहाँ मुख्य द्वार न रखें; उसे उसी ओर के शुभ भाग में ले जाएँ।
- सड़क की ओर मुख करके पा-कुआ दर्पण लगाएँ, या वास्तु पिरामिड या गणेश जी की मूर्ति रखें।
- यदि शूल दक्षिण-पश्चिम में हो, तो भूखंड का वह भाग सड़क से ऊँचा और भारी रखें।', ''),
(44, 'भूखंड या घर के हर कोने का अपना तत्व और देवता है; कटा, बढ़ा, ऊँचा या नीचा कोना परिवार पर उसके प्रभाव को बदल देता है।', ''),
(45, 'उत्तर-पूर्व (ईशान), जल तत्व और ईश्वर का कोना: ज्ञान, स्वास्थ्य, उन्नति और पुत्रों का कोना। इसे खुला, नीचा, हल्का और साफ़ रखें; कुआँ, भूमिगत टंकी, पूजा कक्ष या खुली जगह यहाँ हो। बढ़ा हुआ उत्तर-पूर्व समृद्धि और यश देता है। कटा, ऊँचा या भारी उत्तर-पूर्व, या उसमें शौचालय, रसोई या सीढ़ी, रोग, हानि और संतान को कष्ट देते हैं।', ''),
(46, 'उत्तर-पश्चिम (वायव्य), वायु तत्व और वायु देवता का कोना: गति, मित्रता, दूसरों के सहयोग और पुत्रियों का कोना। यहाँ अतिथि कक्ष, तैयार माल का भंडार, वाहन और शौचालय उपयुक्त हैं। यह दक्षिण-पश्चिम से थोड़ा नीचा पर उत्तर-पूर्व से ऊँचा हो। बढ़ा हुआ या नीचा उत्तर-पश्चिम अशांति, शत्रुता और कानूनी परेशानी लाता है; कटा उत्तर-पश्चिम मित्रों का सहयोग छीन लेता है।', ''),
(47, 'दक्षिण-पश्चिम (नैऋत्य), पृथ्वी तत्व का कोना: स्थिरता, शक्ति और परिवार के मुखिया का कोना। यह भूखंड और घर का सबसे ऊँचा और भारी भाग हो; मुख्य शयन कक्ष, सीढ़ी और छत की पानी की टंकी यहाँ उपयुक्त हैं। नीचा, बढ़ा हुआ या कटा दक्षिण-पश्चिम, या उसमें कुआँ, गड्ढा या मुख्य द्वार, परिवार के मुखिया को धन-हानि, रोग, दुर्घटना और अस्थिरता देते हैं।', ''),
(48, 'दक्षिण-पूर्व (आग्नेय), अग्नि तत्व और अग्नि देवता का कोना: ऊर्जा, स्वास्थ्य और घर की स्त्रियों का कोना। यहाँ रसोई, बिजली के उपकरण और जनरेटर उपयुक्त हैं। यह उत्तर-पूर्व और उत्तर-पश्चिम से ऊँचा पर दक्षिण-पश्चिम से नीचा हो। बढ़ा हुआ या नीचा दक्षिण-पूर्व, या उसमें जल, अग्नि भय, झगड़े, कर्ज़, कानूनी परेशानी और स्त्रियों को रोग देते हैं।', ''),
(49, 'वीथि शूल वह सड़क या गली है जो सीधे किसी भूखंड की ओर आकर वहीं समाप्त होती है और भाले की तरह उससे टकराती है। इसका प्रभाव इस पर निर्भर है कि वह कहाँ टकराती है: आठ संभावित शूलों में चार शुभ और चार अशुभ हैं। हर एक को देखने के लिए Next और Prev का उपयोग करें।', ''),
(50, 'उत्तर-ईशान: उत्तर से आती सड़क जो भूखंड के उत्तर-पूर्वी भाग से टकराए। बहुत शुभ: यह धन, नाम, यश और सुख देती है, विशेषकर घर की स्त्रियों को।', ''),
(51, 'पूर्व-ईशान: पूर्व से आती सड़क जो भूखंड के उत्तर-पूर्वी भाग से टकराए। बहुत शुभ: यह घर के पुरुषों को समृद्धि, अच्छा स्वास्थ्य, उन्नति और सफलता देती है।', ''),
(52, 'पूर्व-आग्नेय: पूर्व से आती सड़क जो भूखंड के दक्षिण-पूर्वी भाग से टकराए। अशुभ: यह अग्नि दुर्घटना, चोरी, झगड़े और कानूनी परेशानी लाती है, और घर की स्त्रियों को तनाव देती है।', ''),
(53, 'दक्षिण-आग्नेय: दक्षिण से आती सड़क जो भूखंड के दक्षिण-पूर्वी भाग से टकराए। शुभ: यह धन और शांति देती है, और स्त्रियों द्वारा चलाए जाने वाले व्यवसाय के लिए उपयुक्त है।', ''),
(54, 'दक्षिण-नैऋत्य: दक्षिण से आती सड़क जो भूखंड के दक्षिण-पश्चिमी भाग से टकराए। अशुभ: यह रोग, धन-हानि और परेशानी लाती है, विशेषकर घर की स्त्रियों को।', ''),
(55, 'पश्चिम-नैऋत्य: पश्चिम से आती सड़क जो भूखंड के दक्षिण-पश्चिमी भाग से टकराए। बहुत अशुभ: यह परिवार के मुखिया को दुर्घटना, लंबे रोग, कर्ज़ और अपयश देती है।', ''),
(56, 'पश्चिम-वायव्य: पश्चिम से आती सड़क जो भूखंड के उत्तर-पश्चिमी भाग से टकराए। शुभ: यह धन, राजनीतिक शक्ति और व्यवसाय में सफलता देती है, विशेषकर पुरुषों को।', ''),
(57, 'उत्तर-वायव्य: उत्तर से आती सड़क जो भूखंड के उत्तर-पश्चिमी भाग से टकराए। अशुभ: यह बेचैनी, शत्रुता, चोरी और कानूनी परेशानी लाती है, और घर की स्त्रियों को कष्ट देती है।', ''),
(59, 'शुभ। दक्षिण से उत्तर की ओर ढलान वाला भूखंड सर्वांगीण उन्नति, धन और अच्छा स्वास्थ्य देता है। वर्षा का जल उत्तर की ओर, कुबेर की दिशा में, बहकर निकलता है।', 'दक्षिण में ऊँची, उत्तर की ओर नीची'),
(60, 'शुभ। पश्चिम से पूर्व की ओर ढलान वाला भूखंड घर के पुरुषों को समृद्धि, अच्छा स्वास्थ्य और नाम-यश देता है; इसे सुबह की पूरी धूप मिलती है।', 'पश्चिम में ऊँची, पूर्व की ओर नीची'),
(61, 'सर्वोत्तम। दक्षिण-पश्चिम से उत्तर-पूर्व की ओर ढलान वाला भूखंड धन, शांति, सुख और हर क्षेत्र में सफलता देता है। यह किसी भी भवन के लिए आदर्श ढलान है।', 'दक्षिण-पश्चिम में ऊँची, उत्तर-पूर्व की ओर नीची'),
(62, 'अशुभ। उत्तर से दक्षिण की ओर ढलान वाला भूखंड धन-हानि, रोग और चिंताएँ लाता है, विशेषकर घर की स्त्रियों के लिए।', 'उत्तर में ऊँची, दक्षिण की ओर नीची'),
(63, 'गलत ढलान को निर्माण से पहले सुधारा जा सकता है: दक्षिण, पश्चिम और दक्षिण-पश्चिम भागों को मिट्टी डालकर ऊँचा करें ताकि भूखंड का ढलान उत्तर, पूर्व या उत्तर-पूर्व की ओर हो जाए। जहाँ भूमि समतल न की जा सके, वहाँ घर और परिसर के फ़र्श दक्षिण और पश्चिम में ऊँचे रखें, भारी कमरे वहीं बनाएँ, और वर्षा का जल उत्तर या पूर्व से बाहर निकलने दें। छत का पानी भी उत्तर-पूर्व की ओर बहकर निकले।', 'गलत ढलान को सुधारना'),
(64, 'अशुभ। पूर्व से पश्चिम की ओर ढलान वाला भूखंड परिवार के पुरुषों को धन-हानि, अपयश और परेशानी देता है।', 'पूर्व में ऊँची, पश्चिम की ओर नीची'),
(65, 'सबसे अशुभ। उत्तर-पूर्व से दक्षिण-पश्चिम की ओर ढलान वाला भूखंड परिवार के मुखिया को भारी हानि, लंबे रोग, दुर्घटना और अस्थिरता देता है। जब तक ढलान सुधारा न जा सके, ऐसा भूखंड न लें।', 'उत्तर-पूर्व में ऊँची, दक्षिण-पश्चिम की ओर नीची'),
(66, 'अशुभ। दक्षिण-पूर्व की ओर ढलान वाला भूखंड अग्नि भय, झगड़े और कर्ज़ लाता है; उत्तर-पश्चिम की ओर ढलान वाला भूखंड अशांति, शत्रुता और कानूनी परेशानी लाता है। नीचे वाले कोने को ऊँचा करें ताकि ढलान उत्तर-पूर्व की ओर हो जाए।', 'दक्षिण-पूर्व या उत्तर-पश्चिम की ओर नीची'),
(71, 'अध्ययन कक्ष पश्चिम में बनाएँ, जो स्थिर अध्ययन में सहायक है, या उत्तर-पूर्व के पास उत्तर या पूर्व में, जो स्मरण शक्ति और समझ बढ़ाता है। दक्षिण-पूर्व से बचें, जहाँ अग्नि तत्व मन को चंचल करता है, और अध्ययन कक्ष सीढ़ी के नीचे या शौचालय के बगल में न बनाएँ। किताबें दक्षिण या पश्चिम की दीवारों के साथ अलमारियों में रखें।', ''),
(72, 'अध्ययन की मेज़ ऐसे रखें कि विद्यार्थी का मुख पूर्व या उत्तर की ओर हो; पूर्व की ओर मुख स्मरण शक्ति तेज़ करता है और उत्तर की ओर मुख नए विचार लाता है। द्वार की ओर पीठ करके या बिना खिड़की वाली दीवार की ओर मुख करके न बैठें। मेज़ वर्गाकार या आयताकार हो और बीम के नीचे न हो। टेबल लैंप मेज़ के दक्षिण-पूर्व कोने पर रखें।', '');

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
INSERT INTO DrP (Drcn, mg, k1, k2, bd1, bd2, bd3, bd4, cr, dr, dr2, pr, gr, sr, sr2, t1, t2, t3, t4) VALUES
('East', 10, 6, 6, 4, 6, 6, 6, 8, 8, 10, 9, 7, 10, 5, 4, 4, 4, 4),
('West', 6, 4, 4, 7, 10, 10, 10, 10, 10, 6, 5, 7, 8, 6, 8, 8, 8, 8),
('North', 10, 3, 3, 5, 6, 6, 6, 8, 7, 10, 9, 8, 9, 10, 4, 4, 4, 4),
('South', 3, 5, 5, 8, 9, 9, 9, 5, 5, 4, 0, 4, 4, 8, 7, 7, 7, 7),
('NorthEast', 10, 1, 1, 1, 2, 2, 2, 4, 4, 9, 10, 5, 10, 0, 1, 1, 1, 1),
('NorthWest', 5, 8, 8, 5, 8, 8, 8, 9, 7, 8, 4, 10, 6, 4, 10, 10, 10, 10),
('SouthEast', 4, 10, 10, 2, 3, 3, 3, 3, 6, 5, 2, 4, 3, 3, 6, 6, 6, 6),
('SouthWest', 1, 2, 2, 10, 8, 8, 8, 4, 3, 3, 2, 2, 5, 9, 2, 2, 2, 2);
INSERT INTO Rmdy (ID, EastRmdy, WestRmdy, NorthRmdy, SouthRmdy, NorthEastRmdy, NorthWestRmdy, SouthEastRmdy, SouthWestRmdy) VALUES
(1, 'Good placement: keep the gate clean and well lit.',
 'Hang a brass Vaastu pyramid above the gate and keep the threshold raised.',
 'Good placement: keep the way to the gate free of obstacles.',
 'Fix a copper Vaastu strip on the threshold and hang a picture of Hanuman facing the gate.',
 'Good placement: keep the north-east corner open and clean.',
 'Hang a metal wind chime at the gate and paint the door white or cream.',
 'Fix a red threshold strip and place a Ganesha image on both sides above the door.',
 'Fix a lead strip under the threshold and place a Panchmukhi Hanuman above the door.'),
(2, 'Cook facing east and keep the stove in the south-east corner of the room.',
 'Keep the stove in the south-east part of the room and cook facing east.',
 'Keep a red bulb lit in the south-east and move the stove away from the north wall.',
 'Keep the stove in the south-east corner and the water pots in the north-east.',
 'Move the stove to the south-east of the room, keep fire out of the north-east and paint the walls yellow.',
 'Acceptable: keep the stove on the south-east side and store the grain in the south-west.',
 'Ideal place: cook facing east.',
 'Keep the gas cylinder away from the south-west corner and paint the walls light yellow or orange.'),
(4, 'Sleep with the head to the south and paint the walls light green or blue.',
 'Sleep with the head to the south or west and keep heavy cupboards on the south-west wall.',
 'Move the bed to the south-west of the room and sleep with the head to the south.',
 'Keep the bed in the south-west of the room with the head to the south.',
 'Move the master bed room if you can; keep the bed in the south-west and a crystal in the north-east.',
 'Sleep with the head to the south and keep heavy furniture on the south-west wall.',
 'Use light blue or green, avoid red, and sleep with the head to the east or south.',
 'Ideal for the head of the family: sleep with the head to the south.'),
(5, 'Suits the young: sleep with the head to the east and keep the room light.',
 'Good placement: sleep with the head to the south or west.',
 'Sleep with the head to the south and keep heavy furniture off the north wall.',
 'Sleep with the head to the south and keep the windows on the north or east.',
 'Use it only for guests or children, keep it light and plant a tulsi outside.',
 'Good for guests and grown children: sleep with the head to the west.',
 'Avoid red and mirrors; keep the bed in the south-west of the room.',
 'Suits the elders: sleep with the head to the south, heavy cupboards on the south-west wall.'),
(8, 'Let the children study facing east and sleep with the head to the east.',
 'Ideal place: keep the study table by the east wall.',
 'Keep the study table in the north-east and paint the walls light green.',
 'Sleep with the head to the south and face east or north at the study table.',
 'Keep the room light and tidy; keep the bed in the south-west of the room.',
 'Good placement: keep the bed on the south-west side and study facing east.',
 'Avoid red; keep the bed in the south-west and a picture of Saraswati on the east wall.',
 'Keep the bed in the south-west of the room and the books in the north-east.'),
(9, 'Eat facing east; keep the table square or rectangular.',
 'Ideal place: eat facing east or west.',
 'Eat facing east or north and keep the table away from the door.',
 'Face east or north while eating, never south.',
 'Keep the north-east light: use a light table and eat facing east.',
 'Good placement: keep a bowl of fruit on the table and eat facing east.',
 'Keep the table away from the stove and eat facing east or north.',
 'Keep a heavy table in the south-west of the room and eat facing east.'),
(10, 'Ideal: keep the seats along the south and west walls.',
 'Keep the heavy sofas on the south and west walls and the north-east corner open.',
 'Ideal: keep the seats along the south and west walls.',
 'Seat the family facing north or east and keep an aquarium in the north-east.',
 'Good placement: keep the room light and uncluttered.',
 'Keep the heavy furniture in the south-west and hang a wind chime in the north-west.',
 'Keep the TV or a lamp in the south-east and the sofas in the south-west.',
 'Keep the owner''s seat in the south-west facing north or east; no fountain here.'),
(11, 'Keep the idols facing west, so that you pray facing east.',
 'Keep the idols on the west wall facing east and the floor below clean.',
 'Keep the idols facing south, so that you pray facing north.',
 'The south is not fit for worship: move the altar to the north-east of the house.',
 'Ideal place: pray facing east or north.',
 'Move the altar to the north-east corner of the room and pray facing east.',
 'Keep a lamp lit in the south-east and pray facing east.',
 'Keep the idols small and low on the west side and pray facing east.'),
(12, 'Keep the bed in the south-west of the room with the head to the south.',
 'Keep the bed with the head to the south or west.',
 'Keep the guest bed in the south-west of the room and the windows on the north.',
 'Keep the room tidy and sleep with the head to the south.',
 'Keep the room light and for short stays only; the bed in the south-west.',
 'Ideal place for guests.',
 'Avoid red furnishings; keep the bed with the head to the south.',
 'The south-west belongs to the owner: give it to guests only for short visits.'),
(13, 'Ideal: study facing east.',
 'Study facing east or north; keep the books on the south or west wall.',
 'Study facing north and keep a green plant on the table.',
 'Never study facing south: turn the table to face east or north.',
 'Ideal: study facing east or north.',
 'Keep the table in the south-west of the room and study facing east.',
 'Study facing east and keep a picture of Saraswati in the north-east.',
 'Study facing north or east with a solid wall behind you.'),
(14, 'Keep the safe on the south wall, opening to the north.',
 'Keep the safe on the south or west wall, opening to the north.',
 'Ideal: the direction of Kubera; keep the safe opening to the north.',
 'Keep the safe against the south wall, opening to the north.',
 'Never keep the safe in the north-east: move it to the south-west, opening to the north.',
 'Keep the safe on the south-west wall, opening to the north, and keep it locked.',
 'Move the safe away from fire to the south-west of the room, opening to the north.',
 'Keep the safe on the south-west wall, opening to the north.'),
(15, 'Keep the toilet door shut and a bowl of sea salt inside.',
 'Good placement: keep the seat on a north-south line.',
 'Keep a bowl of sea salt inside, change it every week and keep the door shut.',
 'Keep the seat on a north-south line and the toilet dry and clean.',
 'A toilet in the north-east is a serious defect: keep the door shut, fix a copper strip and keep a bowl of sea salt.',
 'Ideal place for a toilet.',
 'Keep an exhaust fan running and a bowl of sea salt inside.',
 'Fix a lead strip on the threshold, keep the door shut and keep a bowl of sea salt inside.');
INSERT INTO RmdyH (ID, EastRmdy, WestRmdy, NorthRmdy, SouthRmdy, NorthEastRmdy, NorthWestRmdy, SouthEastRmdy, SouthWestRmdy) VALUES
(1, 'अच्छी स्थिति: द्वार को साफ़ और रोशन रखें।',
 'द्वार के ऊपर पीतल का वास्तु पिरामिड लगाएँ और देहली ऊँची रखें।',
 'अच्छी स्थिति: द्वार तक का रास्ता बाधाओं से मुक्त रखें।',
 'देहली पर ताँबे की वास्तु पट्टी लगाएँ और द्वार की ओर मुख किए हनुमान जी का चित्र लगाएँ।',
 'अच्छी स्थिति: ईशान कोण खुला और साफ़ रखें।',
 'द्वार पर धातु की विंड चाइम लगाएँ और दरवाज़े को सफ़ेद या क्रीम रंग से रंगें।',
 'लाल देहली पट्टी लगाएँ और दरवाज़े के ऊपर दोनों ओर गणेश जी की प्रतिमा लगाएँ।',
 'देहली के नीचे सीसे की पट्टी लगाएँ और दरवाज़े के ऊपर पंचमुखी हनुमान लगाएँ।'),
(2, 'पूर्व की ओर मुख करके खाना पकाएँ और चूल्हा कमरे के आग्नेय कोण में रखें।',
 'चूल्हा कमरे के आग्नेय भाग में रखें और पूर्व की ओर मुख करके पकाएँ।',
 'आग्नेय कोण में लाल बल्ब जलाए रखें और चूल्हे को उत्तर की दीवार से हटाएँ।',
 'चूल्हा आग्नेय कोण में और पानी के बर्तन ईशान कोण में रखें।',
 'चूल्हा कमरे के आग्नेय में ले जाएँ, ईशान में आग न रखें और दीवारें पीली करें।',
 'ठीक है: चूल्हा आग्नेय की ओर और अनाज नैऋत्य में रखें।',
 'आदर्श स्थान: पूर्व की ओर मुख करके पकाएँ।',
 'गैस सिलेंडर नैऋत्य कोण से दूर रखें और दीवारें हल्के पीले या नारंगी रंग की करें।'),
(4, 'सिर दक्षिण की ओर करके सोएँ और दीवारें हल्की हरी या नीली रखें।',
 'सिर दक्षिण या पश्चिम की ओर करके सोएँ और भारी अलमारियाँ नैऋत्य की दीवार पर रखें।',
 'पलंग कमरे के नैऋत्य में ले जाएँ और सिर दक्षिण की ओर करके सोएँ।',
 'पलंग कमरे के नैऋत्य में रखें, सिर दक्षिण की ओर।',
 'हो सके तो मुख्य शयन कक्ष बदलें; पलंग नैऋत्य में और ईशान में क्रिस्टल रखें।',
 'सिर दक्षिण की ओर करके सोएँ और भारी फ़र्नीचर नैऋत्य की दीवार पर रखें।',
 'हल्का नीला या हरा रंग करें, लाल से बचें और सिर पूर्व या दक्षिण की ओर करके सोएँ।',
 'परिवार के मुखिया के लिए आदर्श: सिर दक्षिण की ओर करके सोएँ।'),
(5, 'युवाओं के लिए उपयुक्त: सिर पूर्व की ओर करके सोएँ और कमरा हल्का रखें।',
 'अच्छी स्थिति: सिर दक्षिण या पश्चिम की ओर करके सोएँ।',
 'सिर दक्षिण की ओर करके सोएँ और उत्तर की दीवार पर भारी फ़र्नीचर न रखें।',
 'सिर दक्षिण की ओर करके सोएँ और खिड़कियाँ उत्तर या पूर्व में रखें।',
 'इसे केवल अतिथियों या बच्चों के लिए रखें, हल्का रखें और बाहर तुलसी लगाएँ।',
 'अतिथियों और बड़े बच्चों के लिए अच्छा: सिर पश्चिम की ओर करके सोएँ।',
 'लाल रंग और दर्पण से बचें; पलंग कमरे के नैऋत्य में रखें।',
 'बड़ों के लिए उपयुक्त: सिर दक्षिण की ओर, भारी अलमारियाँ नैऋत्य की दीवार पर।'),
(8, 'बच्चे पूर्व की ओर मुख करके पढ़ें और सिर पूर्व की ओर करके सोएँ।',
 'आदर्श स्थान: पढ़ने की मेज़ पूर्व की दीवार के पास रखें।',
 'पढ़ने की मेज़ ईशान में रखें और दीवारें हल्की हरी करें।',
 'सिर दक्षिण की ओर करके सोएँ और पढ़ते समय मुख पूर्व या उत्तर की ओर रखें।',
 'कमरा हल्का और साफ़ रखें; पलंग कमरे के नैऋत्य में रखें।',
 'अच्छी स्थिति: पलंग नैऋत्य की ओर रखें और पूर्व की ओर मुख करके पढ़ें।',
 'लाल रंग से बचें; पलंग नैऋत्य में और पूर्व की दीवार पर सरस्वती का चित्र रखें।',
 'पलंग कमरे के नैऋत्य में और किताबें ईशान में रखें।'),
(9, 'पूर्व की ओर मुख करके भोजन करें; मेज़ वर्गाकार या आयताकार रखें।',
 'आदर्श स्थान: पूर्व या पश्चिम की ओर मुख करके भोजन करें।',
 'पूर्व या उत्तर की ओर मुख करके भोजन करें और मेज़ दरवाज़े से दूर रखें।',
 'भोजन करते समय मुख पूर्व या उत्तर की ओर रखें, दक्षिण की ओर कभी नहीं।',
 'ईशान को हल्का रखें: हल्की मेज़ रखें और पूर्व की ओर मुख करके भोजन करें।',
 'अच्छी स्थिति: मेज़ पर फलों की टोकरी रखें और पूर्व की ओर मुख करके भोजन करें।',
 'मेज़ चूल्हे से दूर रखें और पूर्व या उत्तर की ओर मुख करके भोजन करें।',
 'भारी मेज़ कमरे के नैऋत्य में रखें और पूर्व की ओर मुख करके भोजन करें।'),
(10, 'आदर्श: बैठने की व्यवस्था दक्षिण और पश्चिम की दीवारों के साथ रखें।',
 'भारी सोफ़े दक्षिण और पश्चिम की दीवारों पर रखें और ईशान कोण खुला रखें।',
 'आदर्श: बैठने की व्यवस्था दक्षिण और पश्चिम की दीवारों के साथ रखें।',
 'परिवार उत्तर या पूर्व की ओर मुख करके बैठे और ईशान में मछलीघर रखें।',
 'अच्छी स्थिति: कमरा हल्का और खुला रखें।',
 'भारी फ़र्नीचर नैऋत्य में रखें और वायव्य में विंड चाइम लगाएँ।',
 'टीवी या लैंप आग्नेय में और सोफ़े नैऋत्य में रखें।',
 'मालिक की बैठक नैऋत्य में उत्तर या पूर्व मुखी रखें; यहाँ फव्वारा न रखें।'),
(11, 'मूर्तियाँ पश्चिम मुखी रखें ताकि आप पूर्व की ओर मुख करके पूजा करें।',
 'मूर्तियाँ पश्चिम की दीवार पर पूर्व मुखी रखें और नीचे का फ़र्श साफ़ रखें।',
 'मूर्तियाँ दक्षिण मुखी रखें ताकि आप उत्तर की ओर मुख करके पूजा करें।',
 'दक्षिण पूजा के योग्य नहीं है: पूजा स्थान घर के ईशान में ले जाएँ।',
 'आदर्श स्थान: पूर्व या उत्तर की ओर मुख करके पूजा करें।',
 'पूजा स्थान कमरे के ईशान कोण में ले जाएँ और पूर्व की ओर मुख करके पूजा करें।',
 'आग्नेय में दीपक जलाए रखें और पूर्व की ओर मुख करके पूजा करें।',
 'मूर्तियाँ छोटी और नीची पश्चिम की ओर रखें और पूर्व की ओर मुख करके पूजा करें।'),
(12, 'पलंग कमरे के नैऋत्य में रखें, सिर दक्षिण की ओर।',
 'पलंग ऐसे रखें कि सिर दक्षिण या पश्चिम की ओर हो।',
 'अतिथि का पलंग कमरे के नैऋत्य में और खिड़कियाँ उत्तर में रखें।',
 'कमरा साफ़-सुथरा रखें और सिर दक्षिण की ओर करके सोएँ।',
 'कमरा हल्का रखें और केवल थोड़े समय के लिए दें; पलंग नैऋत्य में रखें।',
 'अतिथियों के लिए आदर्श स्थान।',
 'लाल रंग की सजावट से बचें; पलंग सिर दक्षिण की ओर करके रखें।',
 'नैऋत्य मालिक का है: अतिथियों को यह कमरा केवल थोड़े समय के लिए दें।'),
(13, 'आदर्श: पूर्व की ओर मुख करके पढ़ें।',
 'पूर्व या उत्तर की ओर मुख करके पढ़ें; किताबें दक्षिण या पश्चिम की दीवार पर रखें।',
 'उत्तर की ओर मुख करके पढ़ें और मेज़ पर एक हरा पौधा रखें।',
 'दक्षिण की ओर मुख करके कभी न पढ़ें: मेज़ घुमाकर मुख पूर्व या उत्तर की ओर करें।',
 'आदर्श: पूर्व या उत्तर की ओर मुख करके पढ़ें।',
 'मेज़ कमरे के नैऋत्य में रखें और पूर्व की ओर मुख करके पढ़ें।',
 'पूर्व की ओर मुख करके पढ़ें और ईशान में सरस्वती का चित्र रखें।',
 'उत्तर या पूर्व की ओर मुख करके पढ़ें, पीछे ठोस दीवार हो।'),
(14, 'तिजोरी दक्षिण की दीवार पर रखें, जो उत्तर की ओर खुले।',
 'तिजोरी दक्षिण या पश्चिम की दीवार पर रखें, जो उत्तर की ओर खुले।',
 'आदर्श: कुबेर की दिशा; तिजोरी उत्तर की ओर खुले।',
 'तिजोरी दक्षिण की दीवार से सटाकर रखें, जो उत्तर की ओर खुले।',
 'तिजोरी ईशान में कभी न रखें: इसे नैऋत्य में ले जाएँ, जो उत्तर की ओर खुले।',
 'तिजोरी नैऋत्य की दीवार पर रखें, जो उत्तर की ओर खुले, और उसे बंद रखें।',
 'तिजोरी को आग से दूर कमरे के नैऋत्य में ले जाएँ, जो उत्तर की ओर खुले।',
 'तिजोरी नैऋत्य की दीवार पर रखें, जो उत्तर की ओर खुले।'),
(15, 'शौचालय का दरवाज़ा बंद रखें और अंदर समुद्री नमक का कटोरा रखें।',
 'अच्छी स्थिति: सीट उत्तर-दक्षिण रेखा में रखें।',
 'अंदर समुद्री नमक का कटोरा रखें, उसे हर सप्ताह बदलें और दरवाज़ा बंद रखें।',
 'सीट उत्तर-दक्षिण रेखा में रखें और शौचालय सूखा व साफ़ रखें।',
 'ईशान में शौचालय गंभीर दोष है: दरवाज़ा बंद रखें, ताँबे की पट्टी लगाएँ और समुद्री नमक का कटोरा रखें।',
 'शौचालय के लिए आदर्श स्थान।',
 'एग्ज़ॉस्ट फ़ैन चलाए रखें और अंदर समुद्री नमक का कटोरा रखें।',
 'देहली पर सीसे की पट्टी लगाएँ, दरवाज़ा बंद रखें और अंदर समुद्री नमक का कटोरा रखें।');
-- Kitchen 2, bed rooms 3 and 4, and toilets 2 to 4 take the remedies of the room of their kind.
INSERT INTO Rmdy SELECT 3, EastRmdy, WestRmdy, NorthRmdy, SouthRmdy, NorthEastRmdy, NorthWestRmdy, SouthEastRmdy, SouthWestRmdy FROM Rmdy WHERE ID = 2;
INSERT INTO Rmdy SELECT n.ID, EastRmdy, WestRmdy, NorthRmdy, SouthRmdy, NorthEastRmdy, NorthWestRmdy, SouthEastRmdy, SouthWestRmdy FROM Rmdy, (SELECT 6 AS ID UNION SELECT 7) AS n WHERE Rmdy.ID = 5;
INSERT INTO Rmdy SELECT n.ID, EastRmdy, WestRmdy, NorthRmdy, SouthRmdy, NorthEastRmdy, NorthWestRmdy, SouthEastRmdy, SouthWestRmdy FROM Rmdy, (SELECT 16 AS ID UNION SELECT 17 UNION SELECT 18) AS n WHERE Rmdy.ID = 15;
INSERT INTO RmdyH SELECT 3, EastRmdy, WestRmdy, NorthRmdy, SouthRmdy, NorthEastRmdy, NorthWestRmdy, SouthEastRmdy, SouthWestRmdy FROM RmdyH WHERE ID = 2;
INSERT INTO RmdyH SELECT n.ID, EastRmdy, WestRmdy, NorthRmdy, SouthRmdy, NorthEastRmdy, NorthWestRmdy, SouthEastRmdy, SouthWestRmdy FROM RmdyH, (SELECT 6 AS ID UNION SELECT 7) AS n WHERE RmdyH.ID = 5;
INSERT INTO RmdyH SELECT n.ID, EastRmdy, WestRmdy, NorthRmdy, SouthRmdy, NorthEastRmdy, NorthWestRmdy, SouthEastRmdy, SouthWestRmdy FROM RmdyH, (SELECT 16 AS ID UNION SELECT 17 UNION SELECT 18) AS n WHERE RmdyH.ID = 15;
INSERT INTO OtrRmdy (ID, HData, EData, stts) VALUES
(1, 'घर का मध्य भाग (ब्रह्मस्थान) खुला, साफ़ और भारी फ़र्नीचर से मुक्त रखें।', 'Keep the centre of the house (Brahmasthan) open, clean and free of heavy furniture.', 0),
(2, 'घर का ईशान हल्का और साफ़ रखें; वहाँ पानी का पात्र या तुलसी का पौधा रखें।', 'Keep the north-east of the house light and clean, with a pot of water or a tulsi plant.', 0),
(3, 'टपकते नल और टूटी चीज़ें तुरंत ठीक करवाएँ।', 'Mend leaking taps and broken things at once.', 0),
(4, 'हर शाम प्रवेश द्वार पर दीपक जलाएँ और द्वार के आगे सामान न रखें।', 'Light a lamp at the entrance every evening and keep the entrance clear.', 0),
(5, 'उत्तर की ओर सिर करके न सोएँ।', 'Do not sleep with the head to the north.', 0);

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
