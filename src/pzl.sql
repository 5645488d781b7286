-- StarWord's database: the tables of pzl_DataSet, the qryPuzzleNames view and the seed data.
-- The build runs this file through sqlite3 to make pzl.db beside the program when none is there.
CREATE TABLE sysAuthorization (ID INTEGER PRIMARY KEY AUTOINCREMENT, serno VARCHAR(50));
CREATE TABLE tblDictionary_4 (Word VARCHAR(4) NOT NULL PRIMARY KEY);
CREATE TABLE tblDictionary_5 (Word VARCHAR(5) NOT NULL PRIMARY KEY);
CREATE TABLE tblPuzzles (PuzzleID INTEGER PRIMARY KEY AUTOINCREMENT,
  txt1 VARCHAR(1), txt2 VARCHAR(1), txt3 VARCHAR(1), txt4 VARCHAR(1), txt5 VARCHAR(1), txt6 VARCHAR(1), txt7 VARCHAR(1),
  txt8 VARCHAR(1), txt9 VARCHAR(1), txt10 VARCHAR(1), txt11 VARCHAR(1), txt12 VARCHAR(1), txt13 VARCHAR(1),
  FourLtrWords TEXT, FiveLtrWords TEXT, FourLtrCount INTEGER, FiveLtrCount INTEGER, FourFound TEXT, FiveFound TEXT);
CREATE TABLE tblPuzzles_Saved (SavedID INTEGER PRIMARY KEY AUTOINCREMENT, PuzzledID INTEGER, FourLtrWords TEXT, FiveLtrWords TEXT);
CREATE TABLE tblHelp (HelpID INTEGER PRIMARY KEY AUTOINCREMENT, Topic VARCHAR(255), Detail TEXT);
CREATE VIEW qryPuzzleNames AS SELECT PuzzleID, 'Puzzle ' || PuzzleID AS PzlName,
  txt1, txt2, txt3, txt4, txt5, txt6, txt7, txt8, txt9, txt10, txt11, txt12, txt13,
  FourLtrCount, FiveLtrCount, FourFound, FiveFound FROM tblPuzzles;

INSERT INTO sysAuthorization (serno) VALUES ('');
INSERT INTO tblDictionary_4 (Word) VALUES ('ABLE'), ('ACID'), ('AGED'), ('ALSO'), ('AREA'), ('ARMY'), ('AWAY'), ('BABY'), ('BACK'), ('BAKE'), ('BALL'), ('BAND');
INSERT INTO tblDictionary_4 (Word) VALUES ('BANK'), ('BARN'), ('BASE'), ('BATH'), ('BEAN'), ('BEAR'), ('BEAT'), ('BIRD'), ('BITE'), ('BLUE'), ('BOAT'), ('BODY');
INSERT INTO tblDictionary_4 (Word) VALUES ('BOLD'), ('BONE'), ('BOOK'), ('BOOT'), ('BORN'), ('BOSS'), ('BOTH'), ('BOWL'), ('BURN'), ('BUSY'), ('CAKE'), ('CALL');
INSERT INTO tblDictionary_4 (Word) VALUES ('CALM'), ('CAME'), ('CAMP'), ('CARD'), ('CARE'), ('CART'), ('CASE'), ('CASH'), ('CAST'), ('CELL'), ('CHAT'), ('CHIN');
INSERT INTO tblDictionary_4 (Word) VALUES ('CITY'), ('CLAY'), ('CLUB'), ('COAL'), ('COAT'), ('CODE'), ('COLD'), ('COME'), ('COOK'), ('COOL'), ('COPE'), ('COPY');
INSERT INTO tblDictionary_4 (Word) VALUES ('CORE'), ('CORN'), ('COST'), ('CREW'), ('CROP'), ('CURE'), ('DARK'), ('DATA'), ('DATE'), ('DAWN'), ('DEAD'), ('DEAL');
INSERT INTO tblDictionary_4 (Word) VALUES ('DEAR'), ('DEBT'), ('DEEP'), ('DEER'), ('DESK'), ('DIET'), ('DIRT'), ('DISH'), ('DIVE'), ('DOES'), ('DONE'), ('DOOR');
INSERT INTO tblDictionary_4 (Word) VALUES ('DOSE'), ('DOWN'), ('DRAW'), ('DROP'), ('DRUM'), ('DUST'), ('DUTY'), ('EACH'), ('EARN'), ('EASE'), ('EAST'), ('EASY');
INSERT INTO tblDictionary_4 (Word) VALUES ('EDGE'), ('ELSE'), ('EVEN'), ('EVER'), ('FACE'), ('FACT'), ('FAIL'), ('FAIR'), ('FALL'), ('FARM'), ('FAST'), ('FATE');
INSERT INTO tblDictionary_4 (Word) VALUES ('FEAR'), ('FEED'), ('FEEL'), ('FEET'), ('FELL'), ('FELT'), ('FILE'), ('FILL'), ('FILM'), ('FIND'), ('FINE'), ('FIRE');
INSERT INTO tblDictionary_4 (Word) VALUES ('FIRM'), ('FISH'), ('FIVE'), ('FLAG'), ('FLAT'), ('FLEW'), ('FLOW'), ('FOLK'), ('FOOD'), ('FOOT'), ('FORM'), ('FORT');
INSERT INTO tblDictionary_4 (Word) VALUES ('FOUR'), ('FREE'), ('FROM'), ('FUEL'), ('FULL'), ('FUND'), ('GAIN'), ('GAME'), ('GATE'), ('GAVE'), ('GEAR'), ('GIFT');
INSERT INTO tblDictionary_4 (Word) VALUES ('GIRL'), ('GIVE'), ('GLAD'), ('GOAL'), ('GOAT'), ('GOLD'), ('GOLF'), ('GONE'), ('GOOD'), ('GRAY'), ('GREW'), ('GROW');
INSERT INTO tblDictionary_4 (Word) VALUES ('HAIR'), ('HALF'), ('HALL'), ('HAND'), ('HANG'), ('HARD'), ('HARM'), ('HATE'), ('HAVE'), ('HEAD'), ('HEAL'), ('HEAR');
INSERT INTO tblDictionary_4 (Word) VALUES ('HEAT'), ('HELD'), ('HELL'), ('HELP'), ('HERE'), ('HERO'), ('HIDE'), ('HIGH'), ('HILL'), ('HINT'), ('HIRE'), ('HOLD');
INSERT INTO tblDictionary_4 (Word) VALUES ('HOLE'), ('HOME'), ('HOPE'), ('HORN'), ('HOSE'), ('HOST'), ('HOUR'), ('HUGE'), ('HUNG'), ('HUNT'), ('IDEA'), ('INCH');
INSERT INTO tblDictionary_4 (Word) VALUES ('INTO'), ('IRON'), ('ITEM'), ('JOIN'), ('JOKE'), ('JUMP'), ('JUST'), ('KEEN'), ('KEEP'), ('KEPT'), ('KICK'), ('KIND');
INSERT INTO tblDictionary_4 (Word) VALUES ('KING'), ('KISS'), ('KNEE'), ('KNEW'), ('KNOW'), ('LACK'), ('LADY'), ('LAID'), ('LAKE'), ('LAMP'), ('LAND'), ('LANE');
INSERT INTO tblDictionary_4 (Word) VALUES ('LAST'), ('LATE'), ('LEAD'), ('LEAF'), ('LEAN'), ('LEFT'), ('LEND'), ('LESS'), ('LIFT'), ('LIKE'), ('LINE'), ('LINK');
INSERT INTO tblDictionary_4 (Word) VALUES ('LION'), ('LIST'), ('LIVE'), ('LOAD'), ('LOAN'), ('LOCK'), ('LONG'), ('LOOK'), ('LORD'), ('LOSE'), ('LOSS'), ('LOST');
INSERT INTO tblDictionary_4 (Word) VALUES ('LOUD'), ('LOVE'), ('LUCK'), ('MADE'), ('MAIL'), ('MAIN'), ('MAKE'), ('MALE'), ('MANY'), ('MARK'), ('MASS'), ('MEAL');
INSERT INTO tblDictionary_4 (Word) VALUES ('MEAN'), ('MEAT'), ('MEET'), ('MENU'), ('MILD'), ('MILE'), ('MILK'), ('MIND'), ('MINE'), ('MISS'), ('MODE'), ('MOOD');
INSERT INTO tblDictionary_4 (Word) VALUES ('MOON'), ('MORE'), ('MOST'), ('MOVE'), ('MUCH'), ('MUST'), ('NAME'), ('NAVY'), ('NEAR'), ('NEAT'), ('NECK'), ('NEED');
INSERT INTO tblDictionary_4 (Word) VALUES ('NEST'), ('NEWS'), ('NEXT'), ('NICE'), ('NINE'), ('NONE'), ('NOSE'), ('NOTE'), ('ONCE'), ('ONLY'), ('OPEN'), ('ORAL');
INSERT INTO tblDictionary_4 (Word) VALUES ('OVER'), ('PACE'), ('PACK'), ('PAGE'), ('PAID'), ('PAIN'), ('PAIR'), ('PALE'), ('PALM'), ('PARK'), ('PART'), ('PASS');
INSERT INTO tblDictionary_4 (Word) VALUES ('PAST'), ('PATH'), ('PEAK'), ('PICK'), ('PILE'), ('PINE'), ('PINK'), ('PIPE'), ('PLAN'), ('PLAY'), ('PLOT'), ('PLUS');
INSERT INTO tblDictionary_4 (Word) VALUES ('POEM'), ('POET'), ('POLE'), ('POND'), ('POOL'), ('POOR'), ('PORT'), ('POSE'), ('POST'), ('POUR'), ('PULL'), ('PURE');
INSERT INTO tblDictionary_4 (Word) VALUES ('PUSH'), ('RACE'), ('RAIL'), ('RAIN'), ('RANK'), ('RARE'), ('RATE'), ('READ'), ('REAL'), ('REAR'), ('RENT'), ('REST');
INSERT INTO tblDictionary_4 (Word) VALUES ('RICE'), ('RICH'), ('RIDE'), ('RING'), ('RISE'), ('RISK'), ('ROAD'), ('ROCK'), ('ROLE'), ('ROLL'), ('ROOF'), ('ROOM');
INSERT INTO tblDictionary_4 (Word) VALUES ('ROOT'), ('ROPE'), ('ROSE'), ('RULE'), ('RUSH'), ('SAFE'), ('SAID'), ('SAIL'), ('SALT'), ('SAME'), ('SAND'), ('SAVE');
INSERT INTO tblDictionary_4 (Word) VALUES ('SEAL'), ('SEAT'), ('SEED'), ('SEEK'), ('SEEM'), ('SEEN'), ('SELF'), ('SELL'), ('SEND'), ('SENT'), ('SHIP'), ('SHOE');
INSERT INTO tblDictionary_4 (Word) VALUES ('SHOP'), ('SHOT'), ('SHOW'), ('SHUT'), ('SICK'), ('SIDE'), ('SIGN'), ('SILK'), ('SING'), ('SINK'), ('SITE'), ('SIZE');
INSERT INTO tblDictionary_4 (Word) VALUES ('SKIN'), ('SLIP'), ('SLOW'), ('SNOW'), ('SOFT'), ('SOIL'), ('SOLD'), ('SOLE'), ('SOME'), ('SONG'), ('SOON'), ('SORT');
INSERT INTO tblDictionary_4 (Word) VALUES ('SOUL'), ('SPOT'), ('STAR'), ('STAY'), ('STEP'), ('STOP'), ('SUCH'), ('SUIT'), ('SURE'), ('SWIM'), ('TAIL'), ('TAKE');
INSERT INTO tblDictionary_4 (Word) VALUES ('TALE'), ('TALK'), ('TALL'), ('TANK'), ('TAPE'), ('TASK'), ('TEAM'), ('TEAR'), ('TELL'), ('TEND'), ('TENT'), ('TERM');
INSERT INTO tblDictionary_4 (Word) VALUES ('TEST'), ('TEXT'), ('THAN'), ('THAT'), ('THEM'), ('THEN'), ('THEY'), ('THIN'), ('THIS'), ('TIDE'), ('TILE'), ('TIME');
INSERT INTO tblDictionary_4 (Word) VALUES ('TINY'), ('TONE'), ('TOOK'), ('TOOL'), ('TORN'), ('TOUR'), ('TOWN'), ('TREE'), ('TRIP'), ('TRUE'), ('TUNE'), ('TURN');
INSERT INTO tblDictionary_4 (Word) VALUES ('TWIN'), ('TYPE'), ('UNIT'), ('UPON'), ('USED'), ('USER'), ('VAST'), ('VERY'), ('VIEW'), ('VOTE'), ('WAGE'), ('WAIT');
INSERT INTO tblDictionary_4 (Word) VALUES ('WAKE'), ('WALK'), ('WALL'), ('WANT'), ('WARM'), ('WARN'), ('WASH'), ('WAVE'), ('WEAK'), ('WEAR'), ('WEEK'), ('WELL');
INSERT INTO tblDictionary_4 (Word) VALUES ('WENT'), ('WERE'), ('WEST'), ('WHAT'), ('WHEN'), ('WHOM'), ('WIDE'), ('WIFE'), ('WILD'), ('WILL'), ('WIND'), ('WINE');
INSERT INTO tblDictionary_4 (Word) VALUES ('WING'), ('WIRE'), ('WISE'), ('WISH'), ('WITH'), ('WOLF'), ('WOOD'), ('WORD'), ('WORE'), ('WORK'), ('WORN'), ('WRAP');
INSERT INTO tblDictionary_4 (Word) VALUES ('YARD'), ('YEAR'), ('ZERO'), ('ZONE');
INSERT INTO tblDictionary_5 (Word) VALUES ('ABOUT'), ('ABOVE'), ('ACTOR'), ('ADULT'), ('AFTER'), ('AGAIN'), ('AGENT'), ('AGREE'), ('AHEAD'), ('ALARM'), ('ALONE'), ('ALONG');
INSERT INTO tblDictionary_5 (Word) VALUES ('ANGEL'), ('ANGER'), ('ANGLE'), ('ANGRY'), ('APART'), ('APPLE'), ('APPLY'), ('ARENA'), ('ARGUE'), ('ARISE'), ('ASIDE'), ('ASSET');
INSERT INTO tblDictionary_5 (Word) VALUES ('AVOID'), ('AWARD'), ('AWARE'), ('BADLY'), ('BAKER'), ('BASIC'), ('BEACH'), ('BEGIN'), ('BEING'), ('BELOW'), ('BENCH'), ('BIRTH');
INSERT INTO tblDictionary_5 (Word) VALUES ('BLACK'), ('BLADE'), ('BLAME'), ('BLANK'), ('BLIND'), ('BLOCK'), ('BLOOD'), ('BOARD'), ('BOAST'), ('BRAIN'), ('BRAND'), ('BREAD');
INSERT INTO tblDictionary_5 (Word) VALUES ('BREAK'), ('BRICK'), ('BRIDE'), ('BRIEF'), ('BRING'), ('BROAD'), ('BROWN'), ('BRUSH'), ('BUILD'), ('BUILT'), ('BUNCH'), ('BURST');
INSERT INTO tblDictionary_5 (Word) VALUES ('CABIN'), ('CABLE'), ('CANDY'), ('CARRY'), ('CATCH'), ('CAUSE'), ('CHAIN'), ('CHAIR'), ('CHALK'), ('CHARM'), ('CHART'), ('CHASE');
INSERT INTO tblDictionary_5 (Word) VALUES ('CHEAP'), ('CHECK'), ('CHEST'), ('CHIEF'), ('CHILD'), ('CHINA'), ('CIVIL'), ('CLAIM'), ('CLASS'), ('CLEAN'), ('CLEAR'), ('CLIMB');
INSERT INTO tblDictionary_5 (Word) VALUES ('CLOCK'), ('CLOSE'), ('CLOUD'), ('COACH'), ('COAST'), ('COLOR'), ('CORAL'), ('COUNT'), ('COURT'), ('COVER'), ('CRACK'), ('CRAFT');
INSERT INTO tblDictionary_5 (Word) VALUES ('CRANE'), ('CRASH'), ('CREAM'), ('CRIME'), ('CROSS'), ('CROWD'), ('CROWN'), ('CURVE'), ('CYCLE'), ('DAILY'), ('DANCE'), ('DEALT');
INSERT INTO tblDictionary_5 (Word) VALUES ('DEATH'), ('DELAY'), ('DENSE'), ('DEPTH'), ('DINER'), ('DIRTY'), ('DOUBT'), ('DOZEN'), ('DRAFT'), ('DRAMA'), ('DRANK'), ('DRAWN');
INSERT INTO tblDictionary_5 (Word) VALUES ('DREAM'), ('DRESS'), ('DRIED'), ('DRINK'), ('DRIVE'), ('DROVE'), ('EARLY'), ('EARTH'), ('EIGHT'), ('ELDER'), ('EMPTY'), ('ENEMY');
INSERT INTO tblDictionary_5 (Word) VALUES ('ENJOY'), ('ENTER'), ('ENTRY'), ('EQUAL'), ('ERROR'), ('EVENT'), ('EXACT'), ('EXIST'), ('EXTRA'), ('FAITH'), ('FALSE'), ('FAULT');
INSERT INTO tblDictionary_5 (Word) VALUES ('FEAST'), ('FENCE'), ('FIELD'), ('FIFTH'), ('FIFTY'), ('FIGHT'), ('FINAL'), ('FIRST'), ('FLAME'), ('FLASH'), ('FLEET'), ('FLOAT');
INSERT INTO tblDictionary_5 (Word) VALUES ('FLOOR'), ('FLOUR'), ('FLUID'), ('FOCUS'), ('FORCE'), ('FORTH'), ('FORUM'), ('FOUND'), ('FRAME'), ('FRESH'), ('FRONT'), ('FROST');
INSERT INTO tblDictionary_5 (Word) VALUES ('FRUIT'), ('FULLY'), ('FUNNY'), ('GIANT'), ('GIVEN'), ('GLASS'), ('GLOBE'), ('GLORY'), ('GRACE'), ('GRADE'), ('GRAIN'), ('GRAND');
INSERT INTO tblDictionary_5 (Word) VALUES ('GRANT'), ('GRAPE'), ('GRASS'), ('GREAT'), ('GREEN'), ('GREET'), ('GRIND'), ('GROSS'), ('GROUP'), ('GROWN'), ('GUARD'), ('GUESS');
INSERT INTO tblDictionary_5 (Word) VALUES ('GUEST'), ('GUIDE'), ('HABIT'), ('HAPPY'), ('HARSH'), ('HEART'), ('HEAVY'), ('HELLO'), ('HORSE'), ('HOTEL'), ('HOUSE'), ('HUMAN');
INSERT INTO tblDictionary_5 (Word) VALUES ('HUMOR'), ('HURRY'), ('IDEAL'), ('IMAGE'), ('INDEX'), ('INNER'), ('INPUT'), ('ISSUE'), ('JOINT'), ('JUDGE'), ('JUICE'), ('KNIFE');
INSERT INTO tblDictionary_5 (Word) VALUES ('KNOCK'), ('LABEL'), ('LABOR'), ('LARGE'), ('LASER'), ('LATER'), ('LAUGH'), ('LAYER'), ('LEARN'), ('LEAST'), ('LEAVE'), ('LEGAL');
INSERT INTO tblDictionary_5 (Word) VALUES ('LEMON'), ('LEVEL'), ('LIGHT'), ('LIMIT'), ('LINEN'), ('LIVER'), ('LOCAL'), ('LOOSE'), ('LOVER'), ('LOWER'), ('LUCKY'), ('LUNCH');
INSERT INTO tblDictionary_5 (Word) VALUES ('MAGIC'), ('MAJOR'), ('MAKER'), ('MARCH'), ('MATCH'), ('MAYBE'), ('MAYOR'), ('MEANT'), ('MEDAL'), ('METAL'), ('METER'), ('MIGHT');
INSERT INTO tblDictionary_5 (Word) VALUES ('MINOR'), ('MODEL'), ('MONEY'), ('MONTH'), ('MORAL'), ('MOTOR'), ('MOUNT'), ('MOUSE'), ('MOUTH'), ('MOVIE'), ('MUSIC'), ('NAKED');
INSERT INTO tblDictionary_5 (Word) VALUES ('NERVE'), ('NEVER'), ('NEWLY'), ('NIGHT'), ('NOBLE'), ('NOISE'), ('NORTH'), ('NOTED'), ('NOVEL'), ('NURSE'), ('OCEAN'), ('OFFER');
INSERT INTO tblDictionary_5 (Word) VALUES ('OFTEN'), ('OLIVE'), ('ONION'), ('OPERA'), ('ORBIT'), ('ORDER'), ('OTHER'), ('OUGHT'), ('OUTER'), ('OWNER'), ('PAINT'), ('PANEL');
INSERT INTO tblDictionary_5 (Word) VALUES ('PAPER'), ('PARTY'), ('PASTA'), ('PEACE'), ('PEARL'), ('PENNY'), ('PHASE'), ('PHONE'), ('PHOTO'), ('PIANO'), ('PIECE'), ('PILOT');
INSERT INTO tblDictionary_5 (Word) VALUES ('PITCH'), ('PLACE'), ('PLAIN'), ('PLANE'), ('PLANT'), ('PLATE'), ('POINT'), ('PORCH'), ('POUND'), ('POWER'), ('PRESS'), ('PRICE');
INSERT INTO tblDictionary_5 (Word) VALUES ('PRIDE'), ('PRIME'), ('PRINT'), ('PRIOR'), ('PRIZE'), ('PROOF'), ('PROUD'), ('PROVE'), ('QUEEN'), ('QUICK'), ('QUIET'), ('QUITE');
INSERT INTO tblDictionary_5 (Word) VALUES ('RADIO'), ('RAISE'), ('RANGE'), ('RAPID'), ('RATIO'), ('REACH'), ('READY'), ('REALM'), ('REPLY'), ('RIDER'), ('RIDGE'), ('RIFLE');
INSERT INTO tblDictionary_5 (Word) VALUES ('RIGHT'), ('RIVAL'), ('RIVER'), ('ROAST'), ('ROBOT'), ('ROUGH'), ('ROUND'), ('ROUTE'), ('ROYAL'), ('RURAL'), ('SALAD'), ('SAUCE');
INSERT INTO tblDictionary_5 (Word) VALUES ('SCALE'), ('SCENE'), ('SCOPE'), ('SCORE'), ('SENSE'), ('SERVE'), ('SEVEN'), ('SHADE'), ('SHAKE'), ('SHALL'), ('SHAPE'), ('SHARE');
INSERT INTO tblDictionary_5 (Word) VALUES ('SHARP'), ('SHEEP'), ('SHEET'), ('SHELF'), ('SHELL'), ('SHIFT'), ('SHINE'), ('SHIRT'), ('SHOCK'), ('SHOOT'), ('SHORE'), ('SHORT');
INSERT INTO tblDictionary_5 (Word) VALUES ('SHOUT'), ('SIGHT'), ('SILLY'), ('SINCE'), ('SKILL'), ('SKIRT'), ('SLEEP'), ('SLICE'), ('SLIDE'), ('SMALL'), ('SMART'), ('SMELL');
INSERT INTO tblDictionary_5 (Word) VALUES ('SMILE'), ('SMOKE'), ('SNAKE'), ('SOLAR'), ('SOLID'), ('SOLVE'), ('SORRY'), ('SOUND'), ('SOUTH'), ('SPACE'), ('SPARE'), ('SPEAK');
INSERT INTO tblDictionary_5 (Word) VALUES ('SPEED'), ('SPEND'), ('SPENT'), ('SPICE'), ('SPINE'), ('SPOKE'), ('SPORT'), ('STAFF'), ('STAGE'), ('STAIR'), ('STAKE'), ('STAND');
INSERT INTO tblDictionary_5 (Word) VALUES ('START'), ('STATE'), ('STEAM'), ('STEEL'), ('STICK'), ('STILL'), ('STOCK'), ('STONE'), ('STOOD'), ('STORE'), ('STORM'), ('STORY');
INSERT INTO tblDictionary_5 (Word) VALUES ('STOVE'), ('STRIP'), ('STUCK'), ('STUDY'), ('STUFF'), ('STYLE'), ('SUGAR'), ('SUITE'), ('SUNNY'), ('SUPER'), ('SWEET'), ('SWING');
INSERT INTO tblDictionary_5 (Word) VALUES ('SWORD'), ('TABLE'), ('TAKEN'), ('TASTE'), ('TEACH'), ('TEARS'), ('TENTH'), ('THANK'), ('THEME'), ('THERE'), ('THICK'), ('THING');
INSERT INTO tblDictionary_5 (Word) VALUES ('THINK'), ('THIRD'), ('THOSE'), ('THREE'), ('THREW'), ('THROW'), ('TIGER'), ('TIGHT'), ('TIRED'), ('TITLE'), ('TOAST'), ('TODAY');
INSERT INTO tblDictionary_5 (Word) VALUES ('TOKEN'), ('TOOTH'), ('TOPIC'), ('TOTAL'), ('TOUCH'), ('TOUGH'), ('TOWER'), ('TRACE'), ('TRACK'), ('TRADE'), ('TRAIL'), ('TRAIN');
INSERT INTO tblDictionary_5 (Word) VALUES ('TREND'), ('TRIAL'), ('TRIBE'), ('TRICK'), ('TRIED'), ('TRUCK'), ('TRULY'), ('TRUST'), ('TRUTH'), ('TWICE'), ('UNCLE'), ('UNDER');
INSERT INTO tblDictionary_5 (Word) VALUES ('UNION'), ('UNITY'), ('UNTIL'), ('UPPER'), ('UPSET'), ('URBAN'), ('USUAL'), ('VALID'), ('VALUE'), ('VIDEO'), ('VISIT'), ('VITAL');
INSERT INTO tblDictionary_5 (Word) VALUES ('VOICE'), ('WASTE'), ('WATCH'), ('WATER'), ('WEIGH'), ('WHALE'), ('WHEAT'), ('WHEEL'), ('WHERE'), ('WHICH'), ('WHILE'), ('WHITE');
INSERT INTO tblDictionary_5 (Word) VALUES ('WHOLE'), ('WHOSE'), ('WOMAN'), ('WORLD'), ('WORRY'), ('WORSE'), ('WORST'), ('WORTH'), ('WOULD'), ('WOUND'), ('WRITE'), ('WRONG');
INSERT INTO tblDictionary_5 (Word) VALUES ('WROTE'), ('YIELD'), ('YOUNG'), ('YOUTH');

INSERT INTO tblPuzzles (txt1, txt2, txt3, txt4, txt5, txt6, txt7, txt8, txt9, txt10, txt11, txt12, txt13, FourLtrWords, FiveLtrWords, FourLtrCount, FiveLtrCount, FourFound, FiveFound) VALUES ('B', 'A', 'K', 'E', 'C', 'L', 'T', 'S', 'O', 'R', 'M', 'I', 'N',
  'able, also, back, bake, bank, barn, base, bean, bear, beat, bite, boat, bone, born, cake, calm, came, care, cart, case, cast, coal, coat, come, core, corn, cost, earn, east, into, iron, item, lack, lake, lane, last, late, lean, like, line, link, lion, list, loan, lock, lose, lost, mail, main, make, male, mark, meal, mean, meat, mile, milk, mine, more, most, name, near, neat, neck, nest, nice, nose, note, once, oral, race, rail, rain, rank, rate, real, rent, rest, rice, rise, risk, rock, role, rose, sail, salt, same, seal, seat, sent, sick, silk, sink, site, skin, soil, sole, some, sort, star, tail, take, tale, talk, tank, task, team, tear, term, tile, time, tone, torn, ',
  'actor, alone, arise, baker, basic, black, blame, blank, block, boast, brain, break, brick, cabin, cable, claim, clean, clear, climb, close, coast, coral, crane, cream, crime, labor, laser, later, learn, least, lemon, maker, meant, metal, minor, moral, noble, noise, ocean, orbit, raise, ratio, realm, roast, scale, score, since, skirt, slice, smart, smile, smoke, snake, solar, stair, stake, steam, stick, stock, stone, store, storm, table, taken, tears, token, trace, track, trail, train, trial, tribe, trick, ',
  113, 73, '', '');
INSERT INTO tblPuzzles (txt1, txt2, txt3, txt4, txt5, txt6, txt7, txt8, txt9, txt10, txt11, txt12, txt13, FourLtrWords, FiveLtrWords, FourLtrCount, FiveLtrCount, FourFound, FiveFound) VALUES ('G', 'A', 'R', 'D', 'E', 'N', 'P', 'L', 'U', 'M', 'T', 'I', 'S',
  'aged, date, deal, dear, diet, dirt, drum, dust, earn, east, gain, game, gate, gear, girl, glad, idea, item, laid, lamp, land, lane, last, late, lead, lean, lend, line, list, made, mail, main, male, meal, mean, meat, menu, mild, mile, mind, mine, must, name, near, neat, nest, page, paid, pain, pair, pale, palm, part, past, pile, pine, plan, plus, pure, rail, rain, rate, read, real, rent, rest, ride, ring, rise, rule, said, sail, salt, same, sand, seal, seat, send, sent, side, sign, sing, site, slip, star, step, suit, sure, tail, tale, tape, team, tear, tend, term, tide, tile, time, trip, true, tune, turn, unit, used, user, ',
  'adult, agent, angel, anger, angle, argue, arise, aside, dealt, diner, dream, giant, grade, grain, grand, grant, grape, great, grind, guard, guest, guide, ideal, image, input, large, laser, later, learn, least, meant, medal, metal, nurse, paint, panel, pearl, plain, plane, plant, plate, pride, prime, print, raise, range, rapid, realm, ridge, slide, smart, smile, spare, spend, spent, spine, stage, stair, stand, steam, strip, sugar, suite, super, tears, tiger, tired, trade, trail, train, trend, trial, tried, under, until, upset, ',
  105, 76, '', '');

INSERT INTO tblHelp (Topic, Detail) VALUES
  ('How to play', 'Open a puzzle from the toolbar. Thirteen letters stand in the star. Make 4- and 5-letter words from them: click the letters or type the word, then press Submit or Enter. Each letter of the star may be used once in a word. Found words go to the 4 Ltr and 5 Ltr lists, and your progress is saved as you play.'),
  ('Hints', 'Help, Hint shows the first letter of each word you have not found yet. Show Another Letter shows one more letter of each.'),
  ('Cheat', 'Help, Cheat shows every word of the open puzzle.'),
  ('Creating a puzzle', 'Create asks for thirteen letters, one in each box. StarWord finds every dictionary word that can be made from them and saves the new puzzle; open it from the Open window.'),
  ('The dictionary', 'Edit Dictionary lists the 4- and 5-letter words StarWord knows. Type a word and press Add to add it, or pick a word in a list and press Delete to remove it. A new word can also be added to the open puzzle.'),
  ('Printing', 'Open a puzzle and press Print on the toolbar. The print window shows the puzzle''s letters and how many words it holds; print it to your default printer.');
