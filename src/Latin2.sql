-- Latin2 data: the build turns this file into Latin2.mdb beside QUALARA.exe.
CREATE TABLE T_Verb (ID INTEGER PRIMARY KEY, VerbVariation TEXT, Deponent INTEGER, Word1 TEXT, Word2 TEXT, Word3 TEXT, Word4 TEXT, Meaning TEXT);
INSERT INTO T_Verb VALUES (1, '1', 0, 'amō', 'amāre', 'amāvī', 'amātum', '愛する');
INSERT INTO T_Verb VALUES (2, '1', 0, 'laudō', 'laudāre', 'laudāvī', 'laudātum', '褒める');
INSERT INTO T_Verb VALUES (3, '1', 1, 'hortor', 'hortārī', 'hortātus', '', '励ます');
INSERT INTO T_Verb VALUES (4, '2', 0, 'moneō', 'monēre', 'monuī', 'monitum', '忠告する');
INSERT INTO T_Verb VALUES (5, '2', 2, 'audeō', 'audēre', 'ausus', '', '敢えて…する');
INSERT INTO T_Verb VALUES (6, '3', 0, 'regō', 'regere', 'rēxī', 'rēctum', '支配する');
INSERT INTO T_Verb VALUES (7, '3b', 0, 'capiō', 'capere', 'cēpī', 'captum', '捕らえる');
INSERT INTO T_Verb VALUES (8, '4', 0, 'audiō', 'audīre', 'audīvī', 'audītum', '聞く');
INSERT INTO T_Verb VALUES (9, '5', 0, 'sum', 'esse', 'fuī', 'futūrus', 'ある、いる');
INSERT INTO T_Verb VALUES (10, '5', 0, 'mālō', 'mālle', 'māluī', '-', 'むしろ…を望む');
INSERT INTO T_Verb VALUES (11, '5', 0, 'fiō', 'fierī', 'factus sum', '-', 'なる、生じる');
INSERT INTO T_Verb VALUES (12, '6', 0, 'nequeō', 'nequīre', 'nequīvī', 'nequitum', '…できない');
INSERT INTO T_Verb VALUES (13, '6', 0, 'inquam', '-', '-', '-', '言う');

CREATE TABLE T_Noun (ID INTEGER PRIMARY KEY, NounVariation TEXT, Gender INTEGER, SNomina TEXT, SGenitiva TEXT, SDativa TEXT, SAccusativa TEXT, SAblativa TEXT, SVocativa TEXT, PNomina TEXT, PGenitiva TEXT, PDativa TEXT, PAccusativa TEXT, PAblativa TEXT, PVocativa TEXT, Meaning TEXT);
INSERT INTO T_Noun VALUES (1, '1', 2, 'puella', 'puellae', 'puellae', 'puellam', 'puellā', 'puella', 'puellae', 'puellārum', 'puellīs', 'puellās', 'puellīs', 'puellae', '少女');
INSERT INTO T_Noun VALUES (2, '2', 1, 'dominus', 'dominī', 'dominō', 'dominum', 'dominō', 'domine', 'dominī', 'dominōrum', 'dominīs', 'dominōs', 'dominīs', 'dominī', '主人');
INSERT INTO T_Noun VALUES (3, '3', 1, 'rēx', 'rēgis', 'rēgī', 'rēgem', 'rēge', 'rēx', 'rēgēs', 'rēgum', 'rēgibus', 'rēgēs', 'rēgibus', 'rēgēs', '王');
INSERT INTO T_Noun VALUES (4, '4', 2, 'manus', 'manūs', 'manuī', 'manum', 'manū', 'manus', 'manūs', 'manuum', 'manibus', 'manūs', 'manibus', 'manūs', '手');
INSERT INTO T_Noun VALUES (5, '5', 2, 'rēs', 'reī', 'reī', 'rem', 'rē', 'rēs', 'rēs', 'rērum', 'rēbus', 'rēs', 'rēbus', 'rēs', '物、事');

CREATE TABLE T_Adjective (ID INTEGER PRIMARY KEY, VariationNo TEXT, SubVariationNo INTEGER, Word1 TEXT, Word2 TEXT, Meaning TEXT);
INSERT INTO T_Adjective VALUES (1, '1', 0, 'altus', '', '高い、深い');
INSERT INTO T_Adjective VALUES (2, '3', 2, 'fēlīx', 'fēlīcis', '幸福な');
INSERT INTO T_Adjective VALUES (3, '4', 1, 'dīves', 'dīvitis', '裕福な');

CREATE TABLE T_Sentense (ID INTEGER PRIMARY KEY, Sentense TEXT, Meaning TEXT);
INSERT INTO T_Sentense VALUES (1, 'Amō tē.', '私はあなたを愛している。');
INSERT INTO T_Sentense VALUES (2, 'Puella rēgem amat.', '少女は王を愛している。');
INSERT INTO T_Sentense VALUES (3, 'Rēx fēlīx est.', '王は幸福である。');
INSERT INTO T_Sentense VALUES (4, 'Fēlīx quī potuit rērum cognōscere causās.', '物事の原因を知ることのできた者は幸いである。');
INSERT INTO T_Sentense VALUES (5, 'Mōns altus est.', '山は高い。');

CREATE TABLE T_SentenseVerb (Verb INTEGER, Sentense INTEGER);
INSERT INTO T_SentenseVerb VALUES (1, 1);
INSERT INTO T_SentenseVerb VALUES (1, 2);
INSERT INTO T_SentenseVerb VALUES (9, 3);
INSERT INTO T_SentenseVerb VALUES (9, 5);

CREATE TABLE T_SentenseNoun (Noun INTEGER, Sentense INTEGER);
INSERT INTO T_SentenseNoun VALUES (1, 2);
INSERT INTO T_SentenseNoun VALUES (3, 2);
INSERT INTO T_SentenseNoun VALUES (3, 3);
INSERT INTO T_SentenseNoun VALUES (5, 4);

CREATE TABLE T_SentenseAdjective (Adjective INTEGER, Sentense INTEGER);
INSERT INTO T_SentenseAdjective VALUES (1, 5);
INSERT INTO T_SentenseAdjective VALUES (2, 3);
INSERT INTO T_SentenseAdjective VALUES (2, 4);
