-- School DB (DB/TuchiData.db) of school year 2026: its version, one class (grade 1, class 1) with
-- its teacher and three pupils with their records. Months count from April (1) to March (12).
-- Create it with: sqlite3 TuchiData.db < school.sql
BEGIN;
CREATE TABLE SY_SYSTEM(Key TEXT PRIMARY KEY, Val TEXT);
INSERT INTO SY_SYSTEM VALUES ('NENDO','2026'),('DBVER','1'),('SYSVER','1.0');
CREATE TABLE CL_INFO(Nen INTEGER, Kumi TEXT);
INSERT INTO CL_INFO VALUES (1,'1');
CREATE TABLE TC_INFO(Nen INTEGER, Kumi TEXT, Tannin TEXT, F1 INTEGER, T1 INTEGER, F2 INTEGER, T2 INTEGER, F3 INTEGER, T3 INTEGER);
INSERT INTO TC_INFO VALUES (1,'1','佐藤　花子',1,5,6,9,10,12);
-- Attendance is entered per month (出欠の記録入力方法.要出席日数の入力 = 4).
CREATE TABLE TC_FNC(Syuseki INTEGER);
INSERT INTO TC_FNC VALUES (4);

CREATE TABLE JD_BASE(JidoId TEXT PRIMARY KEY, Nen INTEGER, Kumi TEXT, MeiboNo INTEGER, SyusekiNo INTEGER, Name TEXT, FName TEXT, Hogo TEXT,
  Seinen INTEGER, Seituki INTEGER, Seihi INTEGER, ImagePass TEXT);
INSERT INTO JD_BASE VALUES ('1',1,'1',1,1,'青木　健太','あおき　けんた','青木　誠',2019,5,12,''),
  ('2',1,'1',2,2,'石川　美咲','いしかわ　みさき','石川　直子',2019,9,3,''),
  ('3',1,'1',3,3,'上田　大翔','うえだ　ひろと','上田　浩二',2020,2,21,'');

CREATE TABLE JD_INFO(JidoId TEXT, Gaki INTEGER, Biko TEXT, Gkatsu TEXT, GkatsuM TEXT, Ckatsu TEXT, CkatsuM TEXT, Jkatsu TEXT, JkatsuM TEXT,
  Gyoji TEXT, GyojiM TEXT, TSyoken TEXT, Hight TEXT, Weight TEXT, Zako TEXT, EyeR TEXT, EyeL TEXT, EyeB TEXT, EarR TEXT, EarL TEXT, EarB TEXT,
  Sinnen INTEGER, Sintuki INTEGER, Sinhi INTEGER, SMemo TEXT);
CREATE TABLE JD_AYUMI_HYOKA(JidoId TEXT, Gaki INTEGER, SubjectCd INTEGER, KantenCd INTEGER, Hyoka TEXT);
CREATE TABLE JD_AYUMI_HYOTEI(JidoId TEXT, Gaki INTEGER, SubjectCd INTEGER, Hyotei INTEGER);
CREATE TABLE JD_AYUMI_JIDO(JidoId TEXT, Gaki INTEGER, GSyoken TEXT, Syoken TEXT, DotokuSyoken TEXT, KoryuSyoken TEXT, Sougou TEXT, SKanten TEXT,
  SHyouka TEXT, Language TEXT, LKanten TEXT, LHyouka TEXT, LSyoken TEXT, Dokusho INTEGER);
CREATE TABLE JD_AYUMI_SEIKATSU(JidoId TEXT, Gaki INTEGER, RenNo INTEGER, Hyoka TEXT);
CREATE TABLE JD_AYUMI_TOKUGAKU(JidoId TEXT, Gaki INTEGER, SubjectCd INTEGER, Komoku TEXT, Hyoka TEXT);
CREATE TABLE JD_SYUSSEKI_S(JidoId TEXT, Gaki INTEGER, Jnichi INTEGER, Teishi INTEGER, Kibiki INTEGER, YouSyuseki INTEGER, Byouki INTEGER,
  Jiko INTEGER, Syuseki INTEGER, Chikoku INTEGER, Soutai INTEGER);
CREATE TABLE JD_SYUSSEKI_M(JidoId TEXT, Gaki INTEGER, Month INTEGER, Jnichi INTEGER, Teishi INTEGER, Kibiki INTEGER, YouSyuseki INTEGER,
  Byouki INTEGER, Jiko INTEGER, Syuseki INTEGER, Chikoku INTEGER, Soutai INTEGER);
CREATE TABLE JD_SYUSSEKI_D(JidoId TEXT, Gaki INTEGER, Month INTEGER, Day INTEGER, Jnichi INTEGER, Teishi INTEGER, Kibiki INTEGER,
  YouSyuseki INTEGER, Byouki INTEGER, Jiko INTEGER, Syuseki INTEGER, Chikoku INTEGER, Soutai INTEGER);

CREATE TEMP TABLE G(Gaki, Gkatsu, Gyoji, Sinnen, Sintuki, Term);
INSERT INTO G VALUES (1,'生き物係','運動会',2026,4,'入学してから毎日元気に登校し、'),(2,'図書係','学習発表会',2026,9,'二学期は行事にも張り切って参加し、'),
  (3,'配り係','なわとび大会',2027,1,'この一年で心も体も大きく成長し、');
-- The grade 1 subjects of the defaults DB; viewpoints 1 to 3.
CREATE TEMP TABLE S(SubjectCd, SubjectNm); INSERT INTO S VALUES (1,'国語'),(3,'算数'),(5,'生活'),(6,'音楽'),(7,'図画工作'),(9,'体育');
CREATE TEMP TABLE K(KantenCd); INSERT INTO K VALUES (1),(2),(3);
CREATE TEMP TABLE R(RenNo); INSERT INTO R VALUES (1),(2),(3),(4),(5),(6),(7),(8),(9),(10);
CREATE TEMP TABLE P(JidoId, Trait, Hight, Weight, Eye);
INSERT INTO P VALUES ('1','計算が速く正確で、',116.2,21.0,'A'),('2','音読がとても上手で、',113.5,19.4,'B'),('3','絵や工作で豊かに表現し、',118.9,22.8,'A');
-- School days of each month, and the term it belongs to.
CREATE TEMP TABLE M(Month, Jnichi, Gaki);
INSERT INTO M VALUES (1,16,1),(2,19,1),(3,21,1),(4,14,1),(5,3,1),(6,19,2),(7,21,2),(8,18,2),(9,17,2),(10,17,3),(11,19,3),(12,15,3);

INSERT INTO JD_INFO SELECT P.JidoId, G.Gaki, CASE WHEN P.JidoId = '3' AND G.Gaki = 2 THEN 'インフルエンザによる出席停止' ELSE '' END,
  G.Gkatsu, CASE WHEN (P.JidoId + G.Gaki) % 2 = 0 THEN '○' ELSE '' END, '', '', '', '', G.Gyoji, '○', '係の仕事に責任をもって取り組みました。',
  printf('%.1f', P.Hight + G.Gaki * 1.8), printf('%.1f', P.Weight + G.Gaki * 0.7), printf('%.1f', P.Hight * 0.55 + G.Gaki), P.Eye, 'A', '', '異常なし', '異常なし', '',
  G.Sinnen, G.Sintuki, 15, '' FROM P, G;
INSERT INTO JD_AYUMI_HYOKA SELECT P.JidoId, Gaki, SubjectCd, KantenCd, substr('ABABC', (P.JidoId * 7 + SubjectCd * 3 + KantenCd + Gaki) % 5 + 1, 1) FROM P, G, S, K;
INSERT INTO JD_AYUMI_JIDO(JidoId, Gaki, GSyoken, Syoken, DotokuSyoken, Dokusho)
  SELECT P.JidoId, Gaki, Trait || '学習に意欲的に取り組みました。', Term || Trait || '友達とも仲よく過ごしました。',
  'お話の登場人物の気持ちを考えて、自分の言葉で発表しました。', 5 + P.JidoId * 3 + Gaki * 2 FROM P, G;
INSERT INTO JD_AYUMI_SEIKATSU SELECT P.JidoId, Gaki, RenNo, CASE (P.JidoId + RenNo + Gaki) % 4 WHEN 0 THEN 'A' WHEN 3 THEN 'C' ELSE 'B' END FROM P, G, R;
INSERT INTO JD_AYUMI_TOKUGAKU SELECT P.JidoId, Gaki, SubjectCd, '', SubjectNm || 'の学習に' || CASE (P.JidoId + SubjectCd) % 2 WHEN 0 THEN '進んで取り組みました。'
  ELSE 'こつこつと取り組みました。' END FROM P, G, S;
INSERT INTO JD_SYUSSEKI_M SELECT P.JidoId, Gaki, Month, Jnichi, CASE WHEN P.JidoId = '3' AND Month = 7 THEN 3 ELSE 0 END,
  CASE WHEN P.JidoId = '2' AND Month = 10 THEN 1 ELSE 0 END, 0, CASE WHEN (P.JidoId * 5 + Month) % 7 = 0 THEN 1 ELSE 0 END,
  CASE WHEN P.JidoId = '1' AND Month = 3 THEN 1 ELSE 0 END, 0, (P.JidoId + Month) % 6 = 0, (P.JidoId * Month) % 11 = 0 FROM P, M;
UPDATE JD_SYUSSEKI_M SET YouSyuseki = Jnichi - Teishi - Kibiki, Syuseki = Jnichi - Teishi - Kibiki - Byouki - Jiko;
INSERT INTO JD_SYUSSEKI_S SELECT JidoId, Gaki, sum(Jnichi), sum(Teishi), sum(Kibiki), sum(YouSyuseki), sum(Byouki), sum(Jiko), sum(Syuseki),
  sum(Chikoku), sum(Soutai) FROM JD_SYUSSEKI_M GROUP BY JidoId, Gaki;
COMMIT;
