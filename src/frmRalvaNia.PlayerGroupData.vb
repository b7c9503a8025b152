' Manages per-play player data and the statistics pages that jump to score cards. The member table
' (T_Meibo, seen through dvMeibo) and the per-play name table (T_PlayName, matched on
' PlayInfoCurrentID and Name) exchange group, attendance and HDCP fields: MbReadPlayerGrp copies
' from T_PlayName into the members, MbUpdatePlayerGrp copies back and saves through daPlayNameA,
' and MbMemberPlayNameUpdate first adds any member missing from the current play. Clicks on the
' two statistics grids record the row in StGraphCurrentJx, filter dvPlayInfo to the matching play
' IDs, switch to the score tab and load that card. Option Compare Text makes every string
' comparison here, such as "[COMPE]" and "不参加", case-insensitive.
Option Compare Text
Option Explicit On
Imports System.Math
Imports System.Data.OleDb
Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set to True just before each statistics handler switches to the score tab.
    ''' </summary>
    Private ScorePageFromStatics As Boolean
    ''' <summary>
    ''' Cleared only while the code itself assigns cmbScPlayerName.SelectedItem, then set back to
    ''' True straight after.
    ''' </summary>
    Private EnCmbEventFlag As Boolean
    ''' <summary>
    ''' Extra statistics column names added to T_Meibo. The two average columns become Single and
    ''' all the others Int32.
    ''' </summary>
    Private MbMeiboExColName() As String = {"Round数", "平均Strk", "BestStrk", "WorstStrk", "BestHalf", "平均Putt"}
    ''' <summary>
    ''' Row index of the last cell clicked in either statistics grid.
    ''' </summary>
    Private StGraphCurrentJx As Integer

    Friend WithEvents dvPlayName As System.Data.DataView
    Friend WithEvents cmbStName As System.Windows.Forms.ComboBox

#Region " Windows フォーム デザイナで生成されたコード "


    ''' <summary>
    ''' Calling this more than once is harmless. The Contains checks skip any column that already
    ''' exists, so a second call adds nothing.
    ''' </summary>
    Private Sub MbAddExtColumnToMeibo()
        'コース名とスクリーンカラムデータ名はMbMeiboExColName,MbMapName()で定義されている
        'メンバーリスト表示用のカラムをデータセットのメンバテーブルへ加える
        'データセットでの保存は、使わないと思うが???
        Dim Col As DataColumn
        Dim ColName As String
        Dim IX As Integer
        Try
            'コース名を付加
            For IX = 0 To UBound(MbMeiboExColName)
                ColName = MbMeiboExColName(IX)
                Col = New DataColumn(ColName)
                Col.ColumnName = ColName
                Col.AllowDBNull = True
                ' Option Compare Text makes this match regardless of letter case.
                If ColName = "平均Strk" Or ColName = "平均Putt" Then
                    Col.DataType = System.Type.GetType("System.Single")
                Else
                    Col.DataType = System.Type.GetType("System.Int32")
                End If
                ' DataColumnCollection.Add throws on a duplicate name. That would jump to the
                ' Catch and leave the remaining columns unadded.
                If Not DsRalvaNia1.T_Meibo.Columns.Contains(ColName) Then
                    DsRalvaNia1.T_Meibo.Columns.Add(Col)
                End If
            Next

            'スクリーンホール名を付加
            For IX = 0 To UBound(MbMapName)
                ' Every MbMapName entry becomes a nullable Int32 column.
                ColName = MbMapName(IX)
                Col = New DataColumn(ColName)
                Col.ColumnName = ColName
                Col.AllowDBNull = True
                Col.DataType = System.Type.GetType("System.Int32")
                If Not DsRalvaNia1.T_Meibo.Columns.Contains(ColName) Then
                    DsRalvaNia1.T_Meibo.Columns.Add(Col)
                End If
            Next
        Catch ex As Exception
            MsgBox("", , Err.Description)
        End Try
    End Sub

#End Region

#Region "メンバーリストメニュー"
    '編集中元に戻す　メニュー
    Private Sub btnUnDoGrpEntry_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUnDoGrpEntry.Click
        Dim Resp As MsgBoxResult
        ' Answering Yes reloads from T_PlayName and drops edits not yet saved by
        ' MbUpdatePlayerGrp.
        Resp = MsgBox("今回変更された組合わせ及び、参加不参加 を元に戻します。", MsgBoxStyle.YesNo)
        If Resp = MsgBoxResult.Yes Then
            Me.Cursor = Cursors.WaitCursor
            ' False keeps each member's CmpHdcp as currently edited. Only group and attendance are
            ' restored.
            MbReadPlayerGrp(False)
            Me.Cursor = Cursors.Default
        End If
    End Sub

    'メンバーリスト ▼メニュー ReadPlayerGrp Read Player 組合せデータの読み込み
    '入力：
    '   bool型
    'グローバル変数
    '不参加Ｎ数 lblMbPlayerEntryN
    '入力Boolean
    '   読み込み時、HDCPも読み込む際 true
    '   読み込み時、登録した組合わせを取り消し  FALSE
    '戻り値　なし
    Private Sub MbReadPlayerGrp(ByVal ReadHdcp As Boolean)
        ' Copies the current play's group fields and attendance into every member row and counts
        ' members who are not entered.
        Dim IX As Integer
        Dim Name As String
        Dim NoEntryCount As Integer
        Dim Stx() As DataRow
        ' Clearing the filter and sort first lets the loop reach every member. MbSetMeiboFilter at
        ' the end applies the display filter again.
        dvMeibo.RowFilter = "" '必ず必要 '全表示することから始める
        dvMeibo.Sort = ""
        NoEntryCount = 0
        For IX = 0 To dvMeibo.Count - 1
            Name = dvMeibo(IX)("Name")
            ' The "[COMPE]" row is neither filled nor counted.
            If CStr(dvMeibo(IX)("Name")) = "[COMPE]" Then Continue For
            ' Doubling apostrophes keeps names like O'Neil from breaking the filter expression. If
            ' several rows match, only the first is used.
            Stx = DsRalvaNia1.T_PlayName.Select("(PlayInfoID = '" & PlayInfoCurrentID & "') And (Name = '" & Replace(Name, "'", "''") & "') ", "")
            If Stx.Length > 0 Then
                dvMeibo(IX)("MeiboOpt2") = Stx(0)("PlyNmOpt2")
                dvMeibo(IX)("MeiboOpt3") = Stx(0)("PlyNmOpt3")
                dvMeibo(IX)("MeiboOpt4") = Stx(0)("PlyNmOpt4")
                dvMeibo(IX)("MeiboOpt7") = Stx(0)("PlyNmOpt7")

                ' The null is replaced in the T_PlayName row itself, so the next adapter Update
                ' also saves this "" value.
                If IsDBNull(Stx(0)("PlyNmOpt5")) Then
                    Stx(0)("PlyNmOpt5") = ""
                End If
                dvMeibo(IX)("MeiboOpt6") = Stx(0)("PlyNmOpt5")
                ' An empty attendance value counts as not entered. Example: three members, one
                ' with "" and one with no T_PlayName row, gives a count of 2.
                If CStr(Stx(0)("PlyNmOpt5")) = "" Then
                    dvMeibo(IX)("Temp") = False
                    NoEntryCount = NoEntryCount + 1
                Else
                    dvMeibo(IX)("Temp") = True
                End If

                If ReadHdcp Then
                    ' A non-numeric stored HDCP leaves CmpHdcp unchanged.
                    If IsNumeric(Stx(0)("PlyNmOpt1")) Then
                        'HDCPを読み込む
                        dvMeibo(IX)("CmpHdcp") = Stx(0)("PlyNmOpt1")
                    End If
                End If

            Else
                dvMeibo(IX)("MeiboOpt2") = ""
                dvMeibo(IX)("MeiboOpt3") = ""
                dvMeibo(IX)("MeiboOpt4") = ""
                dvMeibo(IX)("MeiboOpt6") = ""
                dvMeibo(IX)("MeiboOpt7") = ""
                dvMeibo(IX)("Temp") = False
                NoEntryCount = NoEntryCount + 1
            End If
            ' EndEdit commits the row edit so the view and table show the new values.
            dvMeibo(IX).EndEdit()
        Next

        lblMbPlayerEntryN.Text = NoEntryCount
        MbSetMeiboFilter()
    End Sub

    'メンバーリスト ▼メニュー　UpdatePlayerGrp　Upadte Player　組合せデータの更新処理
    '入力：

    'グローバル変数
    '不参加数とPlayerNo table 登録順ﾃﾞｰﾀの対比他をセットする
    '戻り値　なし
    Private Sub MbUpdatePlayerGrp()
        Dim IX As Integer
        Dim Name As String
        Dim Stx() As DataRow
        ' Loops over the table itself, not dvMeibo, so the current display filter cannot hide any
        ' member from the write-back.
        For IX = 0 To DsRalvaNia1.T_Meibo.Count - 1
            Name = DsRalvaNia1.T_Meibo(IX)("Name")
            If CStr(DsRalvaNia1.T_Meibo(IX)("Name")) = "[COMPE]" Then Continue For
            Stx = DsRalvaNia1.T_PlayName.Select("(PlayInfoID = '" & PlayInfoCurrentID & "') And (Name = '" & Replace(Name, "'", "''") & "') ", "")
            If Stx.Length > 0 Then
                Stx(0)("PlyNmOpt2") = DsRalvaNia1.T_Meibo(IX)("MeiboOpt2")
                Stx(0)("PlyNmOpt3") = DsRalvaNia1.T_Meibo(IX)("MeiboOpt3")
                Stx(0)("PlyNmOpt4") = DsRalvaNia1.T_Meibo(IX)("MeiboOpt4")
                ' MeiboOpt6 maps back to PlyNmOpt5, the reverse of the mapping in MbReadPlayerGrp.
                Stx(0)("PlyNmOpt5") = DsRalvaNia1.T_Meibo(IX)("MeiboOpt6")
                Stx(0)("PlyNmOpt7") = DsRalvaNia1.T_Meibo(IX)("MeiboOpt7")
                If Not IsDBNull(Stx(0)("PlyNmOpt5")) Then
                    ' A player marked "不参加" has group fields 2, 3, 4 and 7 cleared, whatever the
                    ' member row holds.
                    If CStr(Stx(0)("PlyNmOpt5")) = "不参加" Then
                        Stx(0)("PlyNmOpt2") = ""
                        Stx(0)("PlyNmOpt3") = ""
                        Stx(0)("PlyNmOpt4") = ""
                        Stx(0)("PlyNmOpt7") = ""
                    End If
                End If
                ' CmpHdcp is written back whether or not it is numeric, unlike the read side.
                Stx(0)("PlyNmOpt1") = DsRalvaNia1.T_Meibo(IX)("CmpHdcp")
                Stx(0).EndEdit()
            End If

        Next
        ' One adapter call saves every pending T_PlayName change, including ones made by earlier
        ' methods.
        daPlayNameA.Update(DsRalvaNia1, "T_PlayName")
    End Sub

    'プレイ（コンペ）の度に個人名を持つplayNmテーブルのMemberT_の処理で
    'メンバテーブルに追加があればplayNmへの追加と初期設定
    '入力：
    'なし
    'ミーボのNameとIDの関係をplayNmのNameとIDに追加する。
    'グローバル変数　なし
    '戻り値　なし
    Private Sub MbMemberPlayNameUpdate()
        Dim MNameIX As Integer
        Dim PlayNamePlayerID As Integer
        Dim MName As String
        Dim NewRow As DataRow
        Dim IsNewRow As Boolean = True
        Dim Stx() As DataRow

        ' Makes sure every member, "[COMPE]" included, has a T_PlayName row for the current play.
        For MNameIX = 0 To DsRalvaNia1.T_Meibo.Count - 1
            MName = DsRalvaNia1.T_Meibo(MNameIX)("Name")
            Stx = DsRalvaNia1.T_PlayName.Select("(PlayInfoID = '" & PlayInfoCurrentID & "') And (Name = '" & Replace(MName, "'", "''") & "') ", "")
            ' A row is added only when none matches the name yet.
            If Stx.Length = 0 Then
                '同姓同名の人が居る場合は悲しいが無視する。
                If DsRalvaNia1.T_PlayName.Count > 0 Then
                    ' The new ID is the highest ID across all plays plus one. Compute gives DBNull
                    ' on an empty table, hence the Count check. Rows added earlier in this loop
                    ' are included, so two new members after a maximum of 41 get 42 and 43.
                    PlayNamePlayerID = DsRalvaNia1.T_PlayName.Compute("Max(ID)", "")
                Else
                    PlayNamePlayerID = 0
                End If
                NewRow = DsRalvaNia1.T_PlayName.NewRow
                NewRow("ID") = PlayNamePlayerID + 1
                NewRow("PlayInfoID") = PlayInfoCurrentID
                NewRow("Name") = MName
                If IsNewRow Then
                    DsRalvaNia1.T_PlayName.Rows.Add(NewRow)
                End If
            End If
        Next MNameIX
        ' Saves the added rows. Columns other than ID, PlayInfoID and Name are left at their
        ' defaults.
        daPlayNameA.Update(DsRalvaNia1, "T_PlayName")
    End Sub

    'プレイ（コンペ）の度に個人名を持つplayNmテーブルのMemberT_の処理で
    'PlayNameテーブルの中でメンバー最終PLAY日を判別、DsRalvaNiaのメンバーテーブルの方にその日付をセットする
    '入力：
    'なし
    'グローバル変数
    '    Public DefltDate As Date    '大昔の日付\
    '   Public UserDataMode As Integer                '通常：１　　コンペ：３

    '戻り値　なし
    Private Sub MbSetLatestPlayDate()

        Dim LatestPlayDate As Date      'チェック中の最終プレイ日付
        Dim MeiboPlayerName As String   'チェック中のプレイヤー名
        Dim PlayarayX() As DataRow      '該当人の「選択データの集合」
        Dim Jx As Integer
        Dim IX2 As Integer
        ' For each member, takes the latest Date over all plays with that name, with DefltDate as
        ' the "none found" value.
        For Jx = 0 To DsRalvaNia1.T_Meibo.Count - 1
            LatestPlayDate = DefltDate
            MeiboPlayerName = DsRalvaNia1.T_Meibo(Jx)("Name")
            '該当人の「選択データの集合」を取得
            PlayarayX = DsRalvaNia1.T_PlayName.Select("Name = '" & Replace(MeiboPlayerName, "'", "''") & "' ", "")
            ' In mode 3 a play counts only when PlyNmOpt5 is "" (entered). A null value is skipped
            ' too.
            If UserDataMode = 3 Then
                'コンペモードの人の場合　不参加はskip
                For IX2 = 0 To PlayarayX.Length - 1
                    If Not IsDBNull(PlayarayX(IX2)("PlyNmOpt5")) Then
                        If CStr(PlayarayX(IX2)("PlyNmOpt5")) = "" Then
                            If Not IsDBNull(PlayarayX(IX2)("Date")) Then
                                If CDate(PlayarayX(IX2)("Date")) > LatestPlayDate Then
                                    LatestPlayDate = PlayarayX(IX2)("Date")
                                End If
                            End If
                        End If
                    End If
                Next
            Else
                For IX2 = 0 To PlayarayX.Length - 1
                    If Not IsDBNull(PlayarayX(IX2)("Date")) Then
                        If CDate(PlayarayX(IX2)("Date")) > LatestPlayDate Then
                            LatestPlayDate = PlayarayX(IX2)("Date")
                        End If
                    End If
                Next
            End If
            ' With no counted play, PlayDate becomes null rather than DefltDate. The changes stay
            ' in the dataset because nothing is saved here.
            If LatestPlayDate = DefltDate Then
                DsRalvaNia1.T_Meibo(Jx)("PlayDate") = DBNull.Value
            Else
                DsRalvaNia1.T_Meibo(Jx)("PlayDate") = LatestPlayDate
            End If
        Next

    End Sub
#End Region

#Region "統計関連"
    'データグリッドが押されたときの動作(plyInfo への移動へ）を行う
    'player名を引き渡す必要がある 
    Private Sub dgrdStatics_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgrdStatics.MouseDown
        Dim CurrentRow As Integer
        Dim MyGrid As DataGrid
        CurrentRow = -1
        ' An empty view has no card to show.
        If dvPlayName.Count < 1 Then
            Exit Sub
        End If
        MyGrid = sender
        Dim HitTestInfo As DataGrid.HitTestInfo = MyGrid.HitTest(e.X, e.Y)
        ' Only a hit on a cell acts. Clicks on headers or blank space do nothing.
        Select Case HitTestInfo.Type
            Case DataGrid.HitTestType.Cell
                CurrentRow = HitTestInfo.Row
                StGraphCurrentJx = CurrentRow
                StShowScoreCard(CurrentRow)
        End Select
    End Sub

    'データグリッドが押されたときの動作(plyInfo への移動へ）を行う
    'player名を引き渡す必要がある 
    Private Sub dgrdStAvrgScore_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgrdStAvrgScore.MouseDown
        Dim CurrentRow As Integer
        Dim MyGrid As DataGrid
        CurrentRow = -1
        ' Guards on the table's row count before any hit test.
        If DsRalvaNia1.Tables("T_AvrgScore").Rows.Count < 1 Then
            Exit Sub
        End If
        MyGrid = sender
        Dim HitTestInfo As DataGrid.HitTestInfo = MyGrid.HitTest(e.X, e.Y)
        Select Case HitTestInfo.Type
            Case DataGrid.HitTestType.Cell
                CurrentRow = HitTestInfo.Row
                StGraphCurrentJx = CurrentRow
                StAvrgShowScoreCard(CurrentRow)
        End Select
    End Sub

    'Strokeの回数別平均スコアデータグリッドの行をダブルクリックしたときに、
    '該当打数の実際のスコアカード（timeが最新のもの）を表示する　ShowScoreCard
    'カードを表示する場合、スコアカードのレコードセレクタを移動するか
    '色の変更を行う
    '入力：targetRow ダブルクリックされたレコードID（整数）
    '注意）dvPlayInfoのFilter データセット（DsShovel1のdvPlayInfo).RowFilter
    'データグリッドはビューを指定する）の変更
    'シリアル処理1 引き数を元にフィルターをかけて、該当レコードにする（ディフォルトは0)

    '次に現在のScoreカードをクロスする

    Private Sub StShowScoreCard(ByVal CurrentRow As Integer)
        Dim PlayInfoID As Integer
        Dim CurrentPlayer As String = ""
        Try
            ' CurrentRow indexes dvPlayName in its current sort and filter, so it must match what
            ' the grid shows.
            PlayInfoID = dvPlayName(CurrentRow)("PlayInfoID")
            CurrentPlayer = dvPlayName(CurrentRow)("Name")
            dvPlayInfo.RowFilter = "ID='" & PlayInfoID & "'"
            ScorePageFromStatics = True
            MaskPageHeader(True)
            tabRalvaNia.SelectedTab = tpgScore
            'ビュー１へ切り替え
            dgrdPlayInfoSelect(0)
            lblPageTopMsg.Text = "" 'ソート状態を消す
            ScSetPlayerNameCombo()
            ' The selection is set with the flag False. The player name is then read back from the
            ' combo's text.
            EnCmbEventFlag = False
            cmbScPlayerName.SelectedItem = CurrentPlayer
            EnCmbEventFlag = True
            ScCurrentPlayerName = cmbScPlayerName.Text
            ' Play info is loaded before its scores.
            ScReadPlayInfo(PlayInfoID)
            ScReadPlayScore()
            If UserDataMode = 3 Then
                'コンペモード
                ScSetCompeCkeckChange()
            End If
        Catch ex As Exception
            MsgBox("", , Err.Description)
        End Try
    End Sub
    'データグリッドは表示されていてバインドされている状態であること
    'globalの情報から該当ｽｺｱｶｰﾄﾞIDを取得　dvを表示させたものにして、指定レコードをカーソルする
    '入力：この場合は付帯情報が必要　STGraphCurrentJx(ゴールf_Statics)
    Private Sub StAnlzShowScoreCard(ByVal AnlzScrJ As Integer)
        ' Gathers every play whose Total lies in [Stroke, Stroke + step). Example: Stroke 90 and
        ' step 5 take totals 90 to 94, and the header shows "90～94".
        Dim Jx As Integer
        Dim CurrentPlayer As String
        Dim CurrentPlayInfoID As Integer
        Dim RowFilter As String
        Dim PlayerCurrentStroke As Integer
        Dim StrokeStep As Integer = CInt(cmbStAsgStrkStep.Text)
        CurrentPlayer = ""
        RowFilter = ""
        Try
            PlayerCurrentStroke = DsRalvaNia1.Tables("T_AnlzScr").Rows(AnlzScrJ)("Stroke")
            For Jx = 0 To dvPlayName.Count - 1
                CurrentPlayInfoID = dvPlayName(Jx)("Total")
                ' CurrentPlayInfoID holds the Total for this test and is then set to the
                ' PlayInfoID.
                If CurrentPlayInfoID >= PlayerCurrentStroke And CurrentPlayInfoID < PlayerCurrentStroke + StrokeStep Then
                    CurrentPlayInfoID = dvPlayName(Jx)("PlayInfoID")
                    If RowFilter = "" Then
                        RowFilter = "(ID='" & CurrentPlayInfoID & "')"
                    Else
                        RowFilter = RowFilter & " OR (ID='" & CurrentPlayInfoID & "')"
                    End If
                End If
            Next
            ' With no play in the range, nothing on the score page changes.
            If RowFilter = "" Then
                MsgBox("この打数のスコアカードはありません。")
                Exit Sub
            End If
            dvPlayInfo.RowFilter = RowFilter
            ' Sorting by descending date puts the newest matching play at dvPlayInfo(0), and that
            ' one is loaded.
            dvPlayInfo.Sort = "Date DESC"
            CurrentPlayer = cmbStName.Text
            ScorePageFromStatics = True
            lblPageTopMsg.Text = "Player；" + CurrentPlayer + _
                                 "   ストローク；" + _
                                  CStr(PlayerCurrentStroke) + _
                                  "～" + CStr(PlayerCurrentStroke + StrokeStep - 1)
            MaskPageHeader(True)
            tabRalvaNia.SelectedTab = tpgScore
            'ビュー１へ切り替え
            dgrdPlayInfoSelect(0)
            ScSetPlayerNameCombo()
            EnCmbEventFlag = False
            cmbScPlayerName.SelectedItem = CurrentPlayer
            EnCmbEventFlag = True
            ScCurrentPlayerName = cmbScPlayerName.Text
            CurrentPlayInfoID = dvPlayInfo(0)("ID")
            ScReadPlayInfo(CurrentPlayInfoID)
            ScReadPlayScore()
            If UserDataMode = 3 Then
                'コンペモード
                ScSetCompeCkeckChange()
            End If
        Catch ex As Exception
            MsgBox("", , Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the cards of plays inside one period row of T_AvrgScore. The period length is the
    ''' month count picked by radio button.
    ''' </summary>
    Private Sub StAvrgShowScoreCard(ByVal AvrgScrJ As Integer)
        Dim Jx As Integer
        Dim CurrentPlayer As String
        Dim CurrentPlayInfoID As Integer
        Dim RowFilter As String
        Dim StrokeStep As Integer = CInt(cmbStAsgStrkStep.Text)
        Dim PlayTotaliJ As Integer
        Dim DateVal As Date
        Dim GraphStartDate As Date
        Dim GraphEndDate As Date
        Dim RangeMonth As Integer
        Dim Ix As Integer
        CurrentPlayer = ""
        RowFilter = ""
        Try
            ' If no radio button is checked, RangeMonth stays 0. The end date is then the day
            ' before the start, no play matches, and the message below appears.
            If rbtnStAvrgMonth1.Checked Then
                RangeMonth = 1
            ElseIf rbtnStAvrgMonth3.Checked Then
                RangeMonth = 3
            ElseIf rbtnStAvrgMonth6.Checked Then
                RangeMonth = 6
            ElseIf rbtnStAvrgMonth12.Checked Then
                RangeMonth = 12
            End If

            CurrentPlayer = DsRalvaNia1.Tables("T_AvrgScore").Rows(AvrgScrJ)("Play期間")
            ' "Play期間" may hold "start～end". Only the part before "～" is kept and converted to the
            ' start date.
            Ix = CurrentPlayer.IndexOf("～")
            If Ix > 0 Then
                CurrentPlayer = CurrentPlayer.Substring(0, Ix)
            End If
            GraphStartDate = CurrentPlayer
            ' End is the day before start plus RangeMonth months. A start on the 1st with 3 months
            ' ends on the last day of the third month.
            GraphEndDate = GraphStartDate.AddMonths(RangeMonth).AddDays(-1)
            For Jx = 0 To dvPlayName.Count - 1
                DateVal = dvPlayName(Jx)("Date")
                ' Both ends are inclusive.
                If DateVal >= GraphStartDate And DateVal <= GraphEndDate Then
                    PlayTotaliJ = dvPlayName(Jx)("PlayInfoID")
                    If RowFilter = "" Then
                        RowFilter = "(ID='" & PlayTotaliJ & "')"
                    Else
                        RowFilter = RowFilter & " OR (ID='" & PlayTotaliJ & "')"
                    End If
                End If
            Next
            If RowFilter = "" Then
                MsgBox("期間が指定外、又は期間内のスコアカードがありません。")
                Exit Sub
            End If
            dvPlayInfo.RowFilter = RowFilter
            dvPlayInfo.Sort = "Date DESC"
            ' The combo shows cmbStName's player, not the period text held in CurrentPlayer above.
            CurrentPlayer = cmbStName.Text
            ScorePageFromStatics = True
            lblPageTopMsg.Text = "Player；" + CurrentPlayer + _
                                 "   プレイ期間；" + _
                                  GraphStartDate.ToString("yyyy/MM/dd") + _
                                  "～" + GraphEndDate.ToString("yyyy/MM/dd")
            MaskPageHeader(True)
            tabRalvaNia.SelectedTab = tpgScore
            'ビュー１へ切り替え
            dgrdPlayInfoSelect(0)
            ScSetPlayerNameCombo()
            EnCmbEventFlag = False
            cmbScPlayerName.SelectedItem = CurrentPlayer
            EnCmbEventFlag = True
            ScCurrentPlayerName = cmbScPlayerName.Text
            ' As in StAnlzShowScoreCard, the newest card in the period is the one loaded.
            CurrentPlayInfoID = dvPlayInfo(0)("ID")
            ScReadPlayInfo(CurrentPlayInfoID)
            ScReadPlayScore()
            If UserDataMode = 3 Then
                'コンペモード
                ScSetCompeCkeckChange()
            End If

        Catch ex As Exception
            MsgBox("", , Err.Description)
        End Try

    End Sub
#End Region

End Class
