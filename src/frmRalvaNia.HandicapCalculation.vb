' Calculates a player's JGA handicap from stored rounds and runs the member list, scorecard and
' player-selection screens of the main form. Both handicap functions pick the player's rounds from
' T_PlayName newest first, get par and stroke data for each through ScGetCourseData, and cap each
' hole's score. They average the best results and write the outcome or DBNull to T_Meibo.JGAHdcp
' through daMeiboA. When OldHdcp is empty, each function stores its first result as OldHdcp and
' runs the calculation once more with that figure as the starting handicap. The combo-filling
' routines clear EnCmbEventFlag while they rebuild items.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports System.Math

Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' First entry of the club sort combo, ahead of the club names, so index 0 stands for no club
    ''' filter.
    ''' </summary>
    Private Const AllCourseStr As String = "全スコアカード"

    ''' <summary>
    ''' Button caption quoted in the change-play-date confirmation message.
    ''' </summary>
    Private CourseInputBtnName As String

    Friend WithEvents chkScPlayerAiueo As System.Windows.Forms.CheckBox
    Friend WithEvents btnScChangePlayDate As System.Windows.Forms.Button
#End Region

    ''' <summary>
    ''' Requires exactly 10 usable rounds from the two years up to EndDate. For each round, each
    ''' hole's strokes over par are capped at k for the first CourseCnt holes that reach the cap and
    ''' at k-1 after that. The capped sum plus ParArray(20) minus StrokeArray2(18)/100 is that
    ''' round's value. The best 5 of the 10 are averaged and multiplied by 0.96. Returns the result
    ''' or NG.
    ''' </summary>
    Private Function Tmp_GetJGAHdcp(ByVal PlayerName As String, ByVal ClubName As String, ByVal EndDate As Date) As Single
        Dim MsgAStr As String
        Dim HNStr As String
        Dim TotalStrokes As Single
        Dim PStrokes As Single
        Dim Strokes As Integer
        Dim Strokes2 As Integer
        Dim MinHit As Integer
        Dim i As Integer
        Dim OverHit As Integer
        Dim HcpCnt As Integer
        Dim StrokeArray() As Integer
        Dim ParArray(20) As Integer
        Dim PlayInfoID As Integer
        Dim CourseID As Integer
        Dim AdjHitNum As Integer
        Dim k As Integer
        Dim CourseCnt As Integer
        Dim MeiboDR() As DataRow
        Dim T_PlayNameDR() As DataRow
        Dim MeiboDRow As DataRow
        Dim PlayInfoDR As DataRow
        Dim PlayScDR() As DataRow
        Dim PlayScDRow As DataRow
        Dim FirstOldHdcp As Boolean
        Dim PStart As Single
        Dim Hdcp(9) As Single
        Dim StrokeArray2(20) As Integer

        ReDim StrokeArray(20)

        Try

            Dim StDate As DateTime = EndDate.AddYears(-2)

            '指定された日付以前のデータを収得
            T_PlayNameDR = DsRalvaNia1.T_PlayName.Select("(Name = '" & Replace(PlayerName, "'", "''") _
                & "') AND (Date > '" & StDate _
                & "') AND (Date <= '" & EndDate _
                & "')  ", "Date DESC")

            '名簿レコードのインデックスを取得
            MeiboDR = DsRalvaNia1.T_Meibo.Select("Name = '" & Replace(PlayerName, "'", "''") & "'")

            ' A player with no member row gets NG and nothing is stored, as in GetJGAHdcp.
            If MeiboDR.Length <= 0 Then
                Tmp_GetJGAHdcp = NG
                Exit Function
            End If

            '10ラウンド以上なければ計算せず終わる
            If T_PlayNameDR.Length < 10 Then

                ' Fewer than 10 rounds clears any earlier handicap, so a stale value is not left
                ' behind.
                MeiboDR(0).Item("JGAHdcp") = System.DBNull.Value
                daMeiboA.Update(DsRalvaNia1, "T_Meibo")

                Tmp_GetJGAHdcp = NG

                Exit Function
            End If

            ' With no OldHdcp, the first pass starts at 50, which gives k=4 and CourseCnt=14.
            If IsDBNull(MeiboDR(0).Item("OldHdcp")) Then
                PStart = 50
                FirstOldHdcp = True
            Else
                PStart = MeiboDR(0).Item("OldHdcp")
                FirstOldHdcp = False
            End If

RETRY:

            '旧JGAハンデをロード
            Select Case PStart
                ' k is the per-hole cap and CourseCnt is how many holes may use it. For PStart
                ' 12.3: k=2, CourseCnt=Int(12.8)=12. For PStart 25.6: k=3,
                ' CourseCnt=Int(26.1)-18=8.
                Case Is <= 0.4  ' WR,-05
                    k = 1
                    CourseCnt = 18
                Case Is <= 18.4 ' 01-18
                    k = 2
                    CourseCnt = Int(PStart + 0.5)
                Case Is <= 36.4 ' 19-36
                    k = 3
                    CourseCnt = Int(PStart + 0.5) - 18
                Case Else       ' 37-
                    k = 4
                    CourseCnt = Int(PStart + 0.5) - 36
            End Select

            ' Reset on every pass, so a RETRY overwrites Hdcp from index 0.
            HcpCnt = 0

            '直近10ラウンドのスコアをロード
            For OverHit = 0 To T_PlayNameDR.Length - 1

                If ClubName <> "" Then
                    'プレー情報レコード
                    PlayInfoID = T_PlayNameDR(OverHit).Item("PlayInfoID")
                    PlayInfoDR = Me.DsRalvaNia1.T_PlayInfo.Rows.Find(PlayInfoID)
                    If CStr(PlayInfoDR.Item("ClubName")) <> ClubName Then
                        Continue For
                    End If
                End If

                'プレースコアレコード
                CourseID = T_PlayNameDR(OverHit).Item("ID")
                PlayScDRow = Me.DsRalvaNia1.T_PlaySc.Rows.Find(CourseID)
                If PlayScDRow Is Nothing Then
                    Continue For
                End If

                If Not ScGetCourseData(CourseID, ParArray, StrokeArray2, StrokeArray, False) Then
                    Continue For
                End If

                ' Rounds whose course totals came back as NG are skipped and not counted.
                If (ParArray(20) = NG) Or (StrokeArray2(18) = NG) Then Continue For

                MinHit = 0                   ' アドバンテージを取得したコース数の初期化
                Strokes = 0                  ' 使用ハンディキャップ数の初期化

                For i = 0 To 17

                    HNStr = "H" & (i + 1)  ' (プレースコアレコードの)ホール番号文字列を初期化

                    ' One unreadable hole jumps to NEXT_TGJH, which drops the whole round without
                    ' adding it to Hdcp.
                    If Not (IsNumeric(PlayScDRow.Item(HNStr)) And (ParArray(i) <> NG)) Then 'プレースコアデータが不正ならば次のラウンドへ
                        GoTo NEXT_TGJH
                    End If

                    Strokes2 = CInt(PlayScDRow.Item(HNStr)) - ParArray(i)       ' ネットスコアの計算

                    ' Example with k=2 and CourseCnt=1: hole diffs 3 and 3 become 2 (MinHit
                    ' becomes 1), then 1.
                    If MinHit < CourseCnt Then
                        If Strokes2 >= k Then                   ' 引いた差が表のキャリア以上なら
                            Strokes2 = k                        '　引く数を表のキャリアに変更
                            MinHit = MinHit + 1                 ' アドバンテージ数を1ホール増やす
                        End If
                    Else
                        If Strokes2 >= (k - 1) Then             ' アドバンテージを得たコース数が指定数に達したら
                            Strokes2 = k - 1                    '　引くキャリアをデフォルトの1打Downにする

                        End If
                    End If

                    Strokes = Strokes + Strokes2      ' 使用ハンデを累積する

                Next i

                ' 出したネットスコアをつぎのスコアと合計する
                Hdcp(HcpCnt) = Strokes + CSng(ParArray(20) - (StrokeArray2(18) / 100))

                HcpCnt = HcpCnt + 1

                ' Stops at the 10 newest usable rounds, which fills Hdcp(0..9).
                If HcpCnt = 10 Then Exit For
NEXT_TGJH:
            Next OverHit

            If HcpCnt <> 10 Then GoTo INCTRND

            ' Ascending sort, so indexes 0 to 4 hold the five lowest round values.
            Array.Sort(Hdcp)

            Tmp_GetJGAHdcp = 0

            For i = 0 To 4
                Tmp_GetJGAHdcp = Tmp_GetJGAHdcp + Hdcp(i)
            Next

            ' Rounds half up to one decimal. A best-five sum of 101 gives 20.2 × 0.96 = 19.392,
            ' then Int(193.92 + 0.5) / 10 = 19.4.
            TotalStrokes = Int(Tmp_GetJGAHdcp / 5 * 0.96 * 10 + 0.5) / 10

            ' Runs at most once, because the flag is cleared before the jump. The OldHdcp written
            ' here is saved by the Update on either later path.
            If FirstOldHdcp Then
                FirstOldHdcp = False
                MeiboDR(0).Item("OldHdcp") = TotalStrokes
                PStart = TotalStrokes
                GoTo RETRY
            End If

            MeiboDR(0).Item("JGAHdcp") = TotalStrokes
            daMeiboA.Update(DsRalvaNia1, "T_Meibo")

            GoTo GETOK

INCTRND:
            MeiboDR(0).Item("JGAHdcp") = System.DBNull.Value
            daMeiboA.Update(DsRalvaNia1, "T_Meibo")

            Tmp_GetJGAHdcp = NG

            Exit Function

GETOK:
            Tmp_GetJGAHdcp = TotalStrokes

        Catch ex As Exception
            ' Any exception clears the stored handicap and returns NG.
            MeiboDR = DsRalvaNia1.T_Meibo.Select("Name = '" & Replace(PlayerName, "'", "''") & "'")
            MeiboDR(0).Item("JGAHdcp") = System.DBNull.Value
            daMeiboA.Update(DsRalvaNia1, "T_Meibo")

            Tmp_GetJGAHdcp = NG

        Finally
        End Try

    End Function

    ''' <summary>
    ''' Uses rounds up to 50 years back and needs at least j of them: 1 when T_Init IniOpt7 is "Y",
    ''' otherwise 5. Each round's holes are capped at a maximum score chosen from PStart scaled by
    ''' the round's StrokeArray2(20). The round's value is (capped total − StrokeArray2(18)/100) ×
    ''' 113 / StrokeArray2(20). Up to the 20 newest values are kept, and the lowest few are
    ''' averaged, multiplied by 0.96, truncated to one decimal and limited to 36.4.
    ''' </summary>
    Private Function GetJGAHdcp(ByVal PlayerName As String, ByVal ClubName As String, ByVal EndDate As Date) As Single
        Dim MsgAStr As String
        Dim HNStr As String
        Dim TotalStrokes As Single
        Dim n As Integer
        Dim PStrokes As Single
        Dim Strokes As Integer
        Dim Strokes2 As Integer
        Dim Strokes2_Ex As Single
        Dim MinHit As Integer
        Dim i As Integer
        Dim OverHit As Integer
        Dim Hdcp(19) As Single
        Dim StrokeArray() As Integer
        Dim ParArray(20) As Integer
        Dim PlayInfoID As Integer
        Dim CourseID As Integer
        Dim AdjHitNum As Integer
        Dim k As Integer
        Dim CourseCnt As Integer
        Dim MeiboDRow As DataRow
        Dim MeiboDR() As DataRow
        Dim T_PlayNameDR() As DataRow
        Dim PlayInfoDRow As DataRow
        Dim PlayScDR() As DataRow
        Dim PlayScDRow As DataRow
        Dim FirstOldHdcp As Boolean
        Dim PStart As Single
        Dim j As Integer = 5
        Dim EndNum As Integer = 1
        Dim MaxHdcp As Single
        Dim StrokeArray2(20) As Integer

        Dim HcpCnt As Integer
        Dim RetHdcp As Integer
        Dim HdcpMdl As Integer
        Dim HdcpMtp As Integer
        Dim Par As Integer
        Dim ExPoint As Boolean
        Dim ScoreMax As Integer
        Dim StrokeBasewk As Integer
        Dim StrokeMax As Integer
        ReDim StrokeArray(20)

        Try

            MeiboDRow = DsRalvaNia1.T_Init.Rows(0)

            If Not IsDBNull(MeiboDRow.Item("IniOpt7")) Then
                If CStr(MeiboDRow.Item("IniOpt7")) = "Y" Then
                    j = 1
                Else
                    j = 5
                End If
            Else
                j = 5
            End If

            ' A 50-year window in practice takes the player's whole history.
            Dim StDate As DateTime = EndDate.AddYears(-50)

            '指定された日付以前のデータを収得
            PlayScDR = DsRalvaNia1.T_PlayName.Select("(Name = '" & Replace(PlayerName, "'", "''") _
                & "') AND (Date > '" & StDate _
                & "') AND (Date <= '" & EndDate _
                & "')  ", "Date DESC")

            '名簿レコードのインデックスを取得
            MeiboDR = DsRalvaNia1.T_Meibo.Select("Name = '" & Replace(PlayerName, "'", "''") & "'")
            ' A missing member or no rounds returns NG without touching T_Meibo.
            If PlayScDR.Length <= 0 Or MeiboDR.Length <= 0 Then
                GetJGAHdcp = NG
                Exit Function
            End If

            If PlayScDR.Length < j Or MeiboDR.Length <= 0 Then
                MeiboDR(0).Item("JGAHdcp") = System.DBNull.Value
                daMeiboA.Update(DsRalvaNia1, "T_Meibo")
                GetJGAHdcp = NG
                Exit Function
            End If

            MeiboDR = DsRalvaNia1.T_Meibo.Select("Name = '" & Replace(PlayerName, "'", "''") & "'")

            If MeiboDR.Length <= 0 Then

                GetJGAHdcp = NG

                Exit Function
            End If

            ' With no OldHdcp, the first pass assumes 36.4, the same value the result is capped
            ' at.
            If IsDBNull(MeiboDR(0).Item("OldHdcp")) Then
                PStart = 36.4
                FirstOldHdcp = True
            Else
                PStart = MeiboDR(0).Item("OldHdcp")
                FirstOldHdcp = False
            End If

RETRY:

            HcpCnt = 0

            '直近のスコアをロード
            For OverHit = 0 To PlayScDR.Length - 1

                If ClubName <> "" Then
                    PlayInfoID = PlayScDR(OverHit).Item("PlayInfoID")
                    PlayInfoDRow = Me.DsRalvaNia1.T_PlayInfo.Rows.Find(PlayInfoID)
                    If CStr(PlayInfoDRow.Item("ClubName")) <> ClubName Then
                        Continue For
                    End If
                End If


                CourseID = PlayScDR(OverHit).Item("ID")
                PlayScDRow = Me.DsRalvaNia1.T_PlaySc.Rows.Find(CourseID)
                If PlayScDRow Is Nothing Then
                    Continue For
                End If

                If Not ScGetCourseData(CourseID, ParArray, StrokeArray2, StrokeArray, False) Then
                    Continue For
                End If

                If (ParArray(20) = NG) Or (StrokeArray2(18) = NG) Then Continue For

                ' StrokeArray2(20) is the divisor in the formulas below, so rounds where it is NG
                ' are skipped.
                If IsNumeric(StrokeArray2(20)) AndAlso StrokeArray2(20) <> NG Then
                    ScoreMax = StrokeArray2(20)
                Else
                    Continue For
                End If

                ' GetPointRound with P=1 rounds to a whole number. PStart 20 and ScoreMax 130 give
                ' 20 × 130 / 113 = 23.01, so HdcpMtp is 23 and the per-hole cap is 8.
                HdcpMtp = CInt(GetPointRound(PStart * ScoreMax / 113, 1))

                ExPoint = False

                Select Case HdcpMtp
                    Case Is <= 9
                        ' At 9 or below, the cap is set per hole to that hole's par + 2 instead of
                        ' a fixed number.
                        ExPoint = True
                    Case Is <= 19
                        HdcpMdl = 7
                    Case Is <= 29
                        HdcpMdl = 8
                    Case Is <= 39
                        HdcpMdl = 9
                    Case Else
                        HdcpMdl = 10
                End Select

                If Not IsNumeric(StrokeArray2(18)) Then Continue For
                ' StrokeArray2(18) is used divided by 100, so only values from 55.00 to 89.00 are
                ' accepted.
                If StrokeArray2(18) < 5500 Then Continue For              ' 標準ストローク
                If StrokeArray2(18) > 8900 Then Continue For              ' 標準ストローク

                '直近のスコアをロード
                RetHdcp = 0
                For k = 0 To 17

                    HNStr = "H" & (k + 1)  ' (プレースコアレコードの)ホール番号文字列を初期化

                    If Not (IsNumeric(PlayScDRow.Item(HNStr)) And (ParArray(k) <> NG)) Then 'プレースコアデータが不正ならば次のラウンドへ
                        ' An unreadable hole skips the rest of the round and leaves HcpCnt
                        ' unchanged.
                        GoTo NEXT_GJAH
                    End If

                    Strokes2 = CInt(PlayScDRow.Item(HNStr))
                    Par = ParArray(k)
                    If ExPoint Then
                        HdcpMdl = Par + 2
                    End If
                    If Strokes2 > HdcpMdl Then Strokes2 = HdcpMdl
                    RetHdcp = RetHdcp + Strokes2
                Next k

                ' P=2 rounds to one decimal. A capped total of 90, StrokeArray2(18) = 7200 and
                ' ScoreMax 130 give 18 × 113 / 130 = 15.646, which becomes 15.6.
                Hdcp(HcpCnt) = GetPointRound((RetHdcp - StrokeArray2(18) / 100) * 113 / ScoreMax, 2)

                HcpCnt = HcpCnt + 1
                If HcpCnt = 20 Then Exit For
NEXT_GJAH:
            Next OverHit

            If HcpCnt < j Then
                GoTo INCTRND_GJAH
            End If

            ' Cuts off the unfilled slots, whose zeros would otherwise sort first and be averaged.
            ReDim Preserve Hdcp(HcpCnt - 1)

            Array.Sort(Hdcp)

            ' Sets how many of the lowest values are averaged, from 1 for 5 or 6 rounds up to 10
            ' for 20. Counts of 1 to 4, reachable only when j=1, fall to Case Else and keep EndNum
            ' at 1.
            Select Case HcpCnt
                Case 5, 6
                    EndNum = 1
                Case 7, 8
                    EndNum = 2
                Case 9, 10
                    EndNum = 3
                Case 11, 12
                    EndNum = 4
                Case 13, 14
                    EndNum = 5
                Case 15, 16
                    EndNum = 6
                Case 17
                    EndNum = 7
                Case 18
                    EndNum = 8
                Case 19
                    EndNum = 9
                Case 20
                    EndNum = 10
                Case Else

            End Select

            TotalStrokes = 0

            For i = 0 To EndNum - 1
                TotalStrokes = TotalStrokes + Hdcp(i)
            Next

            ' Truncates rather than rounds. A best-three sum of 46 gives 15.333 × 0.96 = 14.72,
            ' which becomes Int(147.2) / 10 = 14.7.
            MaxHdcp = Int(TotalStrokes / EndNum * 0.96 * 10) / 10
            If MaxHdcp > 36.4 Then
                MaxHdcp = 36.4
            End If

            ' Same single rerun as in Tmp_GetJGAHdcp. Rounds are never skipped because of PStart,
            ' so the rerun collects the same count and fits the shortened Hdcp array.
            If FirstOldHdcp Then
                FirstOldHdcp = False
                MeiboDR(0).Item("OldHdcp") = MaxHdcp
                PStart = MaxHdcp
                GoTo RETRY
            End If

            MeiboDR(0).Item("JGAHdcp") = MaxHdcp
            daMeiboA.Update(DsRalvaNia1, "T_Meibo")

            GoTo GETOK_GJAH

INCTRND_GJAH:
            MeiboDR(0).Item("JGAHdcp") = System.DBNull.Value
            daMeiboA.Update(DsRalvaNia1, "T_Meibo")

            GetJGAHdcp = NG

            Exit Function

GETOK_GJAH:
            GetJGAHdcp = MaxHdcp

        Catch ex As Exception
            MeiboDR = DsRalvaNia1.T_Meibo.Select("Name = '" & Replace(PlayerName, "'", "''") & "'")
            MeiboDR(0).Item("JGAHdcp") = System.DBNull.Value
            daMeiboA.Update(DsRalvaNia1, "T_Meibo")

            GetJGAHdcp = NG

        Finally
        End Try

    End Function

    ''' <summary>
    ''' Rounds to one decimal with halves going away from zero, so 2.25 becomes 2.3.
    ''' </summary>
    Private Function GetRoundAt2(ByVal Val As Double) As Double

        Return Round(Val, 1, MidpointRounding.AwayFromZero)

    End Function

    ''' <summary>
    ''' P is the number of significant places counting the units digit: P=1 gives a whole number
    ''' (22.5 → 23) and P=2 gives one decimal.
    ''' </summary>
    Private Function GetPointRound(ByVal Val As Double, ByVal P As Integer) As Double

        Return Math.Round(Val, P - 1, MidpointRounding.AwayFromZero)

    End Function

    ''' <summary>
    ''' Explains that two rates must be registered in course information before the new JGA handicap
    ''' can be computed, and how to enter or look them up.
    ''' </summary>
    Private Sub lblJGARateMemo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lblJGARateMemo.Click
        MsgBox("新JGA ハンディキャップの算出には、上記二つのレートが「コース情報」に登録されている必要があります。" & vbCrLf &
        "未登録の場合は、ここで登録ができます。数値を入力し、「コース情報に保存」ボタンを押します。" & vbCrLf &
        "「JGAレート検索」ボタンで数値が検索できます。表示された画面の「倶楽部名」の欄を右クリックし、「貼り付け」をクリックすると該当するゴルフ場名が表示されます。")
    End Sub

    ''' <summary>
    ''' Returns the index of the first entry of MbMeiboExColName equal to ColName, or -1. Under
    ''' Option Compare Text the match ignores case.
    ''' </summary>
    Private Function MX(ColName As String) As Integer
        Dim i As Integer
        For i = 0 To UBound(MbMeiboExColName)
            If MbMeiboExColName(i) = ColName Then Return i
        Next
        Return -1
    End Function

#Region "住所録 "
    Private Sub txtMeiboName_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txtMeiboName.Click
        ' Warns only when an existing record (ID above 0) is open and MbReadNoEdit is False.
        If MeiboCurrentID > 0 And Not MbReadNoEdit Then
            MsgBox("名前を変更すると、登録済みの名前が変更されます。" & vbCrLf &
                   "変更前の名前で登録されたスコアなどのデータは新しい名前で引き継がれます。")
        End If
    End Sub

    Private Sub pnlMeiboSyousai_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles pnlMeiboSyousai.Enter
        Dim PlayName As String = ""
        Dim NumWk As Integer

        PlayName = Trim(txtMeiboName.Text)
        If PlayName = "" Then
            ' A blank name only warns. The duplicate check below still runs.
            MsgBox("氏名を入力して下さい。" & vbCrLf)
        End If
        NumWk = MbGetIDFromMeiboName(PlayName)

        ' And binds tighter than Or, so this reads MeiboCurrentID = -2 Or (MeiboCurrentID > 0 And
        ' NumWk <> MeiboCurrentID). A found name is rejected in the -2 state, or while editing a
        ' different record.
        If NumWk >= 0 AndAlso (MeiboCurrentID = -2 Or MeiboCurrentID > 0 And NumWk <> MeiboCurrentID) Then
            MsgBox(PlayName & " は登録済みです。" & vbCrLf &
                   "住所録を変更する場合は、下記のリストから名前を選択してから、入力して下さい。")
            MbClearInputData()
            txtMeiboName.Select()
        End If

    End Sub

    Private Sub btnMeiboCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMeiboCancel.Click
        MbInitGamen()
    End Sub

    Private Sub btnMeiboDgrdUpdate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMeiboDgrdUpdate.Click
        ' The year option recomputes the period start before the grid is rebuilt.
        If rbtnMbDgrdYear.Checked Then
            MbSetDgrdKikanStartValue()
        End If
        Me.Cursor = Cursors.WaitCursor
        MeiboDgrdUpdate()
        Me.Cursor = Cursors.Default
        ' After the refresh, the round option is reselected.
        rbtnMeiboDgrdRound.Checked = True
    End Sub

    Private Sub MeiboDgrdUpdate()
        MbMeiboUpdate()
        ' The column offset is reset before a grid style is applied. MbDrowColorRecToDgrd
        ' subtracts it from its column indexes.
        MbColStrt = 0
        If rbtnMeiboDgrdJyuusyoroku.Checked Then
            MbSetMeiboDatagridStyle_Adx()
        ElseIf rbtnMeiboDgrdScore.Checked Then
            MbGetPlaySumData()
        End If
    End Sub

    ''' <summary>
    ''' Draws four black frames straight onto the grid surface, split at the left edges of shifted
    ''' columns 1, 4, 8 and 9, from the top down to the bottom of the last row. It draws through
    ''' CreateGraphics, so the next repaint of the grid erases the frames.
    ''' </summary>
    Private Sub MbDrowColorRecToDgrd()
        Dim BackBrush As SolidBrush
        Dim Gr As Graphics
        Dim LastRow As Integer = dvMeibo.Count - 1
        Gr = dgrdMeibo.CreateGraphics()
        BackBrush = New SolidBrush(Color.White)
        Dim DrawPen As Pen = New Pen(Color.Black)
        Try
            ' An empty view exits before GetCellBounds is asked for row 0.
            If dvMeibo.Count <= 0 Then
                Exit Sub
            End If
            Dim CellRect As Rectangle = dgrdMeibo.GetCellBounds(0, 1)
            Dim FrameRect As Rectangle
            Dim ColX1 As Integer = CellRect.Left
            ' Column indexes move left by MbColStrt but never below 1. With MbColStrt 5 the split
            ' columns become 1, 3 and 4.
            CellRect = dgrdMeibo.GetCellBounds(0, Math.Max(3 - MbColStrt + 1, 1))
            Dim ColX2 As Integer = CellRect.Left
            CellRect = dgrdMeibo.GetCellBounds(0, Math.Max(7 - MbColStrt + 1, 1))
            Dim ColX3 As Integer = CellRect.Left
            CellRect = dgrdMeibo.GetCellBounds(LastRow, Math.Max(8 - MbColStrt + 1, 1))
            Dim ColX4 As Integer = CellRect.Left
            Dim RectBottom As Integer
            Dim RectTop As Integer = 0
            RectBottom = CellRect.Top + CellRect.Height
            DrawPen = New Pen(Color.Black)
            DrawPen.Width = 1
            FrameRect = New Rectangle(0, RectTop, ColX1, RectBottom - RectTop)
            Gr.DrawRectangle(DrawPen, FrameRect)
            FrameRect = New Rectangle(ColX1, RectTop, ColX2 - ColX1, RectBottom - RectTop)
            Gr.DrawRectangle(DrawPen, FrameRect)
            FrameRect = New Rectangle(ColX2, RectTop, ColX3 - ColX2, RectBottom - RectTop)
            Gr.DrawRectangle(DrawPen, FrameRect)
            FrameRect = New Rectangle(ColX3, RectTop, ColX4 - ColX3, RectBottom - RectTop)
            Gr.DrawRectangle(DrawPen, FrameRect)
            CellRect = dgrdMeibo.GetCellBounds(0, 0)
            FrameRect = New Rectangle(0, CellRect.Top + 1, dgrdMeibo.Width, CellRect.Height)
            DrawPen = New Pen(Color.Green)
            DrawPen.Width = 2
        Catch ex As Exception
            ' The error text goes in the title bar and the message body is empty.
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
        End Try
    End Sub

    Private Sub ScSetScSortClubCombo()
        Dim SCRows() As DataRow
        Dim i As Integer
        ' Lists only undeleted courses with PlayInfoID above 0, ordered by Furigana.
        SCRows = Me.DsRalvaNia1.T_CourseInfo.Select("(PlayInfoID>0) AND (Deleted = False)", "Furigana")
        ' Cleared while the items and SelectedIndex change, so code checking EnCmbEventFlag can
        ' ignore these changes.
        EnCmbEventFlag = False
        Me.cmbScSortClub.Items.Clear()
        Me.cmbScSortClub.Text = ""
        Me.cmbScSortClub.Items.Add(AllCourseStr)

        For i = 0 To SCRows.Length - 1
            cmbScSortClub.Items.Add(CStr(SCRows(i).Item("ClubName")))
        Next
        Me.cmbScSortClub.SelectedIndex = 0

        EnCmbEventFlag = True

    End Sub


    Private Sub ScSetClubCombo()
        Dim i As Integer

        Me.cmbPlayStartHr.Items.Clear()
        Me.cmbPlayStartHr.Text = ""
        ' Start hours offered are 4 to 20 and minutes 0 to 59.
        For i = 4 To 20
            cmbPlayStartHr.Items.Add(i)
        Next

        Me.cmbPlayStartMin.Items.Clear()
        Me.cmbPlayStartMin.Text = ""
        For i = 0 To 59
            cmbPlayStartMin.Items.Add(i)
        Next

        Me.cmbWether.Items.Clear()
        Me.cmbWether.Text = ""
        Me.cmbWether.Items.Add("晴れ")
        Me.cmbWether.Items.Add("曇り")
        Me.cmbWether.Items.Add("小雨")
        Me.cmbWether.Items.Add("雨")
        Me.cmbWether.Items.Add("雪")
        Me.cmbWether.Items.Add("霧")

        Me.cmbWind.Items.Clear()
        Me.cmbWind.Text = ""
        Me.cmbWind.Items.Add("微風")
        Me.cmbWind.Items.Add("弱い")
        Me.cmbWind.Items.Add("中")
        Me.cmbWind.Items.Add("強風")

        Me.cmbTemperature.Items.Clear()
        Me.cmbTemperature.Text = ""
        Me.cmbTemperature.Items.Add("酷暑")
        Me.cmbTemperature.Items.Add("暑")
        Me.cmbTemperature.Items.Add("普通")
        Me.cmbTemperature.Items.Add("寒")
        Me.cmbTemperature.Items.Add("酷寒")

        ' A new round starts on today's date with the date picker editable and the change-date
        ' button hidden.
        Me.dtpScDate.Value = Date.Today
        Me.dtpScDate.Enabled = True

        ChangeClubNameColor(True)
        btnScChangePlayDate.Visible = False

    End Sub

    Private Sub btnScChangePlayDate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnScChangePlayDate.Click

        ' Answering No keeps the date picker locked.
        If MsgBox("新しいラウンドの入力は、「" & CourseInputBtnName & "」ボタンを押して、ゴルフ場名を再選択して下さい。" _
        & vbCrLf & "現在表示されているラウンドのプレイ日を変更しますか？", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub

        Me.dtpScDate.Enabled = True
        Me.btnScChangePlayDate.Visible = False

    End Sub

    Private Sub chkScPlayerAiueo_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkScPlayerAiueo.CheckedChanged
        ScSetPlayerNameCombo()
    End Sub

    Private Sub ScSetPlayerNameCombo()

        ' Mode 3 shows non-temporary members plus the main user, with the main user first. The
        ' second sort key is Furigana or the MeiboOpt columns, depending on the checkbox.
        If UserDataMode = 3 Then
            dvMeibo.RowFilter = "Temp =False OR MainUser"
            If chkScPlayerAiueo.Checked Then
                dvMeibo.Sort = "MainUser DESC,Furigana ASC"
            Else
                dvMeibo.Sort = " MainUser DESC,MeiboOpt2 ASC,MeiboOpt3 DESC,Furigana ASC"
            End If
        Else
            MbSetMeiboFilter()
        End If

        EnCmbEventFlag = False
        Me.cmbScPlayerName.Items.Clear()
        Me.cmbScPlayerName.Text = ""

        If dvMeibo.Count >= 1 Then
            Dim NameWk As String
            Dim i As Integer

            ' The first row of the view always goes first. Outside mode 3 the co-player names and
            ' a blank entry come next.
            cmbScPlayerName.Items.Add(CStr(dvMeibo(0).Item("Name")))
            If Not UserDataMode = 3 Then
                If txtCoPlayer1.Text <> "" Then Me.cmbScPlayerName.Items.Add(txtCoPlayer1.Text)
                If txtCoPlayer2.Text <> "" Then Me.cmbScPlayerName.Items.Add(txtCoPlayer2.Text)
                If txtCoPlayer3.Text <> "" Then Me.cmbScPlayerName.Items.Add(txtCoPlayer3.Text)
                Me.cmbScPlayerName.Items.Add("")
            End If
            ' Names equal to a co-player box's text are skipped so no name is listed twice.
            For i = 1 To dvMeibo.Count - 1
                NameWk = dvMeibo(i).Item("Name")
                If NameWk = txtCoPlayer1.Text Then GoTo CONTI_SCSPNC
                If NameWk = txtCoPlayer2.Text Then GoTo CONTI_SCSPNC
                If NameWk = txtCoPlayer3.Text Then GoTo CONTI_SCSPNC

                cmbScPlayerName.Items.Add(NameWk)
CONTI_SCSPNC:
            Next
            cmbScPlayerName.Items.Add("")
            Me.cmbScPlayerName.SelectedIndex = 0
            ScCurrentPlayerName = Me.cmbScPlayerName.Text
            ' Selecting "[COMPE]" as the first player clears the score inputs.
            If ScCurrentPlayerName = "[COMPE]" Then
                ScClearScore()
            End If
            ScPlayInfoPnlEnable()
        End If

        EnCmbEventFlag = True
        ' The view filter is restored and any T_Meibo edits are saved.
        MbSetMeiboFilter()
        daMeiboA.Update(DsRalvaNia1, "T_Meibo")

    End Sub

#End Region

End Class
