-- Defaults DB (DB/TuchiDefault.db): the default evaluation items of grades 1-6, terms 1-3, pattern ''.
-- Create it with: sqlite3 TuchiDefault.db < default.sql
BEGIN;
CREATE TABLE TC_GAKUSYU_YOSU_SUBJECT_SAVE(Ptn TEXT NOT NULL DEFAULT '', Nen INTEGER, Gaki INTEGER, SubjectCd INTEGER, SubjectNm TEXT, SubjectNmDef TEXT, Yobi1 TEXT, SortNo INTEGER);
CREATE TABLE TC_GAKUSYU_YOSU_SAVE(Ptn TEXT NOT NULL DEFAULT '', Nen INTEGER, Gaki INTEGER, SubjectCd INTEGER, KantenCd INTEGER, KantenSort INTEGER, KyokaSort INTEGER,
  KantenNmStd TEXT, KantenNm TEXT, Komoku TEXT, FontSize REAL, HyojiFlg INTEGER, HyouteiFlg INTEGER);
CREATE TABLE TC_TOKUGAKU_YOSU_SUBJECT_SAVE(Ptn TEXT NOT NULL DEFAULT '', Nen INTEGER, Gaki INTEGER, SubjectCd INTEGER, SubjectNm TEXT, SubjectNmDef TEXT, Yobi1 TEXT, SortNo INTEGER);
CREATE TABLE TC_TOKUGAKU_YOSU_SAVE(Ptn TEXT NOT NULL DEFAULT '', Nen INTEGER, Gaki INTEGER, SubjectCd INTEGER, KyokaSort INTEGER, HyojiFlg INTEGER, Komoku TEXT,
  KomokuFontSize REAL, KomokuMeyasu INTEGER, HyokaFontSize REAL, HyokaMeyasu INTEGER);
CREATE TABLE TC_SEIKATSU_YOSU_SAVE(Ptn TEXT NOT NULL DEFAULT '', Nen INTEGER, Gaki INTEGER, RenNo INTEGER, Sort INTEGER, Komoku TEXT, Yosu TEXT, FontSize REAL, HyojiFlg INTEGER);

CREATE TEMP TABLE N(Nen); INSERT INTO N VALUES (1),(2),(3),(4),(5),(6);
CREATE TEMP TABLE G(Gaki); INSERT INTO G VALUES (1),(2),(3);
-- Subjects and the grades that learn them.
CREATE TEMP TABLE S(SubjectCd, SubjectNm, NenFrom, NenTo);
INSERT INTO S VALUES (1,'国語',1,6),(2,'社会',3,6),(3,'算数',1,6),(4,'理科',3,6),(5,'生活',1,2),(6,'音楽',1,6),(7,'図画工作',1,6),(8,'家庭',5,6),(9,'体育',1,6),(10,'外国語',5,6);
-- Viewpoints, each with the end of its item text.
CREATE TEMP TABLE K(KantenCd, KantenNm, Tail);
INSERT INTO K VALUES (1,'知識・技能','の知識や技能を身に付けている。'),(2,'思考・判断・表現','について考え、判断し、表現している。'),
  (3,'主体的に学習に取り組む態度','の学習に進んで取り組もうとしている。');
CREATE TEMP TABLE Y(RenNo, Komoku, Yosu);
INSERT INTO Y VALUES (1,'基本的な生活習慣','あいさつをし、きまりよく生活する。'),(2,'健康・体力の向上','進んで運動し、元気に生活する。'),
  (3,'自主・自律','自分でできることは自分でする。'),(4,'責任感','自分の仕事を最後までやりとげる。'),(5,'創意工夫','よく考え、工夫して生活する。'),
  (6,'思いやり・協力','友達と仲よく助け合う。'),(7,'生命尊重・自然愛護','生き物や自然を大切にする。'),(8,'勤労・奉仕','みんなのために進んで働く。'),
  (9,'公正・公平','だれに対しても公平に接する。'),(10,'公共心・公徳心','みんなで使う物やきまりを大切にする。');

INSERT INTO TC_GAKUSYU_YOSU_SUBJECT_SAVE(Nen, Gaki, SubjectCd, SubjectNm, SubjectNmDef, Yobi1, SortNo)
  SELECT Nen, Gaki, SubjectCd, SubjectNm, SubjectNm, SubjectNm, SubjectCd FROM N, G, S WHERE Nen BETWEEN NenFrom AND NenTo;
INSERT INTO TC_GAKUSYU_YOSU_SAVE(Nen, Gaki, SubjectCd, KantenCd, KantenSort, KyokaSort, KantenNmStd, KantenNm, Komoku, FontSize, HyojiFlg, HyouteiFlg)
  SELECT Nen, Gaki, SubjectCd, KantenCd, KantenCd - 1, SubjectCd, KantenNm, KantenNm, SubjectNm || Tail, 9, 1, Nen >= 3
  FROM N, G, S, K WHERE Nen BETWEEN NenFrom AND NenTo;
INSERT INTO TC_TOKUGAKU_YOSU_SUBJECT_SAVE SELECT * FROM TC_GAKUSYU_YOSU_SUBJECT_SAVE;
INSERT INTO TC_TOKUGAKU_YOSU_SAVE(Nen, Gaki, SubjectCd, KyokaSort, HyojiFlg, Komoku, KomokuFontSize, KomokuMeyasu, HyokaFontSize, HyokaMeyasu)
  SELECT Nen, Gaki, SubjectCd, SubjectCd, 1, '', 9, 20, 9, 60 FROM N, G, S WHERE Nen BETWEEN NenFrom AND NenTo;
INSERT INTO TC_SEIKATSU_YOSU_SAVE(Nen, Gaki, RenNo, Sort, Komoku, Yosu, FontSize, HyojiFlg)
  SELECT Nen, Gaki, RenNo, RenNo, Komoku, Yosu, 9, 1 FROM N, G, Y;
COMMIT;
