' Loads the single settings row of T_Init into the settings screen's text boxes, check boxes,
' combo boxes and colour labels. The row is not only read: when UserDataMode is 3, several option
' columns are first forced back to fixed values. Prefecture names in KenMei0 to KenMei9 also get a
' missing 都, 府 or 県 added. These edits are written back through daInitA before the prefecture
' combo is rebuilt, so loading the screen also saves the row. With Option Compare Text, the "Y"
' and suffix comparisons ignore case, so "y" counts as "Y".
Option Compare Text
Option Strict Off
Option Explicit On
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing.Printing

Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Default-rate boxes; the value shown is the stored integer divided by 100.
    ''' </summary>
    Friend WithEvents txtIniDefltRate3 As System.Windows.Forms.TextBox
    Friend WithEvents txtIniDefltRate2 As System.Windows.Forms.TextBox
    Friend WithEvents txtIniDefltRate1 As System.Windows.Forms.TextBox
    Friend WithEvents txtIniDefltRate0 As System.Windows.Forms.TextBox
    Friend WithEvents chkInitPlayDetail As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Green name and grass boxes, filled only when the matching column is non-null.
    ''' </summary>
    Friend WithEvents txtIniGreenName2 As System.Windows.Forms.TextBox
    Friend WithEvents txtIniGreenName1 As System.Windows.Forms.TextBox
    Friend WithEvents txtIniGreenGrass2 As System.Windows.Forms.TextBox
    Friend WithEvents txtIniGreenGrass1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Score-category labels; only their BackColor is set here, from packed ARGB integers in
    ''' T_Init.
    ''' </summary>
    Friend WithEvents lblOthers As System.Windows.Forms.Label
    Friend WithEvents lblTrplBgy As System.Windows.Forms.Label
    Friend WithEvents lblDblBgy As System.Windows.Forms.Label
    Friend WithEvents lblBogey As System.Windows.Forms.Label
    Friend WithEvents lblPar As System.Windows.Forms.Label
    Friend WithEvents lblBirdie As System.Windows.Forms.Label
    Friend WithEvents lblEagle As System.Windows.Forms.Label
    Friend WithEvents lblAlbtrs As System.Windows.Forms.Label
''' <summary>
''' Reads row 0 of T_Init and maps each column onto its control. Any exception stops the load, and
''' controls filled before the failing column keep their new values.
''' </summary>
Private Sub IniReadInitData()
    '現在のローカルファイルからT_InitのIniOpt 1～4の値よりデータへ反映する
    Try
        ' Runs before anything is filled. Many steps below only set a control when a column is
        ' non-null or "Y", so the unchecked or empty state otherwise comes from what this leaves.
        IniClearGamen()

        Dim I As Integer
        ' If T_Init has no rows, indexing row 0 throws, and the Catch shows the reset message.
        Dim r As DataRow = DsRalvaNia1.T_Init.Rows(0)

        If r Is Nothing Then
            Exit Sub
        End If

        ' These writes go into the DataRow itself, not only the controls, so the Update near the
        ' end saves them.
        If UserDataMode = 3 Then
            r("IniOpt3") = "N"       'ジュニアゴルフハンデルール（新ジュニア会）
            r("IniOpt6") = "N"       'スコアカードタイプ
            r("IniOpt4") = "N"       'ソフトウェアキーボード表示
            r("IniOpt2") = "N"       'データ登録時にスコア保存のメッセージを表示
            r("IniOpt1") = "N"       'プレー情報記録ページへジャンプ
            r("IniOpt5") = "1"        'データ記録用紙のメモ欄サイズ
            r("IniOpt20") = 0        'プレー情報詳細表示行数
        End If
        '標準表示：□プレー情報記録からスコア記録へすぐにジャンプする 2007/9/20 CheckFlg ADD
        pnlIniMemoSize.Enabled = True
        'プレー情報記録からスコア記録へすぐにジャンプする
        If IsDBNull(r("IniOpt1")) = False AndAlso CStr(r("IniOpt1")) = "Y" Then
            ' The memo-size panel starts enabled and is only ever disabled here or by the compact
            ' scorecard option. It stays enabled only when neither option is "Y".
            chkIniScSwitchPlayInfoMemo.Checked = True
            pnlIniMemoSize.Enabled = False
        Else
            chkIniScSwitchPlayInfoMemo.Checked = False
        End If

        '標準表示：□コンパクトスコアサマリー表示 2007/9/20 CheckFlg ADD
        'スコアカードタイプ
        If IsDBNull(r("IniOpt6")) = False AndAlso CStr(r("IniOpt6")) = "Y" Then ' Y = scorecard_type
            chkIniCompactSC.Checked = True
            pnlIniMemoSize.Enabled = False
        Else                             ' N = scorecard_type
            chkIniCompactSC.Checked = False
        End If

        'データ登録時にスコア保存のメッセージを表示
        If IsDBNull(r("IniOpt2")) = False Then
            If CStr(r("IniOpt2")) = "Y" Then
                chkIniScoreSaveMsg.Checked = True
            End If
        End If

        'ジュニアゴルフハンデルール（新ジュニア会）
        If IsDBNull(r("IniOpt3")) = False AndAlso CStr(r("IniOpt3")) = "Y" Then
            ' The rounding option can be changed only while the new junior handicap rule is on.
            ' Its checked state is still loaded further down either way.
            chkIniNewJgaHDCP.Checked = True
            chkIniHdcpRound.Enabled = True
        Else
            chkIniNewJgaHDCP.Checked = False
            chkIniHdcpRound.Enabled = False
        End If

        'ソフトウェアキーボード表示
        If IsDBNull(r("IniOpt4")) = False Then
            If CStr(r("IniOpt4")) = "Y" Then
                chkIniShowSoftKB.Checked = True
            End If
        End If

        'データ記録用紙のメモ欄サイズ
        If IsDBNull(r("IniOpt5")) = True Then
            ' Memo size mapping: null becomes "1", the older "Y" becomes "2", a number is shown as
            ' is (for example "3" shows "3"), and anything else becomes "1".
            cmbIniMemoSize.Text = "1"
        Else            '数字or"Y"になってる（以前のデータの為）
            If CStr(r("IniOpt5")) = "Y" Then
                cmbIniMemoSize.Text = "2"
            Else
                If IsNumeric(r("IniOpt5")) Then
                    cmbIniMemoSize.Text = CStr(r("IniOpt5"))
                Else
                    cmbIniMemoSize.Text = "1"
                End If
            End If
        End If
        'hdcp端数処理
        If IsDBNull(r("IniOpt7")) = False Then
            If CStr(r("IniOpt7")) = "Y" Then
                chkIniHdcpRound.Checked = True
            End If
        End If

        'z個人成績表示
        If IsDBNull(r("IniOpt8")) = False Then
            If CStr(r("IniOpt8")) = "Y" Then
                chkIniZ8.Checked = True
            End If
        End If
        'Z数値表示
        If IsDBNull(r("IniOpt9")) = False Then
            If CStr(r("IniOpt9")) = "Y" Then
                chkIniZ9.Checked = True
            End If
        End If

        'プレー情報詳細表示行数
        If IsDBNull(r("IniOpt20")) = False AndAlso IsNumeric(CStr(r("IniOpt20"))) Then
            ' A non-numeric or null value leaves the detail-count combo blank. Under mode 3 the
            ' column was set to 0, so "0" shows.
            cmbIniDetailN.Text = CStr(r("IniOpt20"))
        Else
            cmbIniDetailN.Text = ""
        End If

        'プレー情報詳細名前１行目
        If IsDBNull(r("DetailName0")) = False Then
            txtIniDetailName0.Text = CStr(r("DetailName0"))
        End If

        'プレー情報詳細名前２行目
        If IsDBNull(r("DetailName1")) = False Then
            txtIniDetailName1.Text = CStr(r("DetailName1"))
        End If

        'プレー情報詳細名前３行目
        If IsDBNull(r("DetailName2")) = False Then
            txtIniDetailName2.Text = CStr(r("DetailName2"))
        End If

        'プレー情報詳細名前４行目
        If IsDBNull(r("DetailName3")) = False Then
            txtIniDetailName3.Text = CStr(r("DetailName3"))
        End If

        'プレー情報詳細名前５行目
        If IsDBNull(r("DetailName4")) = False Then
            txtIniDetailName4.Text = CStr(r("DetailName4"))
        End If

        'プレー情報詳細名前６行目
        If IsDBNull(r("DetailName5")) = False Then
            txtIniDetailName5.Text = CStr(r("DetailName5"))
        End If

        'プレー情報詳細名前７行目
        If IsDBNull(r("DetailName6")) = False Then
            txtIniDetailName6.Text = CStr(r("DetailName6"))
        End If

        'プレー情報詳細名前８行目
        If IsDBNull(r("DetailName7")) = False Then
            txtIniDetailName7.Text = CStr(r("DetailName7"))
        End If

        'プレー情報詳細説明１行目
        If IsDBNull(r("DetailExp0")) = False Then
            txtIniDetailExp0.Text = CStr(r("DetailExp0"))
        End If

        'プレー情報詳細説明２行目
        If IsDBNull(r("DetailExp1")) = False Then
            txtIniDetailExp1.Text = CStr(r("DetailExp1"))
        End If

        'プレー情報詳細説明３行目
        If IsDBNull(r("DetailExp2")) = False Then
            txtIniDetailExp2.Text = CStr(r("DetailExp2"))
        End If

        'プレー情報詳細説明４行目
        If IsDBNull(r("DetailExp3")) = False Then
            txtIniDetailExp3.Text = CStr(r("DetailExp3"))
        End If

        'プレー情報詳細説明５行目
        If IsDBNull(r("DetailExp4")) = False Then
            txtIniDetailExp4.Text = CStr(r("DetailExp4"))
        End If

        'プレー情報詳細説明６行目
        If IsDBNull(r("DetailExp5")) = False Then
            txtIniDetailExp5.Text = CStr(r("DetailExp5"))
        End If

        'プレー情報詳細説明７行目
        If IsDBNull(r("DetailExp6")) = False Then
            txtIniDetailExp6.Text = CStr(r("DetailExp6"))
        End If

        'プレー情報詳細説明８行目
        If IsDBNull(r("DetailExp7")) = False Then
            txtIniDetailExp7.Text = CStr(r("DetailExp7"))
        End If

        'グリーン名前１
        If IsDBNull(r("GreenName1")) = False Then
            txtIniGreenName1.Text = CStr(r("GreenName1"))
        End If

        'グリーン名前２
        If IsDBNull(r("GreenName2")) = False Then
            txtIniGreenName2.Text = CStr(r("GreenName2"))
        End If

        'グリーン芝１
        If IsDBNull(r("GreenGrass1")) = False Then
            txtIniGreenGrass1.Text = CStr(r("GreenGrass1"))
        End If

        'グリーン芝２
        If IsDBNull(r("GreenGrass2")) = False Then
            txtIniGreenGrass2.Text = CStr(r("GreenGrass2"))
        End If

        'TEE種類0
        If IsDBNull(r("TeeName0")) = False Then
            txtIniTeeName0.Text = CStr(r("TeeName0"))
        End If

        'TEE種類1
        If IsDBNull(r("TeeName1")) = False Then
            txtIniTeeName1.Text = CStr(r("TeeName1"))
        End If

        'TEE種類2
        If IsDBNull(r("TeeName2")) = False Then
            txtIniTeeName2.Text = CStr(r("TeeName2"))
        End If

        'TEE種類3
        If IsDBNull(r("TeeName3")) = False Then
            txtIniTeeName3.Text = CStr(r("TeeName3"))
        End If

        'デフォルト料金0
        If IsDBNull(r("DefltRate0")) = False Then
            ' Rates are kept as integer hundredths: 12345 shows as "123.45", and 150000 as "1500".
            ' Option Strict Off lets the Double result be assigned to Text. A non-numeric value
            ' makes CInt throw and ends the load.
            txtIniDefltRate0.Text = CInt(r("DefltRate0")) / 100
        End If

        'デフォルト料金1
        If IsDBNull(r("DefltRate1")) = False Then
            txtIniDefltRate1.Text = CInt(r("DefltRate1")) / 100
        End If

        'デフォルト料金2
        If IsDBNull(r("DefltRate2")) = False Then
            txtIniDefltRate2.Text = CInt(r("DefltRate2")) / 100
        End If

        'デフォルト料金3
        If IsDBNull(r("DefltRate3")) = False Then
            txtIniDefltRate3.Text = CInt(r("DefltRate3")) / 100
        End If

        '成績評価の色設定
        'アルバトロスの色
        If IsDBNull(r("ColorAlbtrs")) = False Then
            ' Color.FromArgb(Integer) treats the top byte as alpha. A stored value below
            ' &H01000000 therefore gives a fully transparent background.
            lblAlbtrs.BackColor = Color.FromArgb(CInt(r("ColorAlbtrs")))
        End If

        'イーグルの色
        If IsDBNull(r("ColorEagle")) = False Then
            lblEagle.BackColor = Color.FromArgb(CInt(r("ColorEagle")))
        End If

        'バーディーの色
        If IsDBNull(r("ColorBirdie")) = False Then
            lblBirdie.BackColor = Color.FromArgb(CInt(r("ColorBirdie")))
        End If

        'パーの色
        If IsDBNull(r("ColorPar")) = False Then
            lblPar.BackColor = Color.FromArgb(CInt(r("ColorPar")))
        End If

        'ボギーの色
        If IsDBNull(r("ColorBogey")) = False Then
            lblBogey.BackColor = Color.FromArgb(CInt(r("ColorBogey")))
        End If

        'ダブルボギーの色
        If IsDBNull(r("ColorDblBgy")) = False Then
            lblDblBgy.BackColor = Color.FromArgb(CInt(r("ColorDblBgy")))
        End If

        'トリプル以上の色
        If IsDBNull(r("ColorTrplBgy")) = False Then
            lblTrplBgy.BackColor = Color.FromArgb(CInt(r("ColorTrplBgy")))
        End If

        'その他の色
        If IsDBNull(r("ColorOthers")) = False Then
            lblOthers.BackColor = Color.FromArgb(CInt(r("ColorOthers")))
        End If

        'プレーした人を集計の初期値
        If IsDBNull(r("PlayDetail")) = False Then
            ' CBool accepts numbers (nonzero is True) and "True" or "False" text. Other text
            ' throws into the Catch.
            chkInitPlayDetail.Checked = CBool(r("PlayDetail"))
        End If

        ' Adds the right suffix to each non-blank prefecture name in KenMei0 to KenMei9, writing
        ' it back into the row. Names containing 北海道 or その他 are left alone. The 東京 test must come
        ' before 京都, because "東京都" also contains "京都". In that order "東京" becomes "東京都", "大阪" and
        ' "京都" get "府", and "埼玉" becomes "埼玉県". A name already ending in its suffix is unchanged,
        ' so running the load again does not double it.
        For I = 0 To 9
            Dim F As String
            Dim hFStr As String

            F = "KenMei" & I.ToString()
            If IsDBNull(r(F)) = False Then
                '都道府県の「都」「府」「県」付加対応追加 9/9
                If CStr(r(F)).Trim = "" Then
                    ' Skipping blank names also keeps the Substring below from running on an empty
                    ' string.
                    Continue For
                End If
                hFStr = r(F).ToString
                ' Only the last character is checked, so a suffix is added when the name does not
                ' already end with it.
                Dim ken As String = hFStr.Substring(hFStr.Length - 1)
                If hFStr.IndexOf("北海道") < 0 AndAlso _
                   hFStr.IndexOf("その他") < 0 Then
                    If hFStr.IndexOf("東京") >= 0 Then
                        If ken <> "都" Then
                            r(F) = hFStr & "都"
                        End If
                    ElseIf hFStr.IndexOf("大阪") >= 0 Then
                        If ken <> "府" Then
                            r(F) = hFStr & "府"
                        End If
                    ElseIf hFStr.IndexOf("京都") >= 0 Then
                        If ken <> "府" Then
                            r(F) = hFStr & "府"
                        End If
                    Else
                        If ken <> "県" Then
                            r(F) = hFStr & "県"
                        End If
                    End If
                End If
            End If
        Next

        '県名マスター0
        If IsDBNull(r("Kenmei0")) = False Then
            ' Shown after the suffix step, so the boxes show the adjusted names.
            txtIniKenmei0.Text = CStr(r("Kenmei0"))
        End If

        '県名マスター1
        If IsDBNull(r("Kenmei1")) = False Then
            txtIniKenmei1.Text = CStr(r("Kenmei1"))
        End If

        '県名マスター2
        If IsDBNull(r("Kenmei2")) = False Then
            txtIniKenmei2.Text = CStr(r("Kenmei2"))
        End If

        '県名マスター3
        If IsDBNull(r("Kenmei3")) = False Then
            txtIniKenmei3.Text = CStr(r("Kenmei3"))
        End If

        '県名マスター4
        If IsDBNull(r("Kenmei4")) = False Then
            txtIniKenmei4.Text = CStr(r("Kenmei4"))
        End If

        '県名マスター5
        If IsDBNull(r("Kenmei5")) = False Then
            txtIniKenmei5.Text = CStr(r("Kenmei5"))
        End If

        '県名マスター6
        If IsDBNull(r("Kenmei6")) = False Then
            txtIniKenmei6.Text = CStr(r("Kenmei6"))
        End If

        '県名マスター7
        If IsDBNull(r("Kenmei7")) = False Then
            txtIniKenmei7.Text = CStr(r("Kenmei7"))
        End If

        '県名マスター8
        If IsDBNull(r("Kenmei8")) = False Then
            txtIniKenmei8.Text = CStr(r("Kenmei8"))
        End If

        '県名マスター9
        If IsDBNull(r("Kenmei9")) = False Then
            txtIniKenmei9.Text = CStr(r("Kenmei9"))
        End If

        ' Sends the T_Init table of the dataset to daInitA.Update. The mode-3 resets and added
        ' suffixes made in the row above are written out here.
        daInitA.Update(Me.DsRalvaNia1, "T_Init")

        '県名コード絞り込み追加
        CiSetKensakuKenMeiCombo()

    Catch ex As Exception
        ' Reached on any exception above, including an empty table, a bad number or colour, or a
        ' failed Update. Only this message appears, asking the user to set things again on the
        ' settings screen.
        MsgBox("「設定」画面で再設定をして下さい。")
    End Try
End Sub
End Class
