Option Compare Text

Imports System.Data.OleDb

Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form
#Region "フォーム変数"

    ''' <summary>
    ''' Panel that pnlSc_Enter1 and txtScMemo_Click give focus to with Select when no club name is
    ''' entered, which pulls focus off the other score panels.
    ''' </summary>
    Friend WithEvents pnlScHead As System.Windows.Forms.Panel

    ''プレイデータに変更があったか確認する時に使用．


#End Region


#Region "スコア記入ページ関連"
    ''' <summary>
    ''' Fills ScPlayExData with one value per column of ScPlayExName for the player row PlayNameID.
    ''' Items 0–7 count detail flags, then come totals, putt and score-to-par counts, per-par
    ''' averages, per-hole differences and a capped handicap total. Returns True when both the
    ''' T_PlayName and T_PlaySc rows exist. Otherwise every item is NG and the result is False. Any
    ''' exception shows its text as the dialog title and returns False.
    ''' </summary>
    Private Function ScGetPlayDataOfEachPlayer(ByVal PlayNameID As Integer) As Boolean
        'ScPlayExNameで示される項目のラウンド統計を取り，ScPlayExDataに格納する．
        'プレイデータが存在すればScGetPlayDataOfEachPlayer = Trueを，無ければFalseを返す．
        Dim ItemName As String
        Dim DifSc As Integer
        Dim DifScText As String
        ' Filled by ScGetCourseData: indexes 0–17 hold each hole's par, and index 20 is the course
        ' total used for CTotal below.
        Dim ParSet(20) As Integer
        Dim Sttk(20) As Integer
        Dim Forever(20) As Integer
        Dim ColumnID As Integer
        Dim HoleSuu As Integer
        Dim Par3Occur As Integer
        Dim Par3Sttks As Integer
        Dim Par4Occur As Integer
        Dim Par4Sttks As Integer
        Dim Par5Occur As Integer
        Dim Par5Sttks As Integer
        Dim ScView As DataRow 'T_PlayScテーブルのうち表示される（ボタンを押して次々に変わる）レコード．
        Dim PtView As DataRow 'T_PlayPatテーブルのうち表示される（ボタンを押して次々に変わる）レコード．
        Dim DetailView As DataRow 'T_PlayDetailテーブルのうち表示される（ボタンを押して次々に変わる）レコード．
        Dim NameView As DataRow 'T_NameHallテーブルのうち表示される（ボタンを押して次々に変わる）レコード．
        Try
            ' Must run first, because every score-to-par step below reads ParSet.
            ScGetCourseData(PlayNameID, ParSet, Sttk, Forever, False)
            '各項目初期化
            ReDim ScPlayExData(UBound(ScPlayExName, 1))
            For ColumnID = 0 To UBound(ScPlayExName, 1)
                ScPlayExData(ColumnID) = 0 '初期化
            Next

            ' A missing name row skips the whole block and ends at the loop that sets every item
            ' to NG.
            NameView = DsRalvaNia1.T_PlayName.Rows.Find(PlayNameID) '当該プレイデータの名前とプレイヤー番号を取得．
            If Not NameView Is Nothing Then
                ScView = DsRalvaNia1.T_PlaySc.Rows.Find(PlayNameID) '当該プレイデータのスコアを取得．
                If ScView Is Nothing Then 'スコア無しなら終了．
                    For ColumnID = 0 To UBound(ScPlayExName, 1)
                        ScPlayExData(ColumnID) = NG 'プレイデータ非存在
                    Next
                    Return False
                End If
                PtView = DsRalvaNia1.T_PlayPat.Rows.Find(PlayNameID) '当該プレイデータのパット数を取得．

                '該当プレイデータの状況の取得．．．DTその他
                DetailView = DsRalvaNia1.T_PlayDetail.Rows.Find(PlayNameID)
                ' Bit n of the detail row's H19 marks detail item n as in use. Item n counts the
                ' holes whose own byte has bit n set. For example, H19 = 5 and hole byte 4 adds
                ' one to item 2 only, while items not enabled in H19 become NG.
                If Not DetailView Is Nothing Then '外れスコアを省いて集計
                    For HoleSuu = 0 To 17 '全てのホールで集計
                        ItemName = "H" & HoleSuu + 1 '検索キーを作成．
                        If Not IsDBNull(DetailView.Item(ItemName)) AndAlso Not IsDBNull(DetailView.Item("H19")) Then
                            ' 2 ^ 7 = 128 is the largest mask, so the Byte conversion always fits.
                            For ColumnID = 0 To 7 '総合スコアと正規化スコアは除き，8種類の状況下でのプレイを集計．
                                '10/12/9 delete ol hall holes from DTY count start
                                If (CType(DetailView.Item("H19"), Byte) And CType(2 ^ ColumnID, Byte)) <> 0 Then
                                    If (CType(DetailView.Item(ItemName), Byte) And CType(2 ^ ColumnID, Byte)) <> 0 Then
                                        ScPlayExData(ColumnID) += 1
                                    End If
                                Else
                                    ScPlayExData(ColumnID) = NG
                                End If
                                '10/12/9 delete ol hall holes from DTY count end
                            Next
                        Else
                            ' A hole with no detail value, or an H19 with no value, makes all
                            ' eight detail items NG and stops the loop. Counts from earlier holes
                            ' are overwritten.
                            For ColumnID = 0 To 7
                                ScPlayExData(ColumnID) = NG
                            Next
                            Exit For '18ホール全てでコースデータ入力無し
                        End If
                    Next
                Else
                    For ColumnID = 0 To 7
                        ScPlayExData(ColumnID) = NG
                    Next
                End If
                If IsDBNull(ScView("H19")) Then
                    ScPlayExData(SX("Out")) = NG
                Else
                    ScPlayExData(SX("Out")) = CType(ScView("H19"), Integer)
                End If
                If IsDBNull(ScView("H20")) Then
                    ScPlayExData(SX("In")) = NG
                Else
                    ScPlayExData(SX("In")) = CType(ScView("H20"), Integer)
                End If
                If IsDBNull(ScView("H21")) Then
                    ScPlayExData(SX("Total")) = NG
                    ScPlayExData(SX("CTotal")) = NG
                Else
                    ScPlayExData(SX("Total")) = CType(ScView("H21"), Integer)
                    ' Scales the total to a par-72 basis. For example, 90 strokes on a par-72
                    ' course gives 7200 * 90 / 72 = 9000, and on a par-70 course about 9257.
                    ScPlayExData(SX("CTotal")) = 7200 * CType(ScView("H21"), Integer) / ParSet(20)  '連続の20変数にトータル値を格納．
                End If

                If IsDBNull(PtView("H19")) Then
                    ScPlayExData(SX("Pt_Out")) = NG
                Else
                    ' The item was cleared to 0 above, so += leaves it equal to the stored putt
                    ' total.
                    ScPlayExData(SX("Pt_Out")) += CType(PtView("H19"), Integer)
                End If
                If IsDBNull(PtView("H20")) Then
                    ScPlayExData(SX("Pt_In")) = NG
                Else
                    ScPlayExData(SX("Pt_In")) += CType(PtView("H20"), Integer)
                End If
                If IsDBNull(PtView("H21")) Then
                    ScPlayExData(SX("Putt")) = NG
                Else
                    ScPlayExData(SX("Putt")) += CType(PtView("H21"), Integer)
                End If

                ' Putt counts bucket as 0 = ChipIn, 1, 2, and anything else (3 or more) = "=>3Pt".
                ' A single hole without a numeric putt count voids all four buckets, including
                ' counts from earlier holes.
                For HoleSuu = 0 To 17 'パット数別のホール数にを計上．
                    ItemName = "H" & HoleSuu + 1
                    If IsNumeric(PtView(ItemName)) Then
                        Select Case CType(PtView(ItemName), Integer)
                            Case 0 ' チップイン
                                ScPlayExData(SX("ChipIn")) += 1
                            Case 1 ' 1パットホール数
                                ScPlayExData(SX("1_Pt")) += 1
                            Case 2 '2パット
                                ScPlayExData(SX("2_Pt")) += 1
                            Case Else 'その他
                                ScPlayExData(SX("=>3Pt")) += 1
                        End Select
                    Else
                        ScPlayExData(SX("ChipIn")) = NG
                        ScPlayExData(SX("1_Pt")) = NG
                        ScPlayExData(SX("2_Pt")) = NG
                        ScPlayExData(SX("=>3Pt")) = NG
                        Exit For
                    End If
                Next

                ' The hole score minus its par picks the bucket. For example, 5 on a par 4 gives
                ' +1, which is Bogey, and 9 on a par 4 gives +5, which is ">+3". A difference
                ' below -3 matches no case and is not counted. A missing score or NG par voids all
                ' eight buckets.
                For HoleSuu = 0 To 17 'スコアが基準に対してどれだけずれているかごと計上
                    ItemName = "H" & HoleSuu + 1 '項目名を作成．
                    If IsNumeric(ScView(ItemName)) And ParSet(HoleSuu) <> NG Then
                        DifSc = CType(ScView(ItemName), Integer) - ParSet(HoleSuu) '基準スコアからのずれ
                        Select Case DifSc
                            Case -3
                                ScPlayExData(SX("Albts")) += 1
                            Case -2
                                ScPlayExData(SX("Eagle")) += 1
                            Case -1
                                ScPlayExData(SX("Birdy")) += 1
                            Case 0
                                ScPlayExData(SX("Par")) += 1
                            Case 1
                                ScPlayExData(SX("Bogey")) += 1
                            Case 2
                                ScPlayExData(SX("DblBg")) += 1
                            Case 3
                                ScPlayExData(SX("Tripl")) += 1
                            Case Is > 3
                                ScPlayExData(SX(">+3")) += 1
                        End Select
                    Else
                        ScPlayExData(SX("Albts")) = NG
                        ScPlayExData(SX("Eagle")) = NG
                        ScPlayExData(SX("Birdy")) = NG
                        ScPlayExData(SX("Par")) = NG
                        ScPlayExData(SX("Bogey")) = NG
                        ScPlayExData(SX("DblBg")) = NG
                        ScPlayExData(SX("Tripl")) = NG
                        ScPlayExData(SX(">+3")) = NG
                        Exit For 'この人はスコアの入っていないホールがあるため計上なしとする
                    End If
                Next
                'パーオンとリカバリーを数える．
                For HoleSuu = 0 To 17 'スコアが基準に対してどれだけずれているかごと計上
                    ItemName = "H" & HoleSuu + 1 '項目名を作成．
                    ' Strokes before putting decide the green hits. For example, par 4, score 4, 2
                    ' putts gives 2 <= 2, which counts as ParOn and BogOn. Par 4, score 4, 1 putt
                    ' gives 3 > 2, which is not ParOn, but 4 <= 4 counts as Recvr and 3 <= 3 as
                    ' BogOn.
                    If IsNumeric(ScView(ItemName)) And IsNumeric(PtView(ItemName)) And ParSet(HoleSuu) <> NG Then
                        If CType(ScView(ItemName), Integer) - CType(PtView(ItemName), Integer) <= ParSet(HoleSuu) - 2 Then
                            ScPlayExData(SX("ParOn")) += 1
                        Else
                            ' Recvr is reached only when the green was missed in regulation, so a
                            ' ParOn hole never counts as a recovery.
                            If CType(ScView(ItemName), Integer) <= ParSet(HoleSuu) Then
                                ScPlayExData(SX("Recvr")) += 1 'ボギー以上は入れない．
                            End If
                        End If
                        If CType(ScView(ItemName), Integer) - CType(PtView(ItemName), Integer) <= ParSet(HoleSuu) - 1 Then
                            ScPlayExData(SX("BogOn")) += 1
                        End If
                    Else
                        ScPlayExData(SX("ParOn")) = NG
                        ScPlayExData(SX("bogOn")) = NG
                        ScPlayExData(SX("Recvr")) = NG
                        Exit For
                    End If
                Next
                ' DumFlg becomes True once any hole has both a score and a par. Unlike the loops
                ' above, holes missing data here are skipped, not made to void the result.
                Dim DumFlg As Boolean
                DumFlg = False
                Par3Sttks = 0
                Par4Sttks = 0
                Par5Sttks = 0
                Par3Occur = 0
                Par4Occur = 0
                Par5Occur = 0
                Dim StkCut As Integer
                For HoleSuu = 0 To 17 'パー別の平均同数を計上
                    ItemName = "H" & HoleSuu + 1

                    If IsNumeric(ScView(ItemName)) And ParSet(HoleSuu) <> NG Then
                        DumFlg = True
                        Select Case ParSet(HoleSuu)
                            Case 3
                                Par3Sttks += CType(ScView(ItemName), Integer) - 3
                                Par3Occur += 1
                            Case 4
                                Par4Sttks += CType(ScView(ItemName), Integer) - 4
                                Par4Occur += 1
                            ' Every par other than 3 or 4 is grouped here and measured against
                            ' that hole's own par.
                            Case Else
                                Par5Sttks += CType(ScView(ItemName), Integer) - ParSet(HoleSuu)
                                Par5Occur += 1
                        End Select
                    End If
                Next


                If DumFlg = True Then
                    If Par3Occur <> 0 Then
                        ' Average over par in hundredths. For example, par-3 scores of 4, 3 and 5
                        ' give (1 + 0 + 2) / 3 * 100 = 100.
                        ScPlayExData(SX("Par3H")) = 100 * Par3Sttks / Par3Occur
                    Else
                        ScPlayExData(SX("Par3H")) = NG
                    End If
                    If Par4Occur <> 0 Then
                        ScPlayExData(SX("Par4H")) = 100 * Par4Sttks / Par4Occur
                    Else
                        ScPlayExData(SX("Par4H")) = NG
                    End If
                    If Par5Occur <> 0 Then
                        ScPlayExData(SX("Par5H")) = 100 * Par5Sttks / Par5Occur
                    Else
                        ScPlayExData(SX("Par5H")) = NG
                    End If
                Else
                    ScPlayExData(SX("Par3H")) = NG
                    ScPlayExData(SX("Par4H")) = NG
                    ScPlayExData(SX("Par5H")) = NG
                End If
                '各Hで上がった打数を計上

                For HoleSuu = 0 To 17 'スコアが基準に対してどれだけずれているかごと計上
                    ItemName = "H" & HoleSuu + 1 '項目名を作成．
                    ' The hole number becomes the text key, so hole index 0 gives "1" and index 17
                    ' gives "18".
                    DifScText = HoleSuu + 1
                    If IsNumeric(ScView(ItemName)) And ParSet(HoleSuu) <> NG Then
                        ' Stores each hole's score minus par, for example +2 for a 6 on a par 4.
                        ScPlayExData(SX(DifScText)) = CType(ScView(ItemName), Integer) - ParSet(HoleSuu)
                    Else
                        ScPlayExData(SX(DifScText)) = NG
                    End If
                Next

                ' A handicap total is built only when the round total exists. It adds each hole
                ' flagged in PeriaParam.HdcpHall, capped by ScGetStrkCut, starting from the 0 set
                ' at the top. Holes not flagged add nothing. A flagged hole with an NG par or no
                ' score makes the total NG and stops.
                If IsDBNull(ScView("H21")) Then
                    ScPlayExData(SX(cPEX_HDCP)) = NG
                Else 'プレイの合計を求める前に
                    For HoleSuu = 0 To 17
                        ItemName = "H" & HoleSuu + 1
                        If PeriaParam.HdcpHall(HoleSuu) Then 'もし，当該ホールのハンデが有意なら，.
                            If ParSet(HoleSuu) = NG Then
                                ScPlayExData(SX(cPEX_HDCP)) = NG
                                Exit For
                            End If
                            If IsNumeric(ScView(ItemName)) Then
                                ' With the default StrkLimit of -20 from InitCompeParam, the cap
                                ' is double par. For example, a 10 on a par 4 adds Min(10, 8) = 8.
                                StkCut = ScGetStrkCut(ParSet(HoleSuu), PeriaParam.StrkLimit)
                                ScPlayExData(SX(cPEX_HDCP)) += Math.Min(CType(ScView(ItemName), Integer), StkCut)
                            Else
                                ScPlayExData(SX(cPEX_HDCP)) = NG
                                Exit For
                            End If
                        End If
                    Next
                End If
                Return True
            End If
            For ColumnID = 0 To UBound(ScPlayExName, 1)
                ScPlayExData(ColumnID) = NG 'プレイデータ非存在
            Next
            Return False
        Catch ex As Exception
            ' The error text is shown as the dialog title, and the message body is empty.
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Maximum strokes counted for a hole. StrkLimit above -10 gives 2 * par + StrkLimit, so par 4
    ''' with 0 gives 8 and with -2 gives 6. Exactly -30 gives par + 3. Below -31 gives par -
    ''' (StrkLimit + 40), so -42 on a par 4 gives 6. Every other value gives 2 * par.
    ''' </summary>
    Private Function ScGetStrkCut(ByVal ParValue As Integer, ByVal StrkLimit As Integer) As Integer
        '引数に応じて，ストローク数を制限する．
        Try
            If StrkLimit > -10 Then
                Return ParValue * 2 + StrkLimit
            ElseIf StrkLimit = -30 Then
                Return ParValue + 3 'トリプルボギーだったら上がったことにする．
            ElseIf StrkLimit < -31 Then
                Return ParValue - (StrkLimit + 40)
            Else
                Return ParValue * 2
            End If
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Only holes whose score box and club par box both hold numbers are recolored. Other boxes
    ''' keep their current colors.
    ''' </summary>
    Private Sub ScPutColorToScore()
        'パーを基本とする色分け
        Try
            Dim HoleSuu As Integer
            Dim DifScore As Integer
            For HoleSuu = 0 To 17
                If IsNumeric(txtSc(HoleSuu).Text) And IsNumeric(txtClubPar(HoleSuu).Text) Then
                    DifScore = CType(txtSc(HoleSuu).Text, Integer) - CType(txtClubPar(HoleSuu).Text, Integer)
                    ScBackColorToScore(txtSc(HoleSuu), DifScore)
                End If
            Next
        Catch ex As Exception
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
        End Try

    End Sub
    ''' <summary>
    ''' The eight colors are ARGB integers read from the first T_Init row, so the setup data must
    ''' contain that row. Any difference of -3 or less uses the albatross color, and anything above
    ''' +3 uses ColorOthers.
    ''' </summary>
    Private Sub ScBackColorToScore(ByVal txtBx As TextBox, ByVal Dif As Integer)
        '基準スコアからの差によって,対応するテキストボックスの色を変える．
        '色はテクストボックスの背景色とし，文字の色は明るさに応じて黒または白に設定する．
        Dim ColSet As Drawing.Color
        Dim Bright As Single
        Dim InitRow As DataRow = DsRalvaNia1.T_Init.Rows(0)
        Select Case Dif
            Case Is <= -3
                ColSet = Drawing.Color.FromArgb(CType(InitRow.Item("ColorAlbtrs"), Integer))
            Case -2
                ColSet = Drawing.Color.FromArgb(CType(InitRow.Item("ColorEagle"), Integer))
            Case -1
                ColSet = Drawing.Color.FromArgb(CType(InitRow.Item("ColorBirdie"), Integer))
            Case 0
                ColSet = Drawing.Color.FromArgb(CType(InitRow.Item("ColorPar"), Integer))
            Case 1
                ColSet = Drawing.Color.FromArgb(CType(InitRow.Item("ColorBogey"), Integer))
            Case 2
                ColSet = Drawing.Color.FromArgb(CType(InitRow.Item("ColorDblBgy"), Integer))
            Case 3
                ColSet = Drawing.Color.FromArgb(CType(InitRow.Item("ColorTrplBgy"), Integer))
            Case Else
                ColSet = Drawing.Color.FromArgb(CType(InitRow.Item("ColorOthers"), Integer))
        End Select
        txtBx.BackColor = ColSet
        Bright = ColSet.GetBrightness
        ' GetBrightness is the HSL lightness from 0 to 1. Pure red or pure yellow gives 0.5, which
        ' gets white text, while white gives 1.0, which gets black text.
        If Bright < 0.7 Then txtBx.ForeColor = Color.White Else txtBx.ForeColor = Color.Black
    End Sub
    ''' <summary>
    ''' Draws a 2-pixel outline inside the text box in a fixed color for the difference from par.
    ''' Unlike ScBackColorToScore, only exactly -3 is cyan, and anything below -3 falls to black.
    ''' The outline is drawn through CreateGraphics, so it is not kept when the box repaints.
    ''' </summary>
    Private Sub ScDrawColorRecToScore(ByVal txtBx As TextBox, ByVal Dif As Integer)
        '基準スコアからの差によって,対応するテキストボックスの周りについている色のついた長方形の色を変える．
        'レクタングルの描画
        Dim p As New Pen(Color.Black) 'then set a new pen to black for drawing
        Dim G As Drawing.Graphics
        Dim Rect As Drawing.Rectangle
        Dim DiffColor As System.Drawing.Color
        ' The rectangle starts one pixel in and is 6 pixels smaller than the box, so the 2-pixel
        ' pen stays inside the borders.
        Rect = New Rectangle(1, 1, txtBx.Width - 6, txtBx.Height - 6)
        G = txtBx.CreateGraphics ' create a graphics instance to draw to the text box

        '色の指定．
        Select Case Dif
            Case -3
                DiffColor = Drawing.Color.Cyan
            Case -2
                DiffColor = Drawing.Color.Blue
            Case -1
                DiffColor = Drawing.Color.Green
            Case 0
                DiffColor = Drawing.Color.Red  'パー
            Case 1
                DiffColor = Drawing.Color.Pink
            Case 2
                DiffColor = Drawing.Color.Purple
            Case 3
                DiffColor = Drawing.Color.Gray

            Case Else
                DiffColor = Drawing.Color.Black
        End Select

        p.Color = DiffColor
        p.Width = 2

        G.DrawRectangle(p, Rect)
        G.Dispose()
    End Sub
    ''' <summary>
    ''' Deletes rows whose parent is gone. T_PlayName is checked against T_PlayInfo first, then
    ''' scores, putts and details are checked against T_PlayName, and T_CompeParam is checked
    ''' against T_PlayInfo. Because of this order, scores belonging to a name deleted in the first
    ''' pass are also removed in the same call.
    ''' </summary>
    Private Sub ScCleanGarbageFromPlayTables()
        'プレイテーブルのうち参照先の無いデータを全て消す．
        Dim RowID As Integer
        Dim ColumnPlayInfoID As Integer
        Dim RowsNum As Integer
        Dim NameView As DataRow
        ' The count is read once up front. Delete on a row loaded from the database only marks it,
        ' so it stays in Rows and the indexes hold until the adapter's Update.
        RowsNum = DsRalvaNia1.T_PlayName.Rows.Count 'ループ構造のため，初期の行数
        For RowID = 0 To RowsNum - 1
            ColumnPlayInfoID = CType(DsRalvaNia1.T_PlayName.Rows.Item(RowID).Item("PlayInfoID"), Integer) 'プレイデータの参照関係
            NameView = DsRalvaNia1.T_PlayInfo.Rows.Find(ColumnPlayInfoID)
            If NameView Is Nothing Then '参照先が無ければそのレコードを削除
                DsRalvaNia1.T_PlayName.Rows.Item(RowID).Delete()

            End If
        Next
        ' Update writes the deletions and, with default adapter settings, removes those rows from
        ' the table. The Find calls on T_PlayName below then no longer match them.
        daPlayNameA.Update(DsRalvaNia1, "T_PlayName")

        Dim PlayNameID As Integer
        RowsNum = DsRalvaNia1.T_PlaySc.Rows.Count 'ループ構造のため，初期の行数
        For RowID = 0 To RowsNum - 1
            PlayNameID = CType(DsRalvaNia1.T_PlaySc.Rows.Item(RowID).Item("ID"), Integer)
            NameView = DsRalvaNia1.T_PlayName.Rows.Find(PlayNameID)
            If NameView Is Nothing Then '参照先が無ければそのレコードを削除
                DsRalvaNia1.T_PlaySc.Rows.Item(RowID).Delete()

            End If
        Next
        daPlayScA.Update(DsRalvaNia1, "T_PlaySc")


        RowsNum = DsRalvaNia1.T_PlayPat.Rows.Count 'ループ構造のため，初期の行数
        For RowID = 0 To RowsNum - 1
            PlayNameID = CType(DsRalvaNia1.T_PlayPat.Rows.Item(RowID).Item("ID"), Integer)
            NameView = DsRalvaNia1.T_PlayName.Rows.Find(PlayNameID)
            If NameView Is Nothing Then '参照先が無ければそのレコードを削除
                DsRalvaNia1.T_PlayPat.Rows.Item(RowID).Delete()

            End If
        Next
        daPlayPatA.Update(DsRalvaNia1, "T_PlayPat")


        RowsNum = DsRalvaNia1.T_PlayDetail.Rows.Count 'ループ構造のため，初期の行数
        For RowID = 0 To RowsNum - 1
            PlayNameID = CType(DsRalvaNia1.T_PlayDetail.Rows.Item(RowID).Item("ID"), Integer)
            NameView = DsRalvaNia1.T_PlayName.Rows.Find(PlayNameID)
            If NameView Is Nothing Then '参照先が無ければそのレコードを削除
                DsRalvaNia1.T_PlayDetail.Rows.Item(RowID).Delete()

            End If
        Next
        daPlayDetailA.Update(DsRalvaNia1, "T_PlayDetail")

        RowsNum = DsRalvaNia1.T_CompeParam.Rows.Count 'ループ構造のため，初期の行数
        For RowID = 0 To RowsNum - 1
            ' T_CompeParam rows are keyed by the round's T_PlayInfo ID, the same key
            ' ScCompeParamUpdate uses.
            ColumnPlayInfoID = CType(DsRalvaNia1.T_CompeParam.Rows.Item(RowID).Item("ID"), Integer) 'プレイインフォメーション表No
            NameView = DsRalvaNia1.T_PlayInfo.Rows.Find(ColumnPlayInfoID)
            If NameView Is Nothing Then '参照先が無ければそのレコードを削除
                DsRalvaNia1.T_CompeParam.Rows.Item(RowID).Delete()

            End If
        Next
        daCompeParamA.Update(DsRalvaNia1, "T_CompeParam")


    End Sub
    ''' <summary>
    ''' Returns the ID of the first T_PlayInfo row whose Date matches the date picker, or -1 if none
    ''' matches. Only the date is compared, despite the name. The picker value is turned into text
    ''' with the current culture's format before it goes into the filter.
    ''' </summary>
    Private Function ScCheckSameDayAndClub() As Integer
        '手順3----------プレイインフォメーションテーブル------------------------
        Dim PlayInfoView() As DataRow
        PlayInfoView = DsRalvaNia1.T_PlayInfo.Select("(Date = '" & dtpScDate.Value & "' ) ", "")
        If PlayInfoView.Length > 0 Then
            Return PlayInfoView(0).Item("ID")
        End If
        Return -1
    End Function


    ''' <summary>
    ''' Sets EnSameDateEntry again once the date is validated. SetNewPlayInfoData clears it for a
    ''' new round.
    ''' </summary>
    Private Sub dtpScDate_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dtpScDate.Validating
        EnSameDateEntry = True
    End Sub
    ''' <summary>
    ''' Entering the date picker always marks the play data as changed. The edit hint appears only
    ''' in normal entry mode, not when the page was opened from Meibo, Course or Statics.
    ''' </summary>
    Private Sub dtpScDate_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpScDate.Enter

        PlayDataChangedFlag = True 'プレイデータ変更があったとする．
        lblPlayInfoUpdateState.Text = ""
        If Not (ScorePageFromMeibo Or ScorePageFromCourse Or ScorePageFromStatics) Then
            lblScWarning.Text = "プレイ日を変更できます。"
        End If
    End Sub

    ''' <summary>
    ''' Ignored until the form has finished loading. In normal mode, an empty club name blocks
    ''' editing by moving focus back to pnlScHead. InhPlayDataChangedFlag keeps the programmatic
    ''' txtSc(0).Select in SetNewPlayInfoData from marking the data as changed.
    ''' </summary>
    Private Sub pnlSc_Enter1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnlScOutInName.Enter, pnlScMemo.Enter, pnlScCondition.Enter, pnlScData.Enter
        If Not (FormLoadCompleted) Then Exit Sub
        If Not (ScorePageFromMeibo Or ScorePageFromCourse Or ScorePageFromStatics) Then
            If txtScClubName.Text = "" Then
                MsgBox("「" & CourseInputBtnName & "」を押して、ゴルフ場名を入力して下さい。")
                lblScWarning.Text = "新規入力ができます。"
                pnlScHead.Select() '今見えているゴルフ場名，プレイ日時，プレイ位置以外のコンポーネントからのデータ変更は認めない．
                Exit Sub
            End If
            If Not InhPlayDataChangedFlag Then PlayDataChangedFlag = True
            lblPlayInfoUpdateState.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Unlike pnlSc_Enter1, this check runs in every mode, not only normal entry.
    ''' </summary>
    Private Sub txtScMemo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtScMemo.Click
        If txtScClubName.Text = "" Then
            MsgBox("ゴルフ場名を入力して下さい。")
            pnlScHead.Select() '今見えているゴルフ場名，プレイ日時，プレイ位置以外のコンポーネントからのデータ変更は認めない．
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' Outside mode 3, with the competition box checked, the competition handicaps are recomputed
    ''' after the memo changes.
    ''' </summary>
    Private Sub txtScMemo_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtScMemo.Validated
        If UserDataMode <> 3 Then  '一般プレイヤーモードまたはゲストモードでなければ
            If chkScSetCompe.Checked Then
                ScSetCompeHdcp(False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Outlines groups of dgrdPlayName columns with 1-pixel black rectangles, from the top of the
    ''' grid to the bottom of the last row. The group edges are columns 1, 4, 6, 13, 16 and 20, each
    ''' shifted left by ScColStrt. For example, ScColStrt = 2 gives 1, 2, 4, 11, 14 and 18. A final
    ''' block spans ScDetailSuu columns, each one pixel wider than column 20's cell.
    ''' </summary>
    Private Sub ScDrowColorRecToDgrd()
        Dim RowID As Integer
        Dim LeftPosition As Integer
        Dim LeftStrt As Integer
        Dim LeftFinsh As Integer
        Dim LeftLast1 As Integer
        Dim LeftLast2 As Integer
        Dim LeftLast3 As Integer
        Dim NL As Integer
        Dim TopUp As Integer
        Dim TopDwn As Integer
        ' RowID is -1 for an empty view, but the count check returns before it is used.
        RowID = dvPlayName.Count - 1
        Dim G As Drawing.Graphics = dgrdPlayName.CreateGraphics
        Dim Bsh As System.Drawing.SolidBrush = New SolidBrush(Color.White)
        Dim p As New Pen(Color.Black)
        Dim Rect As Drawing.Rectangle
        Try
            If dvPlayName.Count <= 0 Then
                Exit Sub
            End If

            Rect = dgrdPlayName.GetCellBounds(0, 1)
            LeftStrt = Rect.Left
            ' Max(…, 1) keeps a large ScColStrt from asking for a column left of column 1.
            Rect = dgrdPlayName.GetCellBounds(0, System.Math.Max(4 - ScColStrt, 1))
            LeftFinsh = Rect.Left
            Rect = dgrdPlayName.GetCellBounds(0, System.Math.Max(6 - ScColStrt, 1))
            LeftLast1 = Rect.Left
            Rect = dgrdPlayName.GetCellBounds(0, System.Math.Max(13 - ScColStrt, 1))
            LeftLast2 = Rect.Left
            Rect = dgrdPlayName.GetCellBounds(0, System.Math.Max(16 - ScColStrt, 1))
            LeftLast3 = Rect.Left

            Rect = dgrdPlayName.GetCellBounds(RowID, System.Math.Max(20 - ScColStrt, 0))
            LeftPosition = Rect.Left + Rect.Width
            ' NL is the right edge of the detail block, estimated from the last regular cell's
            ' width instead of measured.
            NL = LeftPosition + (ScDetailSuu * (Rect.Width + 1))
            TopUp = 0
            TopDwn = Rect.Top + Rect.Height
            p = New Pen(System.Drawing.Color.Black)
            p.Width = 1
            Rect = New Rectangle(0, TopUp, LeftStrt, TopDwn - TopUp)
            G.DrawRectangle(p, Rect)
            Rect = New Rectangle(LeftStrt, TopUp, LeftFinsh - LeftStrt, TopDwn - TopUp)
            G.DrawRectangle(p, Rect)
            Rect = New Rectangle(LeftFinsh, TopUp, LeftLast1 - LeftFinsh, TopDwn - TopUp)
            G.DrawRectangle(p, Rect)
            Rect = New Rectangle(LeftLast1, TopUp, LeftLast2 - LeftLast1, TopDwn - TopUp)
            G.DrawRectangle(p, Rect)
            Rect = New Rectangle(LeftLast2, TopUp, LeftLast3 - LeftLast2, TopDwn - TopUp)
            G.DrawRectangle(p, Rect)
            Rect = New Rectangle(LeftLast3, TopUp, LeftPosition - LeftLast3, TopDwn - TopUp)
            G.DrawRectangle(p, Rect)
            Rect = New Rectangle(LeftPosition, TopUp, NL - LeftPosition, TopDwn - TopUp)
            G.DrawRectangle(p, Rect)
        Catch ex As Exception
            MsgBox("エラーが発生しました。", MsgBoxStyle.OkOnly, Err.Description)
        End Try

    End Sub
#End Region

    ''' <summary>
    ''' Resets the competition settings when SetNewPlayInfoData starts a new round. HdcpHall is
    ''' redimensioned to 18 default entries, so the handicap total in ScGetPlayDataOfEachPlayer adds
    ''' no holes until some are flagged. StrkLimit -20 falls into ScGetStrkCut's final branch, which
    ''' caps each hole at double par.
    ''' </summary>
    Private Sub InitCompeParam()
        'コンペパラメータの初期値を設定する．
        ReDim PeriaParam.CourseInfo(20)
        ReDim PeriaParam.HdcpHall(17)
        PeriaParam.HdcpMode = 10
        PeriaParam.MaxHdcp = 40
        PeriaParam.CompeName = "第Ｘ回 ＸＸＸＸゴルフコンペ"
        PeriaParam.Priority = 3
        PeriaParam.StrkLimit = -20
        PeriaParam.ShowScrParDif = True
        PeriaParam.OutStartTime = "08:00"
        PeriaParam.InStartTime = "08:00"
        PeriaParam.StartTimeStep = 0
        PeriaParam.ReOrderHideHall = True
        PeriaParam.AdjustTeeHDCP = False
        PeriaParam.PriOrderName = ""

    End Sub
End Class
