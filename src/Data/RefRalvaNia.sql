-- Rows of the empty template RefRalvaNia.mdb: the settings row and a main member with no name yet.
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
VALUES (1, '', '', 1, 1, '2000-01-01 00:00:00', '', '', '', '', '', '', '', '', '', '', 0, '', '', '', '', '男', '', '');
