' Assigns hover help text to many controls on the main form through the shared ToolTipS component,
' in one routine that can be rerun. It first works out a display name for the main user. It then
' registers fixed Japanese explanations control by control, grouped roughly by screen: score card,
' competition and member list, statistics, course information, settings and backup, and course
' data maintenance. A few texts are built from current values (the user name, HyousiTitle,
' txtNewVerNo.Text and txtClubName.Text), and several choose between two wordings by UserDataMode,
' so the result depends on state read at the moment of the call. Option Compare Text makes this
' file's string comparisons, including the empty-name test, use text comparison instead of binary
' comparison.
Option Compare Text

Partial Public Class frmRalvaNia
    Inherits Form

#Region "●●● PubROUTINES SUB ルーチン サブ ●●● "

    ''' <summary>
    ''' Run this only after the controls and ToolTipS exist, and after the user name and
    ''' UserDataMode are settled. Each SetToolTip call stores the finished string as it is built at
    ''' that moment. Calling the routine again is how the texts get refreshed, because a later
    ''' SetToolTip for the same control replaces its earlier text instead of adding a second one.
    ''' </summary>
    Private Sub SetToolTip_G()

        Dim aName As String
        ' The name is fetched once and reused in two tooltips below, for cmbScPlayerName and
        ' txtCompeFreeMemo, so both always name the same person.
        aName = GetCurMbUserName()

        ' If the lookup returns nothing usable, a generic label meaning "main user" takes its
        ' place. In Visual Basic a Nothing string also equals "" under =, so a missing name takes
        ' this same branch.
        If aName = "" Then aName = "メインユーザー"

        ' Score-card screen: club search, play date, co-player and rating controls.
        ToolTipS.SetToolTip(btnNewPlayInfoData, "「ゴルフ場検索」画面を表示します。")

        ' ControlChars.NewLine splits the tooltip into separate displayed lines. Every multi-line
        ' text below uses the same pattern.
        ToolTipS.SetToolTip(txtScClubName, "ゴルフ場名は、上の「新規ラウンド」ボタンで入力します。" & ControlChars.NewLine &
                                               "新しいラウンドは、同じゴルフ場でも再度入力します。")
        ToolTipS.SetToolTip(lblScPlyDate, "設定しないと本日の日付になります。")
        ToolTipS.SetToolTip(btnClearCoPlayer, "同伴者をクリアします。")
        ToolTipS.SetToolTip(btnScChangePlayDate, "現在表示されているラウンドのプレイ日を変更します。新しいラウンドではありません。")

        ToolTipS.SetToolTip(lblJGARateMemo, "新JGAHDCP の算出には、上記２つのレートを登録、保存する必要があります。")
        ToolTipS.SetToolTip(btnScJGA_HP, "JGA のホームページを表示し、上記２つのレートを取得します。")

        ToolTipS.SetToolTip(lblScPlayTee, "JGAHDCP の算出にプレイしたティーの情報が必要です。")
        ToolTipS.SetToolTip(lblScGreen, "JGAHDCP の算出にプレイしたグリーンの情報が必要です")
        ToolTipS.SetToolTip(btnScSaveJGARate, "JGA ハンディキャップの算出に必要な上記レートを登録します。")
        ToolTipS.SetToolTip(lblScPlayerName, "スコアを入力するプレイヤを選択します。")

        ' Tells the user that play date, green and memo settings can be edited only for the
        ' resolved main-user name. If the lookup came back empty, the fallback label appears in
        ' the sentence instead.
        ToolTipS.SetToolTip(cmbScPlayerName, "スコアを入力するプレイヤを選択します。" & ControlChars.NewLine &
            "「プレイ日」「使用Green」「メモ」等の設定は、プレイヤ名が " & aName & " の場合のみ設定できます。")

        ToolTipS.SetToolTip(cmbScFrontCourse, "27ホールのため、コース名を設定します。")
        ToolTipS.SetToolTip(cmbScBackCourse, "27ホールのため、コース名を設定します。")
        ToolTipS.SetToolTip(btnScoreInput, "打数の１ホール目が選択されます。数字キー画面が表示されます。")

        ToolTipS.SetToolTip(lblScCourseYards, "＊；距離が入力されていないティーを他のティーの距離で代用表示。")
        ToolTipS.SetToolTip(lblScCoursePar, "「コース情報」で登録されているコースの PAR です。変更が必要な場合は、「コース情報」頁で修正して下さい。")

        ToolTipS.SetToolTip(lblScDasuu, "キーボード又は、画面に表示された数字キーで打数を入力します。" & ControlChars.NewLine &
            "打数の修正は、修正箇所をクリックします。")
        ToolTipS.SetToolTip(lblScPatSuu, "必須ではありませんが、パット数を入力すると、より詳細な分析ができます。")

        ToolTipS.SetToolTip(btnPlayDataUpdateMain, "入力したスコアデータは自動的に保存されますが、このボタンで明示的に保存できます。")

        ToolTipS.SetToolTip(btnPlayInfoDelete, "選択したラウンドのプレイデータを全削除します。")
        ToolTipS.SetToolTip(lblScSortClub, "選択したコースのラウンドを表示。")
        ToolTipS.SetToolTip(cmbScSortClub, "表示するゴルフ場を特定します。")
        ToolTipS.SetToolTip(btnMovePlayBack, "次のラウンドを表示します。")
        ToolTipS.SetToolTip(btnMovePlayNext, "一つ前のラウンドを表示します。")

        ToolTipS.SetToolTip(lblDetalOption, "「設定」画面で設定した「オプション スコアデータ」を入力します。" & ControlChars.NewLine &
            "有効な項目は左端の白枠にチェックを入れて下さい。")

        ToolTipS.SetToolTip(lblScMemoTitle, "現ラウンドのメモです。入力は任意です。")
        ToolTipS.SetToolTip(cmbPlayStartHr, "スタート時刻")

        ToolTipS.SetToolTip(chkHalfRound, "ハーフプレイは打数の入力はできますが、分析などには反映されません。")
        ToolTipS.SetToolTip(txtScConditionMemo, "このラウンドの任意のメモ欄です。")
        ' The text is built with aName, so if the main user is renamed after this call, the
        ' tooltip keeps the old name until the routine runs again.
        ToolTipS.SetToolTip(txtCompeFreeMemo, "このラウンドのコンペについて記入します。プレイヤ名が " & aName & " のときのみ入力できます。")

        ToolTipS.SetToolTip(btnSwingMemoDelete, "選択した文字を削除します。")
        ToolTipS.SetToolTip(btnSwingMemoSave, "入力したメモを保存します。")
        ToolTipS.SetToolTip(btnShowPhoto, "ラウンドごとの写真を表示または、登録保存します。")

        ToolTipS.SetToolTip(btnScCompeHdcp, "コンペの競技方式を設定します。")
        ToolTipS.SetToolTip(btnPlayDataUpdate, "成績表を更新し、最新のデータを表示します。")
        ToolTipS.SetToolTip(chkShowAllScore, "成績表が画面全体に表示されます。")
        ToolTipS.SetToolTip(btnScPeriaSetColParam, "成績表で表示、印刷する項目を設定します。各項目の幅も設定できます。")

        ToolTipS.SetToolTip(btnScInsatuScore, "成績表を印刷します。印刷する項目は「表示項目設定」ボタンで設定します。" & ControlChars.NewLine &
                                                "右クリックでエクセル用のCSVデータファイルを出力します。")

        ToolTipS.SetToolTip(btnScDeleteScore, "成績表で、選択されたプレイヤのスコアデータを削除します。")
        ToolTipS.SetToolTip(btnCnvCsvToScore, "コンペ成績表をCSVデータからインポートします。" & ControlChars.NewLine &
            "参加プレイヤの氏名と各ホールの打数を入力できます。" & ControlChars.NewLine & "１ホール目の項目名は、１（又は1H）とします。")

        ' UserDataMode = 3 selects alternative wording. It also decides whether lblJyusyouMei gets
        ' a tooltip at all, because the Else branch sets only btnSwingMemo. HyousiTitle is read
        ' once, when the string is concatenated.
        If UserDataMode = 3 Then
            ToolTipS.SetToolTip(btnSwingMemo, "「" & HyousiTitle & "」 に関するメモを保存します。全ラウンド共通です。")
            ToolTipS.SetToolTip(lblJyusyouMei, "成績表リストの「氏名」を選択し、上欄に受賞名を入力します。")
        Else
            ToolTipS.SetToolTip(btnSwingMemo, "スウィングやプレイに関する備忘録（メモ）を作成します。ラウンドとは無関係に保存できます。")
        End If

        ToolTipS.SetToolTip(btnMovePageLeft, "画面全体を右にシフトし元の位置に戻します。")
        ToolTipS.SetToolTip(btnMovePageRight, "画面の右端が切れて枠外の場合に、全体を左にシフトします。")
        ToolTipS.SetToolTip(btnMovePageDown, "画面の下が切れて表示されない場合に、全体を上にシフトします。")
        ToolTipS.SetToolTip(btnMovePageUp, "画面全体を下にシフトし元の位置に戻します。")
        ToolTipS.SetToolTip(btnOpenBlankCard, "OB 等のオプションも記入できる空白スコアカードを印刷します。")

        ToolTipS.SetToolTip(lblMbMemberName, "新規仲間（メンバー）の氏名を入力します。登録済みのメンバーのデータを変更する場合は、下記のリストから氏名を選択します。")
        ToolTipS.SetToolTip(btnMeiboUpdate, "左記の「氏名」欄に入力した仲間（メンバー）のデータをを新規に登録、又は変更します。")
        ToolTipS.SetToolTip(btnMeiboCancel, "「氏名」欄をクリアします。")

        ToolTipS.SetToolTip(btnCnvCsvToMember, "メンバーをCSVデータからインポートします。" & ControlChars.NewLine & "登録済みのメンバーは上書きされます。")

        ' Same mode test. With 3, the checkbox is described as marking a registered member who is
        ' absent from this round; otherwise it is described as temporarily registering an
        ' occasional companion.
        If UserDataMode = 3 Then
            ToolTipS.SetToolTip(chkMeiboTemp, "メンバーとして登録されているが、今回のラウンドでは不参加の場合にチェックを入れます。")
        Else
            ToolTipS.SetToolTip(chkMeiboTemp, "普段ほとんど一緒にプレイしない仲間を一時登録します。" & ControlChars.NewLine &
                                                        "一時登録者はリストの後方に表示じされます。")
        End If

        ToolTipS.SetToolTip(chkMemberLeader, "コンペの組合わせを作成したとき、各組１名指定します。")
        ToolTipS.SetToolTip(lblNakamaHDCP, "コンペ競技方式で「仲間内HDCP」を選択した場合は、参加者全員の設定が必要です。")
        ToolTipS.SetToolTip(lblMeiboJGAHdcp, "メンバーの新規登録時にのみ設定できます。" & ControlChars.NewLine &
            "JGAHDCP算出の初期値として使用されます。空白の場合は初期値として 36.5 が使用されます。")

        ' Both wordings describe Shift+click as a bulk delete. They differ only in which group is
        ' removed, absentees or temporary registrants, which matches the two chkMeiboTemp wordings
        ' above.
        If UserDataMode = 3 Then
            ToolTipS.SetToolTip(btnMeiboDelete, "選択したメンバーを登録から削除します。" & ControlChars.NewLine &
                "Shift キーを押しながらクリックすると、不参加者全員を一括削除します。")
        Else
            ToolTipS.SetToolTip(btnMeiboDelete, "選択した仲間を登録から削除します。" & ControlChars.NewLine &
                "Shift キーを押しながらクリックすると、一時登録者全員を一括削除します。")
        End If

        ToolTipS.SetToolTip(chkMeiboSyousai, "電話番号、メールアドレス等を登録する場合は、チェックを入れます。")
        ToolTipS.SetToolTip(lblCompeGrpNo, "組合わせを手動で設定、又は自動作成を修正する場合にグループ番号を入力します。")
        ToolTipS.SetToolTip(lblCompeGrpCrs, "組合わせを手動で設定、又は自動作成を修正する場合に設定します。")
        ToolTipS.SetToolTip(lblCompeStartTime, "スタート時刻を設定します。")

        ' Advises that automatic start times also need a start interval set in the
        ' competition-format dialog.
        ToolTipS.SetToolTip(btnMbAutoGrp, "組合わせを自動作成します。作成後、必要に応じ手動で調整します。" & ControlChars.NewLine &
            "スタート時刻も自動算出する場合は、「競技方式設定」で「スタート間隔」を設定します。")

        ToolTipS.SetToolTip(btnGetCompeGrpList, "自動または手動で作成された組合わせ表を表示、印刷します。")
        ToolTipS.SetToolTip(btnMbGrpNoClear, "作成した組合わせをリセットします。")

        ToolTipS.SetToolTip(btnMbAllEntry, "全員を参加にします。(「不参加」が空白になる。）" & ControlChars.NewLine &
            "実行後右クリックで不参加者を個別に設定します。")
        ToolTipS.SetToolTip(btnMbNoEntry, "全員を不参加にします。" & ControlChars.NewLine & "実行後右クリックで参加者を個別に設定します。")
        ToolTipS.SetToolTip(btnUnDoGrpEntry, "変更した組合わせ及び、参加不参加を元に戻します。")
        ToolTipS.SetToolTip(chkGrpByHdcp, "仲間内HDCP の合計がグループごとに平均化するように組み分けをします。")

        ' When UserDataMode is 3, rbtnMeiboDgrdRound gets no call here, so it keeps any tooltip it
        ' was given earlier, or none.
        If UserDataMode <> 3 Then
            ToolTipS.SetToolTip(rbtnMeiboDgrdRound, "直近でプレイした仲間の順で表示します。")
        End If

        ToolTipS.SetToolTip(rbtnMeiboDgrdScore, "指定された期間の全員の総合スコアを表示します。")
        ToolTipS.SetToolTip(btnMeiboDgrdUpdate, "期間を変更した時、表示を更新します。")

        ' The member-list radio button gets a competition-oriented description under mode 3, and a
        ' plain register-or-edit description otherwise.
        If UserDataMode = 3 Then
            ToolTipS.SetToolTip(rbtnMeiboDgrdJyuusyoroku, "メンバーを新規に登録、または、コンペの組合わせ作成、参加、不参加などの設定をする場合に選択します。")
        Else
            ToolTipS.SetToolTip(rbtnMeiboDgrdJyuusyoroku, "仲間を新規に登録、または、データの修正をする場合に選択します。")
        End If

        ToolTipS.SetToolTip(btnMeiboSetColParam, "表示、印刷する項目を設定します。")
        ToolTipS.SetToolTip(btnMbInsatuMenber, "下記に表示されている表を印刷します。" & ControlChars.NewLine & "右クリックでエクセル用のCSVデータファイルを出力します。")
        ToolTipS.SetToolTip(btnJGAHdcpUpdate, "JGA HDCP は自動的に算出されますが、条件やデータの変更をした場合に実行します。")

        ToolTipS.SetToolTip(btnInsatuCompeGrpList, "組合わせ表を印刷します。" & ControlChars.NewLine & "右クリックでCSV組合わせデータファイルを出力します。")
        ToolTipS.SetToolTip(txtCompeGrpMeetTime, "設定された「開催日」と、この欄に入力された文が、組合わせ表のタイトルとして印刷されます。")

        ' Statistics screen: period selection, player and club filters, printing and graph zoom.
        ToolTipS.SetToolTip(rbtnStScore, "全プレイヤの指定期間のスコアデータを表またはグラフで表示します。")
        ToolTipS.SetToolTip(rbtnStAvrg, "全プレイヤの月平均、年平均のスコアデータを表またはグラフで表示します。")
        ToolTipS.SetToolTip(rbtnStAnalize, "打数を横軸に他のデータをグラフで表示します。")
        ToolTipS.SetToolTip(rbtnStKikan, "何年前からのデータを表示するか設定します。")
        ToolTipS.SetToolTip(rbtnStKijitu, "データを表示する期間を指定します。設定後に右の「更新」ボタンを押します。")
        ToolTipS.SetToolTip(lblStPlayerName, "スコアデータを表示するプレイヤを指定します。")
        ToolTipS.SetToolTip(cmbStClubName, "指定したゴルフ場だけのデータを表示します。")
        ToolTipS.SetToolTip(btnUpdateStDgrd, "期間を変更した時、表示データを更新します。")
        ToolTipS.SetToolTip(btnStAnalizeSetColParam, "「表」表示の場合、印刷する項目を設定します。")
        ToolTipS.SetToolTip(btnStInsatuAll, "表を印刷します。右クリックでエクセル用の CSV データを出力します。" & ControlChars.NewLine &
            "グラフの場合は、「Prt Sc」キーでコピーし、「ペイント」で印刷します。")
        ToolTipS.SetToolTip(chkReverseDateOrder, "グラフの横軸の時系列を昇順、降順に変更する。")

        ToolTipS.SetToolTip(lblStJGAHDCP, "ラウンド数などの条件を満たすと自動的に算出されます。")
        ToolTipS.SetToolTip(btnStZoomIn, "グラフの横軸、または縦軸を拡大します。")
        ToolTipS.SetToolTip(btnStZoomOut, "グラフの横軸、または縦軸を縮小します。")

        ToolTipS.SetToolTip(rbtnStGraphSvp, "PAR3、Par4、Par5別のデータ（打数からPAR値を引いた値）を表示します。")

        ToolTipS.SetToolTip(cmbStRoundAvrg, "平均値を算出するラウンド数を設定します。")
        ToolTipS.SetToolTip(lblStAvrgPat, "平均パット数。カッコ内の数値は、ParOnしたホールの平均パット数 。")
        ' The par-on definition in this text counts reaching the green in par minus two strokes or
        ' fewer; on a par 4 that means on in 2 or better.
        ToolTipS.SetToolTip(lblStParOn, "パーオン率。パーから２を引いた数以下でグリーンにオンしたホールの割合。")
        ' Because bogey-on includes par-on, a hole reached in 2 on a par 4 counts toward both
        ' rates.
        ToolTipS.SetToolTip(lblStBogeyOn, "ボギーオン率。ボギーオンはパーオンを含みます。")
        ToolTipS.SetToolTip(lblStParKeep, "パーセーブ率。スコアがパーかパーより良いホールの割合。")
        ToolTipS.SetToolTip(lblStRecvr, "リカバリー率。パーオンしないホールでパーかそれより良いスコアを獲得した割合。")
        ToolTipS.SetToolTip(lblStFwyKeep, "フェアウェイキープ率。")
        ToolTipS.SetToolTip(lblStSandSave, "サンドセーブ率。クロスバンカーに入ってから、２打以内でカップインした割合。")
        ToolTipS.SetToolTip(cmbAvgDetail, "OB 等のその他のオプションデータを選択します。")

        ' Course-information screen: club registration, green and grass names, homepage link and
        ' past-score lookup.
        ToolTipS.SetToolTip(btnNewCourseInfoData, "登録済ゴルフ場」のリストに無い新規のゴルフ場を登録します。")
        ToolTipS.SetToolTip(lblCiClubName, "コースのデータを変更する場合は、「登録済ゴルフ場」のリストから該当するゴルフ場を選択します。")
        ToolTipS.SetToolTip(lblCiGreenName, "２Green の場合、「スコアカード」で選択するグリーン名です。")
        ToolTipS.SetToolTip(lblCiGrassName, "芝種の設定は必須ではありません。")
        ToolTipS.SetToolTip(txtClubHomePage, "ホームページのアドレスです。")
        ToolTipS.SetToolTip(btnCiClubHP, "ボタンをクリックすると、このコ－スのホームページが表示されます。")
        ToolTipS.SetToolTip(btnShowLastScore, "このコースの過去のプレイデータが表示されます。")

        ToolTipS.SetToolTip(btnJGA_HP, "JGA HDCP を算出するには、「コースレート」と「スロープレート」の値が必要です。JGAのHPから最新のデータを取得して下さい。" & ControlChars.NewLine & " ")
        ToolTipS.SetToolTip(btnCiSaveJGARate, "「JGAコースレート」と「JGAスロープレート」を切替ます。")

        ' A three-line disclaimer joined with ControlChars.NewLine. It states that the handicap
        ' calculated here is for reference only.
        ToolTipS.SetToolTip(txtJGARateName, "当ソフトで算出されたJGA ハンディキャップはあくまで参考値で、正式な競技等では使用できません。" & ControlChars.NewLine &
            "オフィシャル JGA ハンディキャップインデックスは、JGA が運用する NEW J-sys を通してのみ取得できます。" & ControlChars.NewLine &
            "詳細はＪＧＡのホームページ を参照下さい。")

        ToolTipS.SetToolTip(lblCiCourseHDCP, "コースの HDCP値です。入力は必須ではありません。")
        ToolTipS.SetToolTip(lblCiYardage, "コースの ホール毎の Yardage値です。入力は必須ではありません。")
        ' These two tooltips link address data to prefecture search and require the prefecture
        ' name, while the katakana reading below serves the alphabetical-order search.
        ToolTipS.SetToolTip(lblCiAddress, "コースの住所はゴルフ場の検索で「県別」で使用します。")
        ToolTipS.SetToolTip(txtClubAddress, "都道府県名は必須です。")
        ToolTipS.SetToolTip(lblCiCourseKatakana, "ゴルフ場の検索で「五十音順」で使用します。")

        ToolTipS.SetToolTip(btnCourseInfoUpDate, "入力したコースデータを明示的に登録、保存します。")
        ToolTipS.SetToolTip(btnCourseInfoInputCancel, "変更したコースデータを元に戻します。")

        ToolTipS.SetToolTip(lblCiClubNameKensaku, "コースのデータを変更する場合、下記のリストからゴルフ場を選択します。")

        ToolTipS.SetToolTip(rbtnClubKensakuRireki, "過去にプレイしたことがあるコースのみ表示します。")

        ' The four shift buttons share identical text, describing a Shift-key action that moves
        ' all data one row and is meant for design time only.
        ToolTipS.SetToolTip(btnYardShiftUp, "Shift キーで全データを１行分上方にシフトする。デザイン時専用。")
        ToolTipS.SetToolTip(btnYardShiftDown, "Shift キーで全データを１行分下方にシフトする。デザイン時専用。")
        ToolTipS.SetToolTip(btnRateShiftUp, "Shift キーで全データを１行分上方にシフトする。デザイン時専用。")
        ToolTipS.SetToolTip(btnRateShiftDown, "Shift キーで全データを１行分下方にシフトする。デザイン時専用。")

        ' Describes a Shift-key swap of the two green names and all their data, so that one green
        ' type is displayed first.
        ToolTipS.SetToolTip(btnExchangeGreen, "Shift キーで2Green の名前と全データを入れ替える。（ベントをコーライより先に表示するため）。")

        ' Settings screen: initial options, score colours, preferred prefectures, default tee and
        ' green names, and backup and restore.
        ToolTipS.SetToolTip(lblIniScrCardSettei, "本ソフトの初期設定です。設定はいつでも変更できます。")
        ToolTipS.SetToolTip(chkIniNewJgaHDCP, "JGAハンディキャップインデックスの自動算出に、新JGA規格を適用する。チェックを入れることをお薦めします。")
        ToolTipS.SetToolTip(chkIniHdcpRound, "正規の新JGAHDCP は、５ラウンド以上のプレイが必要ですが、参考値を知りたい場合にチェックを入れます。")
        ToolTipS.SetToolTip(chkIniCompactSC, "画面が小さい場合、または最小限の機能しか使用しない場合にチェックを入れます。")
        ToolTipS.SetToolTip(chkIniShowSoftKB, "キーボードを使用した方が、画面の数字キーを使うより効率的です。")
        ToolTipS.SetToolTip(chkIniScoreSaveMsg, "入力されたスコアデータは、自動的に保存されます。" & ControlChars.NewLine &
            "その都度メッセージを出すのはお薦めできません。")
        ToolTipS.SetToolTip(chkIniScSwitchPlayInfoMemo, "画面が小さい場合や、メモ欄のサイズを広くしたい場合にチェックを入れます。")
        ToolTipS.SetToolTip(lblIniMemoSize, "プレイメモ用のスペースを大きくします。")
        ToolTipS.SetToolTip(lblIniOptionSettei, "フェアウェイキーープ、ＯＢなどのデータの設定です。")

        ' Setting the count to 0 turns the optional score data off entirely; other values choose
        ' how many items, in the listed order, are shown.
        ToolTipS.SetToolTip(cmbIniDetailN, "下記の順序で何番まで表示するかを設定します。" & ControlChars.NewLine &
            "オプションを使用しない場合は 0 に設定します。")

        ToolTipS.SetToolTip(lblIniDetailName, "スコアカード頁に表示される略号です。" & ControlChars.NewLine &
            "No5 から No8 までは任意に設定できます。")
        ToolTipS.SetToolTip(lblDetailMeaning, "No5 から No8 までは任意に設定できます。")

        ToolTipS.SetToolTip(lblIniScrColor, "スコアを入力した時に表示される色を設定します。")
        ToolTipS.SetToolTip(lblIniPriKenName, "よく使用する都道府県を優先順に設定します。")
        ToolTipS.SetToolTip(lblTeeGreenDfltName, "コース情報で初期値として使用します。")
        ToolTipS.SetToolTip(lblDataBackUpTitle, "使用している機器が故障してデータが読み出せなくなった時のため、外部の記憶装置にデータを保存します。")
        ToolTipS.SetToolTip(btnIniSaveCurData, "ハードディスクが故障した時にそなえ、定期的にデータをバックアップ保存します。")
        ToolTipS.SetToolTip(btnReadBackUpData, "ハードディスクが故障した時、または新しいＰＣを使用する場合に、バックアップしてあったデータを読出します。")
        ToolTipS.SetToolTip(btnGFToiawase, "最新のバージョンを確認できます。（バージョンアップをする場合はRalvaNia を終了してから実行してください。）")
        ToolTipS.SetToolTip(btnUndoAllData, "全てのデータを今回の起動時のデータに戻します。")

        ' The text describes this button as reusing a club slot marked Deleted so that MaxID stays
        ' unchanged, unlike a normal new registration.
        ToolTipS.SetToolTip(btnNewClubReplace, "「Deleted」された使用していないコースに上書きで新規コースを登録する。新規に登録してもMaxID を保つのが通常の「新規登録」と異なる。")
        ToolTipS.SetToolTip(btnSetClubDataDeleted, "Deleted をYにセットし、新規登録を取り消す。新規以外では使用しない事。")

        ' The import and export tooltips each list their modifier-key variants on one line: a
        ' plain click acts on the displayed club, Shift on all clubs, Ctrl on a chosen prefecture,
        ' and Alt on a chosen ExpVer.
        ToolTipS.SetToolTip(btnImportClubData, "表示中のゴルフ場のデータをインポート。  [Shift]；全ゴルフ場データをインポート。  [Ctrl]；「指定された県のみインポート。  [Alt]；指定したExpVerのみをインポート。")
        ToolTipS.SetToolTip(btnExportClubData, "表示中のゴルフ場のデータをエクスポート。  [Shift]；全ゴルフ場を出力。  [Ctrl]；指定された県のみ出力。  [Alt]；指定したExpVerのみ出力。")

        ToolTipS.SetToolTip(txtNewVerNo, "エクスポートデータの ClubVerNo。")
        ' Concatenates txtNewVerNo.Text as it stands when this runs. Later edits to that box are
        ' not reflected in the tooltip until the routine is called again.
        ToolTipS.SetToolTip(btnSetNewVerAll, "全コースの ClubVerNo を" & txtNewVerNo.Text & " に変更する。")

        ' The same snapshot rule applies to txtClubName.Text: the club named is whichever one was
        ' loaded when this ran.
        ToolTipS.SetToolTip(btnImportFromExport, "「" & txtClubName.Text & " 」のデータを更新します。")
        ToolTipS.SetToolTip(btnImportAllCourse, "全ゴルフ場のコースデータを更新します。")

        ' Locked courses are the ones the bulk course-data update skips, which ties this checkbox
        ' to btnImportAllCourse above.
        ToolTipS.SetToolTip(chkCourseDataLock, "チェックを入れたコースは「コースデータ更新」で上書きしない。")

    End Sub
#End Region

End Class
