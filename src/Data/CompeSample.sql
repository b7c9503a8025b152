-- Rows of the sample competition CompeSample.mdb: [COMPE] with its name in MeiboOpt1, members and a course.
INSERT INTO T_Init (ID, PlayDetail, DetailName0, DetailName1, DetailName2, DetailName3, DetailName4, DetailName5, DetailName6, DetailName7,
    DetailExp0, DetailExp1, DetailExp2, DetailExp3, DetailExp4, DetailExp5, DetailExp6, DetailExp7,
    GreenName1, GreenName2, GreenGrass1, GreenGrass2, TeeName0, TeeName1, TeeName2, TeeName3,
    DefltRate0, DefltRate1, DefltRate2, DefltRate3,
    ColorAlbtrs, ColorEagle, ColorBirdie, ColorPar, ColorBogey, ColorDblBgy, ColorTrplBgy, ColorOthers,
    Kenmei0, Kenmei1, Kenmei2, Kenmei3, Kenmei4, Kenmei5, Kenmei6, Kenmei7, Kenmei8, Kenmei9,
    CourseHP, JGAHP, MUN, DbVerNo)
VALUES (1, 1, 'FwyKp', 'OB', 'GBnkr', 'SndSv', 'Pnlty', 'Trble', '', '',
    'フェアウェイキープ', 'ＯＢ', 'ガードバンカー', 'サンドセーブ', 'ペナルティー', 'トラブル', '', '',
    'A', 'B', 'Korai', 'Bent', 'Back', 'Regular', 'Front', 'Ladies',
    71, 70, 69, 68,
    -256, -16181, -65536, -23296, -2894893, -16776961, -8388480, -16777216,
    '神奈川県', '東京都', '千葉県', '静岡県', '茨城県', '埼玉県', '栃木県', '山梨県', '群馬県', '長野県',
    'http://www.golfdigest.co.jp/gstart/reserve/guide/default.asp', 'http://www.jga.or.jp/rate/exec/public.jsv?cid=PB001', '', 14);
INSERT INTO T_Meibo (ID, Name, Furigana, MainUser, Male, BirthDate, MobTel, HomeTel, WorkTel, Fax, MobMail, WebMail, YuubinNo,
    Address, Company, Note, Temp, MeiboOpt1, MeiboOpt2, MeiboOpt3, MeiboOpt4, MeiboOpt5, MeiboOpt6, MeiboOpt7)
VALUES (1, '[COMPE]', '', 1, 1, '2000-01-01 00:00:00', '', '', '', '', '', '', '', '', '', '', 0, '小原商事-月例コンペ（サンプル）', '', '', '', '男', '', '');

-- Courses.
INSERT INTO T_CourseInfo (ID, ClubName, Furigana, YubinNo, Address, Tel, Fax, ClubNote, HomePage, [27Hall], [2Green], G1Name, G2Name, G1Grass, G2Grass, CourseNameC1, CourseNameC2, CourseNameC3, TeeName0, TeeName1, TeeName2, TeeName3, Deleted, CourseOpt5, CourseOpt6) VALUES
    (1, '印旛の杜ゴルフクラブ', 'ｲﾝﾊﾞﾉﾓﾘｺﾞﾙﾌｸﾗﾌﾞ', '270-1699', '千葉県印西市もりのさと6-1', '0476-00-6661', '0476-00-6662', '小原商事月例コンペの会場。', 'http://www.', 0, 0, 'メイン', '', 'Bent', '', '', '', '', 'Back', 'Regular', 'Front', 'Ladies', 0, 'N', '');

-- Pars: H1-H9 course 1, H10-H18 course 2, H19-H27 course 3 (27-hole clubs only).
INSERT INTO T_ClubPar (ID, H1, H2, H3, H4, H5, H6, H7, H8, H9, H10, H11, H12, H13, H14, H15, H16, H17, H18, H19, H20, H21, H22, H23, H24, H25, H26, H27) VALUES
    (1, 4, 5, 4, 3, 4, 4, 5, 3, 4, 4, 4, 3, 5, 4, 4, 3, 5, 4, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL);

-- Handicap order: 1-18 over the 18 holes, or 1-9 within each nine of a 27-hole club.
INSERT INTO T_ClubHDCP (ID, H1, H2, H3, H4, H5, H6, H7, H8, H9, H10, H11, H12, H13, H14, H15, H16, H17, H18, H19, H20, H21, H22, H23, H24, H25, H26, H27) VALUES
    (1, 5, 1, 11, 17, 3, 9, 7, 15, 13, 6, 2, 18, 4, 10, 12, 16, 8, 14, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL);

-- Yards, green 1, tee 0.
INSERT INTO T_YardG1T0 (ID, H1, H2, H3, H4, H5, H6, H7, H8, H9, H10, H11, H12, H13, H14, H15, H16, H17, H18, H19, H20, H21, H22, H23, H24, H25, H26, H27) VALUES
    (1, 349, 504, 388, 182, 362, 354, 516, 191, 379, 437, 415, 178, 546, 397, 373, 157, 500, 390, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL);

-- Yards, green 1, tee 1.
INSERT INTO T_YardG1T1 (ID, H1, H2, H3, H4, H5, H6, H7, H8, H9, H10, H11, H12, H13, H14, H15, H16, H17, H18, H19, H20, H21, H22, H23, H24, H25, H26, H27) VALUES
    (1, 327, 471, 360, 168, 340, 325, 479, 176, 353, 409, 389, 159, 515, 375, 348, 144, 470, 364, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL);

-- Yards, green 1, tee 2.
INSERT INTO T_YardG1T2 (ID, H1, H2, H3, H4, H5, H6, H7, H8, H9, H10, H11, H12, H13, H14, H15, H16, H17, H18, H19, H20, H21, H22, H23, H24, H25, H26, H27) VALUES
    (1, 292, 431, 327, 153, 304, 296, 443, 161, 324, 381, 358, 141, 472, 342, 316, 128, 427, 328, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL);

-- Yards, green 1, tee 3.
INSERT INTO T_YardG1T3 (ID, H1, H2, H3, H4, H5, H6, H7, H8, H9, H10, H11, H12, H13, H14, H15, H16, H17, H18, H19, H20, H21, H22, H23, H24, H25, H26, H27) VALUES
    (1, 262, 385, 286, 126, 275, 254, 392, 134, 278, 340, 317, 116, 433, 310, 281, 107, 387, 294, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL);

-- Course rating x100 (G<green>C<nines>T<tee>) and slope (S<green>C<nines>T<tee>).
INSERT INTO T_CourseRate (ID, G1C12T0, G1C13T0, G1C23T0, G2C12T0, G2C13T0, G2C23T0, G1C12T1, G1C13T1, G1C23T1, G2C12T1, G2C13T1, G2C23T1, G1C12T2, G1C13T2, G1C23T2, G2C12T2, G2C13T2, G2C23T2, G1C12T3, G1C13T3, G1C23T3, G2C12T3, G2C13T3, G2C23T3, S1C12T0, S1C13T0, S1C23T0, S2C12T0, S2C13T0, S2C23T0, S1C12T1, S1C13T1, S1C23T1, S2C12T1, S2C13T1, S2C23T1, S1C12T2, S1C13T2, S1C23T2, S2C12T2, S2C13T2, S2C23T2, S1C12T3, S1C13T3, S1C23T3, S2C12T3, S2C13T3, S2C23T3) VALUES
    (1, 7220, NULL, NULL, NULL, NULL, NULL, 7040, NULL, NULL, NULL, NULL, NULL, 6870, NULL, NULL, NULL, NULL, NULL, 6700, NULL, NULL, NULL, NULL, NULL, 130, NULL, NULL, NULL, NULL, NULL, 125, NULL, NULL, NULL, NULL, NULL, 120, NULL, NULL, NULL, NULL, NULL, 115, NULL, NULL, NULL, NULL, NULL);

-- Competition members: MeiboOpt2 group, MeiboOpt3 start course, MeiboOpt4 start time, MeiboOpt5 sex, MeiboOpt6 "" or 不参加, MeiboOpt7 leader.
INSERT INTO T_Meibo (ID, Name, Furigana, MainUser, Male, BirthDate, MobTel, HomeTel, WorkTel, Fax, MobMail, WebMail, YuubinNo, Address, Company, Note, PlayDate, JGAHdcp, OldHdcp, Temp, CmpHdcp, MeiboOpt2, MeiboOpt3, MeiboOpt4, MeiboOpt5, MeiboOpt6, MeiboOpt7) VALUES
    (2, '小原　次郎', 'ｵﾊﾗｼﾞﾛｳ', 0, 1, '1955-03-10 00:00:00', '', '', '', '', '', '', '', '', '小原商事', '', '2026-11-14 00:00:00', 14.6, 14.6, 0, 15, '01', 'OUT', '8:00', '男', '', 'Y'),
    (3, '石井　正和', 'ｲｼｲﾏｻｶｽﾞ', 0, 1, '1963-07-21 00:00:00', '', '', '', '', '', '', '', '', '石井工務店', '', '2026-11-14 00:00:00', NULL, NULL, 0, 20, '01', 'OUT', '8:00', '男', '', ''),
    (4, '中村　由美', 'ﾅｶﾑﾗﾕﾐ', 0, 0, '1972-09-02 00:00:00', '', '', '', '', '', '', '', '', '小原商事', '', '2026-11-14 00:00:00', NULL, NULL, 0, 28, '01', 'OUT', '8:00', '女', '', ''),
    (5, '松本　隆', 'ﾏﾂﾓﾄﾀｶｼ', 0, 1, '1968-12-15 00:00:00', '', '', '', '', '', '', '', '', 'まつもと商会', '', '2026-11-14 00:00:00', 9.8, 9.8, 0, 10, '01', 'OUT', '8:00', '男', '', ''),
    (6, '井上　大輔', 'ｲﾉｳｴﾀﾞｲｽｹ', 0, 1, '1980-04-08 00:00:00', '', '', '', '', '', '', '', '', '小原商事', '', '2026-11-14 00:00:00', NULL, NULL, 0, 22, '01', 'IN', '8:00', '男', '', 'Y'),
    (7, '林　和夫', 'ﾊﾔｼｶｽﾞｵ', 0, 1, '1950-01-30 00:00:00', '', '', '', '', '', '', '', '', '林税理士事務所', '', '2026-11-14 00:00:00', 18, 18, 0, 18, '01', 'IN', '8:00', '男', '', ''),
    (8, '清水　明美', 'ｼﾐｽﾞｱｹﾐ', 0, 0, '1975-06-11 00:00:00', '', '', '', '', '', '', '', '', '小原商事', '', '2026-11-14 00:00:00', NULL, NULL, 0, 30, '01', 'IN', '8:00', '女', '', ''),
    (9, '森　勇気', 'ﾓﾘﾕｳｷ', 0, 1, '1985-10-05 00:00:00', '', '', '', '', '', '', '', '', '小原商事', '', '2026-11-14 00:00:00', NULL, NULL, 0, 24, '01', 'IN', '8:00', '男', '', ''),
    (10, '池田　修', 'ｲｹﾀﾞｵｻﾑ', 0, 1, '1960-08-19 00:00:00', '', '', '', '', '', '', '', '', 'いけだ不動産', '', NULL, 16.2, 16.2, 1, 16, '', '', '', '男', '不参加', ''),
    (11, '前田　聡子', 'ﾏｴﾀﾞｻﾄｺ', 0, 0, '1978-02-14 00:00:00', '', '', '', '', '', '', '', '', '小原商事', '', NULL, NULL, NULL, 1, 26, '', '', '', '女', '不参加', '');

-- The competition round.
INSERT INTO T_PlayInfo (ID, ClubID, ClubName, ClubFurigana, Date, FrontCourseN, BackCourseN, GreenN, CoPlayer1, CoPlayer2, CoPlayer3, StartHr, StartMin, Wether, Wind, Temperature, PlayFee, MealFee, OtherFee, TransPortFee, PlaySelf, Memo, Instart, HalfRound, PlayOpt1, PlayOpt2) VALUES
    (1, 1, '印旛の杜ゴルフクラブ', 'ｲﾝﾊﾞﾉﾓﾘｺﾞﾙﾌｸﾗﾌﾞ', '2026-11-14 00:00:00', 1, 1, NULL, '', '', '', '8', '0', '晴れ', '弱い', '普通', '13500', '2000', '3000', '18500', 0, '参加費3,000円（賞品代）', 'N', 'N', '', '');

-- Every member has a row for the round: PlyNmOpt1 competition handicap, PlyNmOpt2-4 group, course, time, PlyNmOpt5 "" or 不参加, PlyNmOpt7 leader.
INSERT INTO T_PlayName (ID, PlayInfoID, Date, Name, TeeN, Memo, PlyNmOpt1, PlyNmOpt2, PlyNmOpt3, PlyNmOpt4, PlyNmOpt5, PlyNmOpt7) VALUES
    (1, 1, '2026-11-14 00:00:00', '[COMPE]', 1, '', NULL, NULL, NULL, NULL, NULL, NULL),
    (2, 1, '2026-11-14 00:00:00', '小原　次郎', 1, '', '15', '01', 'OUT', '8:00', '', 'Y'),
    (3, 1, '2026-11-14 00:00:00', '石井　正和', 1, '', '20', '01', 'OUT', '8:00', '', ''),
    (4, 1, '2026-11-14 00:00:00', '中村　由美', 3, '', '28', '01', 'OUT', '8:00', '', ''),
    (5, 1, '2026-11-14 00:00:00', '松本　隆', 1, 'ベスグロ', '10', '01', 'OUT', '8:00', '', ''),
    (6, 1, '2026-11-14 00:00:00', '井上　大輔', 1, 'ドラコン(11H)', '22', '01', 'IN', '8:00', '', 'Y'),
    (7, 1, '2026-11-14 00:00:00', '林　和夫', 1, 'ニアピン(4H)', '18', '01', 'IN', '8:00', '', ''),
    (8, 1, '2026-11-14 00:00:00', '清水　明美', 3, '', '30', '01', 'IN', '8:00', '', ''),
    (9, 1, '2026-11-14 00:00:00', '森　勇気', 1, '', '24', '01', 'IN', '8:00', '', ''),
    (10, 1, '2026-11-14 00:00:00', '池田　修', NULL, NULL, '16', '', '', '', '不参加', ''),
    (11, 1, '2026-11-14 00:00:00', '前田　聡子', NULL, NULL, '26', '', '', '', '不参加', '');

-- Strokes (H19 OUT, H20 IN, H21 TOTAL); PlyScOpt1 = the Peoria handicap of the result.
INSERT INTO T_PlaySc (ID, H1, H2, H3, H4, H5, H6, H7, H8, H9, H10, H11, H12, H13, H14, H15, H16, H17, H18, H19, H20, H21, PlyScOpt1) VALUES
    (1, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (2, 6, 6, 4, 4, 4, 6, 6, 3, 4, 4, 5, 4, 5, 3, 5, 3, 5, 6, 43, 40, 83, '9.6'),
    (3, 5, 6, 6, 5, 6, 4, 5, 4, 5, 4, 5, 5, 5, 5, 5, 3, 7, 6, 46, 45, 91, '14.4'),
    (4, 7, 6, 5, 5, 5, 5, 7, 5, 7, 6, 5, 4, 5, 5, 6, 3, 5, 6, 52, 45, 97, '21.6'),
    (5, 5, 5, 6, 5, 4, 5, 6, 4, 4, 3, 4, 3, 7, 3, 3, 3, 6, 4, 44, 36, 80, '3.6'),
    (6, 5, 6, 6, 6, 5, 5, 6, 5, 5, 5, 6, 3, 5, 5, 4, 2, 4, 5, 49, 39, 88, '14.4'),
    (7, 5, 6, 7, 6, 4, 5, 7, 4, 3, 4, 4, 4, 6, 6, 5, 4, 6, 4, 47, 43, 90, '12'),
    (8, 5, 7, 5, 5, 4, 5, 6, 4, 6, 5, 8, 5, 6, 6, 6, 4, 8, 6, 47, 54, 101, '24'),
    (9, 5, 6, 4, 5, 4, 4, 7, 5, 7, 5, 6, 5, 5, 5, 5, 5, 7, 5, 47, 48, 95, '16.8');

-- No putts were recorded.
INSERT INTO T_PlayPat (ID, H1, H2, H3, H4, H5, H6, H7, H8, H9, H10, H11, H12, H13, H14, H15, H16, H17, H18, H19, H20, H21) VALUES
    (1, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (2, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (3, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (4, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (5, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (6, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (7, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (8, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (9, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL);

-- Competition settings of round 1: H0-H17 hidden holes, HdcpMode 4 = 新ペリア, Priority 3 = matching.
INSERT INTO T_CompeParam (ID, H0, H1, H2, H3, H4, H5, H6, H7, H8, H9, H10, H11, H12, H13, H14, H15, H16, H17, HdcpMode, MaxHdcp, Priority, PeriPar, CompeName, StrkLimit, CompeOpt1, CompeOpt2, CompeOpt3, CompeOpt4, CompeOpt5, CompeOpt6) VALUES
    (1, 1, 1, 0, 1, 1, 1, 0, 0, 1, 1, 1, 1, 1, 1, 1, 0, 0, 0, 4, 36, 3, 48, '小原商事 月例コンペ 11月度', -20, '08:00', '7', 'False', '08:00', '1', '');
