' Imports members and hole-by-hole scores from comma-separated files into the form's data set, and
' also holds the member-tab handlers for saving, marking entry and passing companions to the score
' card. For a member import, the button handler stores the header line in MembersCsvHeaderStr and
' shows frmMembersCSV modally. It then passes each non-blank line to CnvCsvToMeibo, which maps
' header texts to T_Meibo columns, inserts or updates one row and saves it through daMeiboA. For a
' score import, the handler finds the hole-1 column in the header and passes each line and that
' index to CnvCsvToScore, which fills the stroke boxes and calls ScPlayerDataUpdate. Option
' Compare Text makes the = and <> string tests here case-insensitive, including the ".csv"
' extension check.
Option Compare Text
Option Explicit On
Imports System.Math
Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Within this file, txtSc and txtPt are used as 18 per-hole boxes indexed 0 to 17, and
    ''' txtScSum as six boxes indexed 0 to 5.
    ''' </summary>
    Dim txtSc As TextBoxArrayOnPanel
    Dim txtPt As TextBoxArrayOnPanel
    Dim txtScSum As TextBoxArrayOnPanel

    ''' <summary>
    ''' Key used to select the T_PlayName rows of the current course; the score import stops when no
    ''' row matches it.
    ''' </summary>
    Dim PlayInfoCurrentID As Integer
    ''' <summary>
    ''' Set to a member's name before ScPlayerDataUpdate so the stored strokes go to that player;
    ''' set to "[COMPE]" after a whole score import.
    ''' </summary>
    Dim ScCurrentPlayerName As String
    ''' <summary>
    ''' Set to 0 before MbSetMeiboDatagridStyle_Adx; the existing comment there marks 0 as showing
    ''' every column.
    ''' </summary>
    Dim MbColStrt As Integer
    ''' <summary>
    ''' Three companion names, indexes 0 to 2. MbSetCoPlayerOfScoreCard reads .Length on each, so
    ''' every entry must hold a string rather than Nothing.
    ''' </summary>
    Dim CoPlayerNames(2) As String

    ''' <summary>
    ''' Shows how many members are marked as entering the game.
    ''' </summary>
    Friend WithEvents lblMbPlayerEntryN As System.Windows.Forms.Label

    '=====メンバー登録 (Private Methods) =====================================
    '///CSVデータをメンバー登録データに変換する
    'IN:TmpCsvArr(x) ; 変数項目 データ(x=0~項目数) 
    Private Function CnvCsvToMeibo(ByRef TmpCsvArr() As String) As Boolean
        ' Builds two parallel arrays: DB column names and their header texts. Index 0 is fixed to
        ' Name/氏名, followed by each MembersColParam entry from 1 up whose EnPrint is True. Each
        ' array slot is then filled from the CSV field whose header matches. Returns True for rows
        ' it merely skips (blank or over-long name, row not found), and False only when the caller
        ' should stop the whole import.
        Dim CsvColName As String, CsvArr(), CsvColNames() As String
        Dim i, LastColPos, End_i, End_k, col, NewMeiboID As Integer, NewMeiboInsertFlg As Boolean = True, CsvHeader As String = "", NewMeiboRow As DataRow
        Dim TmpCsvToHeader(), TmpCsvToHeaderText() As String, CsvToHeaderN As Integer

        Try
            '//CSVからDBへの列番号の変換テーブルを作る
            LastColPos = UBound(MembersColParam)
            TmpCsvToHeader = New String(0) {} : TmpCsvToHeaderText = New String(0) {}
            TmpCsvToHeader(0) = "Name" : TmpCsvToHeaderText(0) = "氏名"
            CsvToHeaderN = 0
            ' Example: if only entries 1 and 3 have EnPrint, CsvToHeaderN ends at 2 and
            ' TmpCsvToHeader is {"Name", col1, col3}.
            For i = 1 To LastColPos
                If MembersColParam(i).EnPrint = True Then
                    CsvToHeaderN += 1
                    ReDim Preserve TmpCsvToHeader(CsvToHeaderN)
                    ReDim Preserve TmpCsvToHeaderText(CsvToHeaderN)
                    TmpCsvToHeader(CsvToHeaderN) = MembersColParam(i).ColName
                    TmpCsvToHeaderText(CsvToHeaderN) = MembersColParam(i).HeaderText
                End If
            Next i

            '//先にデータの列数を調べてから配列に格納する
            CsvColNames = Split(MembersCsvHeaderStr, ",", , CompareMethod.Text) '//CSVコピペデータ
            ' Only counts are compared here. With three mapped columns (End_i = 2) and a two-field
            ' header (End_k = 1), the import aborts with False. A mapped header text that is
            ' simply absent passes this test and leaves its CsvArr slot as Nothing.
            End_i = UBound(TmpCsvToHeader)
            End_k = UBound(CsvColNames)
            If End_i > End_k Then
                MsgBox("設定項目が CSV データにありません。中止します。")
                Return False
            End If

            ReDim CsvArr(End_i)
            ' Resizes the caller's array (ByRef) to the header width: extra fields in a long line
            ' are dropped, and a short line is padded with Nothing elements.
            ReDim Preserve TmpCsvArr(End_k)
            ' When a header text occurs twice, the later column wins. Calling Trim on a Nothing
            ' slot or padded element raises an exception, which the Catch turns into the
            ' invalid-data message and False.
            For i = 0 To CsvToHeaderN
                For col = 0 To UBound(CsvColNames)
                    If CsvColNames(col).Trim = TmpCsvToHeaderText(i) Then
                        CsvArr(i) = TmpCsvArr(col).Trim
                    End If
                Next col
            Next i
            ' A blank name skips the row and returns True, so the caller goes on with the next
            ' line.
            CsvColName = CsvArr(0).Trim()
            If CsvColName = "" Then Return True
            ' Names longer than 10 characters are reported and skipped, but the import continues.
            If CsvColName.Length > 10 Then
                MsgBox("「氏名」および「ﾌﾘｶﾞﾅ」は１０字以内にして下さい。")
                Return True
            End If

            '//既に登録されたプレイヤであれば、そのメンバーデータを更新する
            Dim SameMeiboID As Integer = MbGetIDFromMeiboName(CsvColName)
            If SameMeiboID >= 0 Then
                NewMeiboInsertFlg = False
            Else
                NewMeiboInsertFlg = True
            End If
            If NewMeiboInsertFlg = True Then
                '//無ければ、新しい列を用意する
                If DsRalvaNia1.T_Meibo.Count > 0 Then
                    NewMeiboID = DsRalvaNia1.T_Meibo.Compute("Max(ID)", "")
                Else
                    NewMeiboID = 0
                End If
                NewMeiboRow = DsRalvaNia1.T_Meibo.NewRow
                ' The new ID becomes the current member ID before the row is even added to the
                ' table.
                MbSetMeiboCurrentID(NewMeiboID + 1)
                NewMeiboRow("ID") = NewMeiboID + 1
                ' Defaults for a new row: numeric and date columns are DBNull, the member is male,
                ' and Temp False means entering the game.
                NewMeiboRow("MainUser") = False
                NewMeiboRow("PlayDate") = System.DBNull.Value
                NewMeiboRow("BirthDate") = System.DBNull.Value
                NewMeiboRow("CmpHdcp") = System.DBNull.Value
                NewMeiboRow("JGAHdcp") = System.DBNull.Value
                NewMeiboRow("OldHdcp") = System.DBNull.Value
                NewMeiboRow("MeiboOpt4") = System.DBNull.Value
                NewMeiboRow("MeiboOpt5") = System.DBNull.Value
                NewMeiboRow("Male") = True
                NewMeiboRow("Temp") = False

                '//その他は、空文字にする
                NewMeiboRow("FuriGana") = ""
                NewMeiboRow("YuubinNo") = ""
                NewMeiboRow("Address") = ""
                NewMeiboRow("MobTel") = ""
                NewMeiboRow("HomeTel") = ""
                NewMeiboRow("WorkTel") = ""
                NewMeiboRow("Fax") = ""
                NewMeiboRow("MobMail") = ""
                NewMeiboRow("WebMail") = ""
                NewMeiboRow("Company") = ""
                NewMeiboRow("Note") = ""
                NewMeiboRow("MeiboOpt1") = ""
                NewMeiboRow("MeiboOpt2") = ""
                NewMeiboRow("MeiboOpt3") = ""
                NewMeiboRow("MeiboOpt6") = ""
                NewMeiboRow("MeiboOpt7") = ""
                '----------
            Else
                '//あれば、それを取得する
                NewMeiboRow = DsRalvaNia1.T_Meibo.Rows.Find(SameMeiboID)
                If NewMeiboRow Is Nothing Then Return True
            End If

            '//CSVデータをテーブルの指定列に上書きコピーする
            For i = 0 To CsvToHeaderN
                CsvColName = TmpCsvToHeader(i)
                Select Case CsvColName
                    Case "JGAHdcp"
                        If IsNumeric(CsvArr(i)) Then
                            ' Rounds to one decimal, away from zero: "12.25" gives 12.3 and
                            ' "-0.25" gives -0.3. OldHdcp receives the same value, and any
                            ' non-numeric text, including blank, clears both.
                            NewMeiboRow("JGAHdcp") = CSng(Round(CDbl(CsvArr(i)), 1, MidpointRounding.AwayFromZero))
                            NewMeiboRow("OldHdcp") = NewMeiboRow("JGAHdcp") 'OldHdcp 追加	
                        Else
                            NewMeiboRow("JGAHdcp") = System.DBNull.Value
                            NewMeiboRow("OldHdcp") = System.DBNull.Value
                        End If
                    Case "CmpHdcp"
                        ' Same one-decimal rounding as JGAHdcp, but only CmpHdcp is set.
                        If IsNumeric(CsvArr(i)) Then
                            NewMeiboRow("CmpHdcp") = CType(Round(CDbl(CsvArr(i)), 1, MidpointRounding.AwayFromZero), Single)
                        Else
                            NewMeiboRow("CmpHdcp") = System.DBNull.Value
                        End If
                    Case "BirthDate"
                        ' IsDate and CDate parse using the current culture's date rules.
                        If IsDate(CsvArr(i)) Then
                            NewMeiboRow("BirthDate") = CDate(CsvArr(i))
                        Else
                            NewMeiboRow("BirthDate") = System.DBNull.Value
                        End If
                    Case "MeiboOpt4" '会員種別
                        If CsvArr(i).Trim = "" Then
                            NewMeiboRow("MeiboOpt4") = System.DBNull.Value
                        Else
                            NewMeiboRow("MeiboOpt4") = CsvArr(i)
                        End If
                    Case "MeiboOpt5"
                        If CsvArr(i).Trim = "" Then
                            NewMeiboRow("MeiboOpt5") = System.DBNull.Value
                            NewMeiboRow("Male") = True
                        Else
                            ' Any value containing 女 or an upper-case F becomes 女 with Male False.
                            ' Other non-blank text, such as "M" or a lower-case "f", becomes 男,
                            ' since String.IndexOf is case-sensitive.
                            If (CsvArr(i).IndexOf("女") >= 0) Or (CsvArr(i).IndexOf("F") >= 0) Then
                                NewMeiboRow("MeiboOpt5") = "女"
                                NewMeiboRow("Male") = False
                            Else
                                NewMeiboRow("MeiboOpt5") = "男"
                                NewMeiboRow("Male") = True
                            End If
                        End If
                    Case "MeiboOpt6"
                        ' Only the exact text 不参加 marks the member as not entering (Temp True).
                        ' Every other value is normalised to "" with Temp False.
                        If CsvArr(i).Trim = "" Then
                            NewMeiboRow("MeiboOpt6") = ""
                            NewMeiboRow("Temp") = False
                        ElseIf CsvArr(i).Trim = "不参加" Then
                            NewMeiboRow("MeiboOpt6") = "不参加"
                            NewMeiboRow("Temp") = True
                        Else
                            NewMeiboRow("MeiboOpt6") = ""
                            NewMeiboRow("Temp") = False
                        End If
                    Case Else
                        NewMeiboRow(CsvColName) = CsvArr(i)
                End Select
            Next i

            ' Only new rows are added; existing rows were edited in place. The adapter update then
            ' writes the table's pending changes once per CSV line.
            If NewMeiboInsertFlg = True Then
                DsRalvaNia1.T_Meibo.Rows.Add(NewMeiboRow)
            End If
            daMeiboA.Update(DsRalvaNia1, "T_Meibo")
            Return True
        Catch Ex As Exception
            ' Any exception in the conversion aborts the caller's loop through the False return.
            MsgBox("CSVデータが正しくありません。", , "")
            Return False
        Finally
        End Try

    End Function

    '///CSVデータをメンバー登録データとして入力する
    Private Sub btnCnvCsvToMember_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCnvCsvToMember.Click
        Dim CsvOpenDiaog As New System.Windows.Forms.OpenFileDialog, CsvFname As String = "", CsvLine, CsvArr() As String
        Dim CsvAr() As Integer
        Try
            CsvFname = ""
            CsvOpenDiaog.InitialDirectory = ""
            If CsvOpenDiaog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                CsvFname = CsvOpenDiaog.FileName
            End If
            If CsvFname = "" Then
                MsgBox("インポートを中止します。") : Exit Sub
            End If

            If MsgBox("ＣＳＶデータからメンバーデータを登録保存します。", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                Exit Sub
            End If

            ' Dir returns "" for a missing file. The extension test only runs when a dot exists
            ' after position 0, so a name without a dot passes unchecked.
            If Dir(CsvFname) = "" Then
                MsgBox("このＣＳＶデータは読出しができません。") : Exit Sub
            Else
                Dim k As Integer
                k = CsvFname.LastIndexOf(".")
                If k > 0 Then
                    Dim TmpStr As String = CsvFname.Substring(k)
                    If TmpStr <> ".csv" Then MsgBox("このファイルは CSV データではありません。") : Exit Sub
                End If
            End If

            '//CSVデータから読込み、メンバーデータを登録する
            FileOpen(1, CsvFname, OpenMode.Input)
            ' MembersCsvHeaderStr must be set before the loop, because CnvCsvToMeibo splits it
            ' again for every row. The dialog opens after the header is read and before any row is
            ' converted.
            MembersCsvHeaderStr = LineInput(1) 'ヘッダを除き１行読み飛ばす
            frmMembersCSV.ShowDialog()

            ' A plain Split on commas is used, so a quoted field containing a comma becomes two
            ' fields.
            Do Until EOF(1)
                CsvLine = LineInput(1)
                If CsvLine.Trim <> "" Then
                    CsvArr = Split(CsvLine, ",", , CompareMethod.Text)
                    If CnvCsvToMeibo(CsvArr) = False Then Exit Sub
                End If
            Loop
            ReDim CsvAr(0) : CsvAr(0) = 1
            FileClose(CsvAr)

            MbColStrt = 0 '全列表示
            MbSetMeiboDatagridStyle_Adx()
            '----------ここでゲーム参加者をカウント
            Dim MaigeNum As Integer = 0, i As Integer
            ' Counts rows visible through dvMeibo's current filter whose MeiboOpt6 is a non-null
            ' empty string. For example, 5 rows with two 不参加 and one DBNull give 2.
            For i = 0 To dvMeibo.Count - 1
                If IsDBNull(dvMeibo(i).Item("MeiboOpt6")) = False Then
                    If CStr(dvMeibo(i).Item("MeiboOpt6")) = "" Then
                        MaigeNum += 1 'ゲームの参加者数
                    End If
                End If
            Next
            lblMbPlayerEntryN.Text = MaigeNum
        Catch Exp As Exception
            ' The error text is shown as the message box title, with an empty body.
            MsgBox("", , Err.Description)
        Finally
            ReDim CsvAr(0) : CsvAr(0) = 1
            FileClose(CsvAr)
        End Try

    End Sub


    '///CSVデータを直接スコア打数に変換する
    Private Sub btnCnvCsvToScore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCnvCsvToScore.Click
        ' Score import: checks the course, the file and the header, converts each line, then
        ' clears the card and stores a competition-wide update.
        Dim CsvLine, CsvArr() As String, SelRow() As DataRow, i As Integer
        Dim CsvFname As String = "", CsvOpenDiaog As New System.Windows.Forms.OpenFileDialog

        Dim TmpStr, CsvHeader, TokenValue, HeaderArr() As String, HStart As Integer
        Dim ColPos As Integer

        Try
            '//事前チェック
            If MsgBox("ＣＳＶデータからスコア（打数）をインポートします。" & vbCrLf & "メンバー登録されているプレイヤのみ有効です。" & vbCrLf & _
                "１行目の項目名は、氏名,１Ｈ,２Ｈ，、、１８Ｈ 。" & vbCrLf & "２行目以下は、プレイヤ名、各ホールの打数、をコンマで区切ります。。" _
                , MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            ' Zero matching rows means no course is set. More than one means scores were already
            ' entered, so the user is warned before overwriting. Exactly one row proceeds
            ' silently.
            SelRow = DsRalvaNia1.T_PlayName.Select("PlayInfoID = '" & PlayInfoCurrentID & "'")
            If SelRow.Length < 1 Then
                MsgBox("ゴルフ場を設定して下さい。")
                Exit Sub
            ElseIf SelRow.Length > 1 Then
                '//スコア入力済なら警告
                If MsgBox("入力済みのデータは、ＣＳＶデータで上書きされます。" & vbCrLf & "  よろしいですか？ 。", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                    Exit Sub
                End If
            End If
            '//入力ファイル名を取得
            CsvFname = ""
            CsvOpenDiaog.InitialDirectory = ""
            If CsvOpenDiaog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                CsvFname = CsvOpenDiaog.FileName
            End If
            If CsvFname = "" Then
                MsgBox("ＣＳＶスコアデータのインポートを中止します。") : Exit Sub
            End If
            If Dir(CsvFname) = "" Then
                MsgBox("このＣＳＶデータは読出しができません。") : Exit Sub
            Else
                Dim j As Integer
                j = CsvFname.LastIndexOf(".")
                If j > 0 Then
                    TmpStr = CsvFname.Substring(j)
                    If TmpStr <> ".csv" Then MsgBox("このファイルは CSV データではありません。") : Exit Sub
                End If
            End If

            '//CSVデータから読込み、スコア打数を格納する
            FileOpen(1, CsvFname, OpenMode.Input)
            '//CSVファイルからOut配列を取得する
            CsvHeader = LineInput(1) '// 最初の１行を読み取って
            HeaderArr = Split(CsvHeader, ",", , CompareMethod.Text) '//CSVコピペデータ
            '//OUT配列内の一番最初にある"1"または"1H"を探す
            ColPos = -1
            For HStart = 0 To UBound(HeaderArr)
                TokenValue = HeaderArr(HStart).Trim
                If TokenValue <> "" Then
                    If TokenValue = "1" Or TokenValue = "１" Or TokenValue = "1H" Or TokenValue = "１H" Or TokenValue = "1Ｈ" Or TokenValue = "１Ｈ" Then
                        ColPos = HStart 'CSV配列の添字で指している
                        Exit For
                    End If
                End If
            Next
            If ColPos < 0 Then
                MsgBox("CSV データの項目名に '1' または '1H' が無いため、終了します。")
                Exit Sub
            End If

            ' The wait cursor is restored in Finally on every exit path.
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
            Do Until EOF(1)
                CsvLine = LineInput(1)
                If CsvLine.Trim <> "" Then
                    CsvArr = Split(CsvLine, ",", , CompareMethod.Text)
                    ' A False result stops the remaining lines; Exit Sub inside Try still runs
                    ' Finally, which closes the file.
                    If Not CnvCsvToScore(CsvArr, ColPos) Then
                        Exit Sub
                    End If
                End If
            Loop

            '//画面クリア＆スコア再表示（データ更新＆総スコアの２ドット表示化）
            For i = 0 To 17
                ' Resets all 18 stroke boxes to blank and green, the 18 point boxes and the six
                ' sum boxes, before the competition-wide update.
                txtSc(i).Text = "" : txtSc(i).BackColor = System.Drawing.Color.LightGreen
            Next i
            For i = 0 To 17
                txtPt(i).Text = ""
            Next i
            For i = 0 To 5
                txtScSum(i).Text = "" : txtScSum(i).ReadOnly = False
            Next i
            ScCurrentPlayerName = "[COMPE]"
            ScPlayerDataUpdate(True)

            ' Competition handicaps are recalculated only when the checkbox is ticked.
            If chkScSetCompe.Checked Then
                ScSetCompeHdcp(False)
            End If

            Exit Sub

        Catch
            MsgBox("", , Err.Description)
        Finally
            FileClose(1)
            Me.Cursor = System.Windows.Forms.Cursors.Default

        End Try


    End Sub

    '///CSVデータをスコアテーブルに変換する
    'IN:TmpCsvArr(x)=区切られたデータ
    Private Function CnvCsvToScore(ByRef CsvArr() As String, ByVal HallStartPos As Integer) As Boolean
        ' Scans T_Meibo in table order for the first member whose name, without half-width spaces,
        ' occurs as a substring of any field of the line; a member "AB" matches a field "ABC".
        ' Only then are strokes gathered and stored for that member.
        Dim HallSc(17), PlayerPos, ColPos As Integer 'HallStartPos = ホール１が始まる添字番号
        Dim TmpName As String = ""
        Try
            '//氏名のチェック
            Dim MeiboNameOK As Boolean = False
            For PlayerPos = 0 To DsRalvaNia1.T_Meibo.Count - 1
                If Not IsDBNull(DsRalvaNia1.T_Meibo(PlayerPos)("Name")) Then
                    If CStr(DsRalvaNia1.T_Meibo(PlayerPos)("Name")) <> "" Then
                        TmpName = DsRalvaNia1.T_Meibo(PlayerPos)("Name")
                        Dim MeiboName As String = Replace(TmpName.Trim, " ", "")
                        Dim i As Integer, TokenValue, TokenNoSpace As String
                        For i = 0 To UBound(CsvArr)
                            TokenValue = CsvArr(i).Trim
                            TokenNoSpace = Replace(TokenValue, " ", "")
                            If TokenNoSpace <> "" Then
                                If TokenNoSpace.IndexOf(MeiboName) >= 0 Then
                                    MeiboNameOK = True
                                    Exit For
                                End If
                            End If
                        Next i
                    End If
                End If
                If MeiboNameOK Then Exit For
            Next PlayerPos

            '//スコアのチェック
            If MeiboNameOK Then
                Dim TmpHallSc As String, i As Integer
                ColPos = 0
                ' Starting at the hole-1 column, numeric values below 20 are taken in order until
                ' 18 are found. Larger values, such as a half total of 42, and non-numeric text
                ' are skipped without counting.
                For i = HallStartPos To UBound(CsvArr)
                    TmpHallSc = CsvArr(i).Trim
                    If IsNumeric(TmpHallSc) Then
                        If CInt(TmpHallSc) < 20 Then
                            HallSc(ColPos) = CInt(TmpHallSc)
                            ColPos += 1
                            If ColPos = 18 Then Exit For
                        End If
                    End If
                Next i
            End If
            '//スコア表示
            If ColPos = 18 Then
                ScCurrentPlayerName = TmpName
                For ColPos = 0 To 17
                    ' Zero or negative values pass the below-20 filter but are rejected here,
                    ' which stops the whole import.
                    If HallSc(ColPos) < 1 Or HallSc(ColPos) > 19 Then
                        MsgBox("打数の値が正しくありません。CSVデータをチェックして下さい。")
                        Return False
                    Else
                        txtSc(ColPos).Text = HallSc(ColPos)
                    End If
                Next ColPos
                ' Totals are computed from the boxes just filled, before the player's data is
                ' stored.
                ScGetTotal() '総打数を表示+グリーンオン
                ScPlayerDataUpdate(True) 'データ更新
            End If
            'ScSetCompeHdcpがメニューで実行されるまでＨＤＣＰの更新はしない
            Return True
        Catch
            MsgBox("CSVデータが正しくありません。", , Err.Description)
            Return False
        End Try

    End Function


    ''' <summary>
    ''' Requires a name. It saves the member, clears the displayed ID with -2 and reinitialises the
    ''' member screen.
    ''' </summary>
    Private Sub btnMeiboUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeiboUpdate.Click
        If Trim(txtMeiboName.Text) = "" Then
            MsgBox("氏名が選択、または入力されていません。") : Exit Sub
        End If
        '-------------メンバー登録情報の保存（上書き）---------------
        MbMeiboUpdate()
        MbSetMeiboCurrentID(-2) '表示中のID情報をクリア
        MbInitGamen()
        '-----------------
    End Sub


    Private Sub tpgMeibo_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tpgMeibo.Validating
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        ' Expects T_Init to hold at least one row. The year selector is stored as text in IniOpt19
        ' and written before the member is saved.
        Dim DrInit As DataRow = DsRalvaNia1.T_Init.Rows(0)
        DrInit("IniOpt19") = CStr(nudMbDgrdYear.Value)
        daInitA.Update(DsRalvaNia1, "T_Init") '更新

        If MbMeiboUpdate() = False Then MsgBox("入力中のデータは正常に登録されませんでした。") '//前のメンバーを保存
        ' Only in UserDataMode 3 are the play names and player groups refreshed as well.
        If UserDataMode = 3 Then
            MbMemberPlayNameUpdate()
            MbUpdatePlayerGrp()
        End If
        Me.Cursor = System.Windows.Forms.Cursors.Default

        Exit Sub
    End Sub


    '// メンバー選択で設定された同伴者をスコアカードに設定する
    Private Sub MbSetCoPlayerOfScoreCard()
        ' Companion names are copied to the score card only when they are unique and at most 10
        ' characters. The switch to the score tab happens either way.
        Dim i As Integer
        Try
            Dim ErrFlg As Boolean = False
            ' And binds tighter than Or, so blank names never count as duplicates: ("A","","A") is
            ' flagged, but ("","","") is not.
            If CoPlayerNames(0) <> "" And (CoPlayerNames(0) = CoPlayerNames(1) Or CoPlayerNames(0) = CoPlayerNames(2)) Or (CoPlayerNames(1) <> "" And CoPlayerNames(1) = CoPlayerNames(2)) Then
                MsgBox("同名の同伴者が居ます。")
                ErrFlg = True
            End If
            For i = 0 To 2
                If CoPlayerNames(i).Length > 10 Then
                    MsgBox("同伴者名の文字数は１０文字以内にして下さい。")
                    ErrFlg = True : Exit For
                End If
            Next i
            If ErrFlg = False Then
                Me.txtCoPlayer1.Text = CoPlayerNames(0)
                Me.txtCoPlayer2.Text = CoPlayerNames(1)
                Me.txtCoPlayer3.Text = CoPlayerNames(2)
            End If
            ' Runs even when validation failed, so the score tab opens with the previous companion
            ' texts.
            MaskPageHeader(False)
            Me.tabRalvaNia.SelectedTab = tpgScore '// ScorePlayerDataUpdateBlock へ制御を移す
            Me.tpgScore.Select()
            ScSetPlayerNameCombo() '//氏名を設定
        Catch Exp As Exception
            MsgBox("MbSetCoPlayerOfScoreCard()ERROR", , Err.Description)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Marks every row in T_Meibo as entering. The view's filter and sort are cleared during the
    ''' loop and restored afterwards.
    ''' </summary>
    Private Sub btnMbAllEntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMbAllEntry.Click
        If MsgBox("全員を参加に設定します。" & vbCrLf & " 実行後、右クリックで個別に不参加者を設定できます。", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
            Exit Sub
        End If
        Dim i As Integer, EndIndex As Integer
        Dim TmpFilter As String = dvMeibo.RowFilter
        Dim TmpSort As String = dvMeibo.Sort
        dvMeibo.RowFilter = "" : dvMeibo.Sort = ""
        EndIndex = DsRalvaNia1.T_Meibo.Count - 1
        For i = 0 To EndIndex
            DsRalvaNia1.T_Meibo(i)("Temp") = False
            DsRalvaNia1.T_Meibo(i)("MeiboOpt6") = ""
        Next
        ' All rows are saved in a single adapter update.
        daMeiboA.Update(DsRalvaNia1, "T_Meibo")
        '---------------------
        Me.chkMeiboTemp.Checked = False
        lblMbPlayerEntryN.Text = EndIndex
        dvMeibo.RowFilter = TmpFilter : dvMeibo.Sort = TmpSort
    End Sub

    ''' <summary>
    ''' Mirror of the all-entry handler: every member gets Temp True and 不参加, and the entry count is
    ''' set to 0.
    ''' </summary>
    Private Sub btnMbNoEntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMbNoEntry.Click
        If MsgBox("全員を不参加に設定します。" & vbCrLf & " 実行後、右クリックで個別に参加者を設定できます。", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
            Exit Sub
        End If
        Dim i As Integer, EndIndex As Integer
        Dim TmpFilter As String = dvMeibo.RowFilter
        Dim TmpSort As String = dvMeibo.Sort
        dvMeibo.RowFilter = "" : dvMeibo.Sort = ""
        EndIndex = DsRalvaNia1.T_Meibo.Count - 1
        For i = 0 To EndIndex
            DsRalvaNia1.T_Meibo(i)("Temp") = True
            DsRalvaNia1.T_Meibo(i)("MeiboOpt6") = "不参加"
        Next
        daMeiboA.Update(DsRalvaNia1, "T_Meibo")
        '--------------------------
        Me.chkMeiboTemp.Checked = True
        lblMbPlayerEntryN.Text = "0"
        dvMeibo.RowFilter = TmpFilter : dvMeibo.Sort = TmpSort
    End Sub

End Class
