-- The program's database: its schema and a small sample of rows, written for this project.
-- The build makes LantaVik.db from this file into the output folder (sqlite3), and the tests
-- make their own copy from it.

-- The Arabic Bible (the "svd" text): the books and their verses.
CREATE TABLE Sefrs (ID INTEGER PRIMARY KEY, Sefr TEXT, Type TEXT, EnglishName TEXT, ArabicName TEXT, adad_no INTEGER, sefr_no INTEGER);
CREATE TABLE svd (ID INTEGER PRIMARY KEY, Book INTEGER, Chapter INTEGER, Verse INTEGER, Scripture TEXT);

-- Topics, and the passages added to them.
CREATE TABLE sub (subid INTEGER PRIMARY KEY, sub TEXT);
CREATE TABLE sub1 (id INTEGER PRIMARY KEY AUTOINCREMENT, subid INTEGER, sub TEXT, sefr INTEGER, eshah INTEGER, adad INTEGER);

-- The Quran: one row an aya.
CREATE TABLE Qr (id INTEGER PRIMARY KEY, sora_name TEXT, aya INTEGER, nass TEXT, english TEXT);

-- The six works of dic: four in Arabic, two in English (isbe's Definition is RTF body text, from a
-- paragraph mark, which dic replaces with the entry's title).
-- The bodies of ency and moheet begin with their title, which dic styles as the heading.
CREATE TABLE ency (id INTEGER PRIMARY KEY, tit TEXT, text TEXT);
CREATE TABLE kamous (id INTEGER PRIMARY KEY, mot TEXT, def TEXT);
CREATE TABLE lahot (id INTEGER PRIMARY KEY, mot TEXT, def TEXT);
CREATE TABLE moheet (id INTEGER PRIMARY KEY, mot TEXT, def TEXT);
CREATE TABLE catho (id INTEGER PRIMARY KEY, mot TEXT, text TEXT);
CREATE TABLE isbe (ID INTEGER PRIMARY KEY, Topic TEXT, Definition TEXT);

-- The English-Arabic dictionary: english.ilword holds @id@ pairs, each an arabic.wordid.
CREATE TABLE english (wordid INTEGER PRIMARY KEY, word TEXT COLLATE NOCASE, root TEXT, theme TEXT, mp TEXT, sens TEXT, ilword TEXT);
CREATE TABLE arabic (wordid INTEGER PRIMARY KEY, word TEXT, root TEXT, theme TEXT, mp TEXT, sens TEXT, ilword INTEGER);

-- Adam Clarke's commentary: on a book, on a chapter, on a verse.
CREATE TABLE sefrscom (ID INTEGER PRIMARY KEY, sefr INTEGER, Comments TEXT);
CREATE TABLE eshahcom (ID INTEGER PRIMARY KEY, sefr INTEGER, eshah INTEGER, Comments TEXT);
CREATE TABLE adadcom (ID INTEGER PRIMARY KEY, sefr INTEGER, eshah INTEGER, adad INTEGER, Comments TEXT);

INSERT INTO Sefrs VALUES (1, 'تك', 'العهد القديم', 'Genesis', 'التكوين', 50, 1);
INSERT INTO Sefrs VALUES (19, 'مز', 'العهد القديم', 'Psalms', 'المزامير', 150, 19);
INSERT INTO Sefrs VALUES (43, 'يو', 'العهد الجديد', 'John', 'يوحنا', 21, 43);

INSERT INTO svd VALUES (1, 1, 1, 1, 'في البدء خلق الله السماوات والأرض.');
INSERT INTO svd VALUES (2, 1, 1, 2, 'وكانت الأرض خربة وخالية، وعلى وجه الغمر ظلمة، وروح الله يرف على وجه المياه.');
INSERT INTO svd VALUES (3, 1, 1, 3, 'وقال الله: ليكن نور، فكان نور.');
INSERT INTO svd VALUES (4, 1, 1, 4, 'ورأى الله النور أنه حسن. وفصل الله بين النور والظلمة.');
INSERT INTO svd VALUES (5, 1, 1, 5, 'ودعا الله النور نهارا، والظلمة دعاها ليلا. وكان مساء وكان صباح يوما واحدا.');
INSERT INTO svd VALUES (6, 1, 2, 1, 'فأكملت السماوات والأرض وكل جندها.');
INSERT INTO svd VALUES (7, 19, 23, 1, 'الرب راعي فلا يعوزني شيء.');
INSERT INTO svd VALUES (8, 19, 23, 2, 'في مراع خضر يربضني. إلى مياه الراحة يوردني.');
INSERT INTO svd VALUES (9, 43, 1, 1, 'في البدء كان الكلمة، والكلمة كان عند الله، وكان الكلمة الله.');
INSERT INTO svd VALUES (10, 43, 1, 4, 'فيه كانت الحياة، والحياة كانت نور الناس.');
INSERT INTO svd VALUES (11, 43, 1, 5, 'والنور يضيء في الظلمة، والظلمة لم تدركه.');
INSERT INTO svd VALUES (12, 43, 3, 16, 'لأنه هكذا أحب الله العالم حتى بذل ابنه الوحيد، لكي لا يهلك كل من يؤمن به، بل تكون له الحياة الأبدية.');

INSERT INTO sub VALUES (1, 'الخلق');
INSERT INTO sub VALUES (2, 'المحبة');
INSERT INTO sub1 (subid, sub, sefr, eshah, adad) VALUES (2, 'المحبة', 43, 3, 16);

INSERT INTO Qr VALUES (1, 'الفاتحة', 1, 'بسم الله الرحمن الرحيم', NULL);
INSERT INTO Qr VALUES (2, 'الفاتحة', 2, 'الحمد لله رب العالمين', NULL);
INSERT INTO Qr VALUES (3, 'الفاتحة', 3, 'الرحمن الرحيم', NULL);
INSERT INTO Qr VALUES (4, 'الفاتحة', 4, 'مالك يوم الدين', NULL);
INSERT INTO Qr VALUES (5, 'الفاتحة', 5, 'إياك نعبد وإياك نستعين', NULL);
INSERT INTO Qr VALUES (6, 'الفاتحة', 6, 'اهدنا الصراط المستقيم', NULL);
INSERT INTO Qr VALUES (7, 'الفاتحة', 7, 'صراط الذين أنعمت عليهم غير المغضوب عليهم ولا الضالين', NULL);
INSERT INTO Qr VALUES (8, 'الإخلاص', 1, 'قل هو الله أحد', NULL);
INSERT INTO Qr VALUES (9, 'الإخلاص', 2, 'الله الصمد', NULL);
INSERT INTO Qr VALUES (10, 'الإخلاص', 3, 'لم يلد ولم يولد', NULL);
INSERT INTO Qr VALUES (11, 'الإخلاص', 4, 'ولم يكن له كفوا أحد', NULL);

INSERT INTO ency VALUES (1, 'أورشليم', 'أورشليم: مدينة داود، وفيها بنى سليمان الهيكل.');
INSERT INTO ency VALUES (2, 'أيوب', 'أيوب: رجل بار من أرض عوص امتحن بالتجارب فصبر.');
INSERT INTO ency VALUES (3, 'بيت لحم', 'بيت لحم: مدينة في اليهودية، وفيها ولد داود.');
INSERT INTO kamous VALUES (1, 'أخنوخ', 'ابن يارد، سار مع الله ولم يوجد لأن الله أخذه.');
INSERT INTO kamous VALUES (2, 'أندراوس', 'أحد التلاميذ، أخو سمعان بطرس، وكان صيادا.');
INSERT INTO kamous VALUES (3, 'بولس', 'رسول الأمم، وكتب رسائل كثيرة إلى الكنائس.');
INSERT INTO lahot VALUES (1, 'أمانة', 'الثبات على العهد والصدق في القول والعمل.');
INSERT INTO lahot VALUES (2, 'بر', 'الاستقامة أمام الله، وهو عطية يهبها للمؤمن.');
INSERT INTO moheet VALUES (1, 'أسفار', 'أسفار: كتب العهدين، وعددها في هذا الكتاب ستة وستون.');
INSERT INTO moheet VALUES (2, 'بركة', 'بركة: عطية من الله، وتقال أيضا للدعاء بالخير.');
INSERT INTO catho VALUES (1, 'Abel', 'The second son of Adam, a keeper of sheep, slain by his brother Cain.');
INSERT INTO catho VALUES (2, 'Advent', 'The season of waiting before the feast of the birth of Christ.');
INSERT INTO catho VALUES (3, 'Baptism', 'The washing with water in the name of the Father, and of the Son, and of the Holy Ghost.');
INSERT INTO isbe VALUES (1, 'Aaron', '\par The elder brother of Moses and the first high priest {\i Ex 4:14}.');
INSERT INTO isbe VALUES (2, 'Abel', '\par The keeper of sheep, whose offering was accepted {\i Gen 4:4}.');
INSERT INTO isbe VALUES (3, 'Babel', '\par The city where the kings of the plain built a tower {\i Gen 11:9}.');

INSERT INTO english VALUES (1, 'sheep', 'sheep', 'animals', 'noun', 'a woolly animal', '@1@');
INSERT INTO english VALUES (2, 'brother', 'brother', 'family', 'noun', 'a son of the same parents', '@2@');
INSERT INTO english VALUES (3, 'king', 'king', 'rule', 'noun', 'a ruler', '@3@@4@');
INSERT INTO english VALUES (4, 'light', 'light', 'nature', 'noun', 'what makes things seen', '@5@');
INSERT INTO english VALUES (5, 'beginning', 'begin', 'time', 'noun', 'the start', '@6@');
INSERT INTO arabic VALUES (1, 'خروف', 'خرف', 'الحيوان', 'اسم', 'ولد الضأن', 1);
INSERT INTO arabic VALUES (2, 'أخ', 'أخو', 'العائلة', 'اسم', 'الشقيق', 2);
INSERT INTO arabic VALUES (3, 'ملك', 'ملك', 'الحكم', 'اسم', 'صاحب الـسـلطان', 3);
INSERT INTO arabic VALUES (4, 'عاهل', 'عهل', 'الحكم', 'اسم', 'الملك الأعظم', 3);
INSERT INTO arabic VALUES (5, 'نور', 'نور', 'الطبيعة', 'اسم', 'الضياء', 4);
INSERT INTO arabic VALUES (6, '', '', '', '', 'البداية', 5);

INSERT INTO sefrscom VALUES (1, 1, 'Genesis tells of the beginning of the world, and of the light that God made first.');
INSERT INTO eshahcom VALUES (1, 1, 1, 'This chapter gives the account of the creation in six days.');
INSERT INTO adadcom VALUES (1, 1, 1, 1, 'In the beginning: before all time, God created the heavens and the earth.');
