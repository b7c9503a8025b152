' Loads one golf club's record from the dataset into the course tab: club details, per-hole par
' and handicap, yardage for two greens and four tees, and rating and slope grids, followed by
' helpers that total, copy and enable the controls. CiSetCourseInfoCurrentID records which record
' the tab shows and refreshes the version labels. Those labels come from the highest version
' numbers in the course rows and in the names of files in the update folder. The new-data button
' and leaving the tab both save the screen through CiUpdateClubData first, and stop if that fails.
' A pair of Rijndael helpers encrypts a string into a file and decrypts a file back into a byte
' buffer; both derive the same key and IV from a constant password and salt.
Option Compare Text

Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    '新CourseRate

    Const BsLength = 2047

    ''' <summary>
    ''' Password fed to Rfc2898DeriveBytes in CiGenerateKeyFromPw; files written by CiCnvDataToBS
    ''' under one value can only be decrypted by CiRecoverCsvData under that same value.
    ''' </summary>
    Const CiExpPw As String = "<ENCRYPTION_PASSWORD>"

    ''' <summary>
    ''' Set only through CiSetCourseInfoCurrentID here: -1 means nothing loaded, -2 means a new
    ''' record is being entered, and a positive value is an existing CourseInfo ID.
    ''' </summary>
    Dim CourseInfoCurrentID As Int32

    Friend WithEvents lblCiExpVerNo As System.Windows.Forms.Label
    Friend WithEvents chkCourseDataLock As System.Windows.Forms.CheckBox
    Friend WithEvents rbtn1Green As System.Windows.Forms.RadioButton
    Friend WithEvents rbtn27Hall As System.Windows.Forms.RadioButton

#Region "CourseInfoTableに関する処理"
#Region "読み出し・表示"
    ''' <summary>
    ''' Any exception in any section shows a message box and abandons the remaining sections. If no
    ''' row has the ID, Rows.Find returns Nothing and the first field access throws, so only the
    ''' cleared screen and the message remain.
    ''' </summary>
    Private Sub CiReadClubData(ByVal CourseInfoIDToRead As Int32)
        Try
            Dim J As Integer
            Dim YardIndexName As String
            Dim rowCourseInfo As DataRow
            Dim Findstr As String

#Region "T_CourseInfoの読み出し"

            ' Clearing must come first because every field below is assigned only when its column
            ' is not null; without it a null column would keep the previous club's text.
            CiClearInputData()

            rowCourseInfo = Me.DsRalvaNia1.T_CourseInfo.Rows.Find(CourseInfoIDToRead)

            If Not IsDBNull(rowCourseInfo("ClubName")) Then Me.txtClubName.Text = rowCourseInfo("ClubName")
            If Not IsDBNull(rowCourseInfo("Furigana")) Then Me.txtClubFurigana.Text = rowCourseInfo("Furigana")
            If Not IsDBNull(rowCourseInfo("YubinNo")) Then Me.txtClubYuubin.Text = rowCourseInfo("YubinNo")
            If Not IsDBNull(rowCourseInfo("Address")) Then Me.txtClubAddress.Text = rowCourseInfo("Address")
            If Not IsDBNull(rowCourseInfo("Tel")) Then Me.txtClubTel.Text = rowCourseInfo("Tel")
            If Not IsDBNull(rowCourseInfo("Fax")) Then Me.txtClubFax.Text = rowCourseInfo("Fax")
            If Not IsDBNull(rowCourseInfo("HomePage")) Then Me.txtClubHomePage.Text = rowCourseInfo("HomePage")
            If Not IsDBNull(rowCourseInfo("ClubNote")) Then Me.txtClubNote.Text = rowCourseInfo("ClubNote")

            If Not IsDBNull(rowCourseInfo("G1Name")) Then Me.cmbG1Name.Text = rowCourseInfo("G1Name")  ' ⇔ G1Name 読出
            If Not IsDBNull(rowCourseInfo("G2Name")) Then Me.cmbG2Name.Text = rowCourseInfo("G2Name")  ' ⇔ G2Name 読出
            If Not IsDBNull(rowCourseInfo("G1Grass")) Then Me.cmbG1Grass.Text = rowCourseInfo("G1Grass")  ' ⇔ G1Grass
            If Not IsDBNull(rowCourseInfo("G2Grass")) Then Me.cmbG2Grass.Text = rowCourseInfo("G2Grass")  ' ⇔ G2Grass

            If Not IsDBNull(rowCourseInfo("CourseNameC1")) Then txtCourseNameC1.Text = rowCourseInfo("CourseNameC1") 'CourseNameC1
            If Not IsDBNull(rowCourseInfo("CourseNameC2")) Then txtCourseNameC2.Text = rowCourseInfo("CourseNameC2") 'CourseNameC2
            If Not IsDBNull(rowCourseInfo("CourseNameC3")) Then txtCourseNameC3.Text = rowCourseInfo("CourseNameC3") 'CourseNameC3

            If Not IsDBNull(rowCourseInfo("TeeName0")) Then Me.txtTeeName0.Text = rowCourseInfo("TeeName0")
            If Not IsDBNull(rowCourseInfo("TeeName1")) Then txtTeeName1.Text = rowCourseInfo("TeeName1") 'Teename1
            If Not IsDBNull(rowCourseInfo("TeeName2")) Then txtTeeName2.Text = rowCourseInfo("TeeName2") 'Teename2
            If Not IsDBNull(rowCourseInfo("TeeName3")) Then txtTeeName3.Text = rowCourseInfo("TeeName3") 'Teename3
            ' 27Hallか？ 2Greenか？

            If CBool(rowCourseInfo("27Hall")) Then
                rbtn27Hall.Checked = True
            Else
                rbtn18Hall.Checked = True
            End If

            If CBool(rowCourseInfo("2Green")) Then
                rbtn2Green.Checked = True
            Else
                rbtn1Green.Checked = True
            End If

            'CourseOpt5で閉鎖を表現
            If Not IsDBNull(rowCourseInfo("CourseOpt5")) AndAlso CStr(rowCourseInfo("CourseOpt5")) = "Y" Then
                ' CourseOpt5 = "Y" marks a closed club and takes priority over CourseOpt2. Under
                ' Option Compare Text this and the other "Y" tests also match a lowercase y.
                Me.lblCiOldCourseName.Text = "閉鎖ゴルフ場"
            ElseIf Not IsDBNull(rowCourseInfo("CourseOpt2")) AndAlso (Trim(CStr(rowCourseInfo("CourseOpt2"))) <> "") Then
                ' A non-blank CourseOpt2 is shown as is when it equals the new-entry marker; any
                ' other value is wrapped as a former name, e.g. ABC becomes 旧「ABC」.
                If CStr(rowCourseInfo("CourseOpt2")) = "新規" Then
                    lblCiOldCourseName.Text = rowCourseInfo("CourseOpt2")
                Else
                    lblCiOldCourseName.Text = "旧「" & CStr(rowCourseInfo("CourseOpt2")) & "」"
                End If
            End If

            If IsDBNull(rowCourseInfo("CourseOpt6")) Then
                txtCiClubMemo.Text = ""
            Else
                txtCiClubMemo.Text = rowCourseInfo("CourseOpt6")
            End If
            ' The same CourseOpt5 value drives both the closed label above and this checkbox, so
            ' the two always agree after a read.
            If IsDBNull(rowCourseInfo("CourseOpt5")) Then
                chkCiDisableClub.Checked = False
            ElseIf CStr(rowCourseInfo("CourseOpt5")) = "Y" Then
                chkCiDisableClub.Checked = True         'クラブデータを閉鎖させる = True。
            Else
                chkCiDisableClub.Checked = False
            End If

            ' CourseOpt8 follows the same rule: only "Y" checks the data-lock box, and null or any
            ' other text clears it.
            If IsDBNull(rowCourseInfo("CourseOpt8")) Then
                chkCourseDataLock.Checked = False
            ElseIf CStr(rowCourseInfo("CourseOpt8")) = "Y" Then
                chkCourseDataLock.Checked = True
            Else
                chkCourseDataLock.Checked = False
            End If

            'コース最終プレイ日付
            Findstr = "(ClubID = '" & CourseInfoIDToRead & "')"

            ' The filter compares ClubID with the ID as a quoted string. Only whether any play row
            ' exists is used; the date itself comes from the CourseInfo row.
            Dim rowPlayInfo() As DataRow = Me.DsRalvaNia1.T_PlayInfo.Select(Findstr, "")
            If rowPlayInfo.Length > 0 Then
                'PlayInfoIDの存在しないデータは日付を表示しない。
                If CInt(rowCourseInfo("PlayInfoID")) > 0 Then
                    ' Quoting the slashes keeps a literal / whatever the culture's date separator
                    ' is, and M and d give no zero padding. The date shows only when a play row
                    ' exists and PlayInfoID is positive.
                    Me.txtClubLastPlayDate.Text = Format(CDate(rowCourseInfo("LastPlayDate")), "yyyy'/'M'/'d")
                    Me.btnShowLastScore.Enabled = True
                Else
                    Me.txtClubLastPlayDate.Text = "なし"
                End If

            Else
                Me.txtClubLastPlayDate.Text = "なし"
            End If

#End Region
            '**********************************************  
            '***** 新Par
            '**********************************************
            Dim mainRowPar As DataRow
            Dim keyParName As String
            Dim tblPar As New DataTable
            Dim Hi1 As Integer

            ' T_ClubPar CourseInfoIDにてのアクセス 
            tblPar = Me.DsRalvaNia1.Tables("T_ClubPar")
            ' T_ClubPar is keyed by the course ID. When no row is found, the par boxes stay as
            ' CiClearInputData left them.
            mainRowPar = tblPar.Rows.Find(CourseInfoIDToRead)  'CourseID
            Dim txtParTemp As TextBoxArrayOnPanel = txtParC1
            If mainRowPar Is Nothing Then
            Else
                For J = 1 To 3
                    Select Case J
                        Case 1
                            txtParTemp = txtParC1
                        Case 2
                            txtParTemp = txtParC2
                        Case 3
                            txtParTemp = txtParC3
                    End Select

                    For Hi1 = 0 To 8
                        ' Columns H1 to H27 cover three nine-hole courses: course J, box Hi1 reads
                        ' column H(9*(J-1)+Hi1+1), e.g. J=2 and Hi1=0 gives H10 into txtParC2(0).
                        keyParName = "H" & (9 * (J - 1) + Hi1 + 1)
                        If Not IsDBNull(mainRowPar(keyParName)) Then
                            txtParTemp(Hi1).Text = mainRowPar(keyParName)
                        Else
                            txtParTemp(Hi1).Text = ""
                        End If
                    Next
                Next
            End If

            '　*****　Par ******
            CiGetParTotal()

            '**********************************************  
            '***** 新Hdcp  
            '**********************************************
            Dim mainRowHdcp As DataRow
            Dim keyHdcpName As String
            Dim tblHdcp As New DataTable

            ' T_ClubHDCP CourseInfoIDにてのアクセス 
            tblHdcp = Me.DsRalvaNia1.Tables("T_ClubHDCP")
            ' Handicaps use the same table layout and key as par.
            mainRowHdcp = tblHdcp.Rows.Find(CourseInfoIDToRead)
            Dim txtHdcpTemp As TextBoxArrayOnPanel = txtHdcpC1

            If mainRowHdcp Is Nothing Then
            Else
                For J = 1 To 3
                    Select Case J
                        Case 1
                            txtHdcpTemp = txtHdcpC1
                        Case 2
                            txtHdcpTemp = txtHdcpC2
                        Case 3
                            txtHdcpTemp = txtHdcpC3
                    End Select
                    For Hi1 = 0 To 8
                        ' Same mapping as par, e.g. J=3 and Hi1=8 reads H27 into txtHdcpC3(8).
                        keyHdcpName = "H" & (9 * (J - 1) + Hi1 + 1)
                        If Not IsDBNull(mainRowHdcp(keyHdcpName)) Then
                            txtHdcpTemp(Hi1).Text = mainRowHdcp(keyHdcpName)
                        Else
                            txtHdcpTemp(Hi1).Text = ""
                        End If
                    Next
                Next
            End If

            '**********************************************  
            '***** 新Yardage  
            '**********************************************
            Dim rowYardG1 As DataRow
            Dim tblYard As New DataTable
            Dim G1CourseN As Integer
            Dim T As Integer
            ' Yardage sits in eight tables, T_YardG1T0 to T_YardG2T3, one per green and tee, each
            ' holding H1 to H27 for the row keyed by the course ID.
            For G1CourseN = 1 To 2
                ' T_YardG?T? CourseInfoIDにてのアクセス
                For T = 0 To 3
                    tblYard = Me.DsRalvaNia1.Tables("T_YardG" & G1CourseN & "T" & T)
                    rowYardG1 = tblYard.Rows.Find(CourseInfoIDToRead)  'CourseID
                    If rowYardG1 Is Nothing Then
                    Else
                        For Hi1 = 0 To 26
                            ' Flattens each tee into one array per green: tee T fills indexes 27*T
                            ' to 27*T+26, e.g. T=2 and Hi1=5 gives index 59, so the four tees use
                            ' indexes 0 to 107.
                            J = 27 * T + Hi1  'テーブルを分けた事により
                            YardIndexName = "H" & (Hi1 + 1)
                            If G1CourseN = 1 Then
                                If Not IsDBNull(rowYardG1(YardIndexName)) Then
                                    txtYardG1(J).Text = rowYardG1(YardIndexName)
                                Else
                                    txtYardG1(J).Text = ""
                                End If

                            Else
                                If Not IsDBNull(rowYardG1(YardIndexName)) Then
                                    txtYardG2(J).Text = rowYardG1(YardIndexName)
                                Else
                                    txtYardG2(J).Text = ""
                                End If
                            End If
                        Next
                    End If
                Next
            Next

            '  *****　Yardage G1G2 *****
            For Hi1 = 0 To 99 Step 9
                ' Hi1 takes the values 0, 9, …, 99, the first index of each of the twelve
                ' nine-hole blocks (four tees × three courses) in the 108-box arrays. Each block's
                ' first box is passed to the total routines.
                YdG1Total(txtYardG1(Hi1))
                YdG2Total(txtYardG2(Hi1))
            Next

            '*************　　CourseRate　Slope　
            CiReadJGARate(CourseInfoIDToRead)
            CiCopyTextBoxValue()  'データベース版

            CiCopyLblGreen()

            CiSetControl()
        Catch ex As Exception
            ' The prompt is empty and the error text becomes the title bar.
            MsgBox("", , Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Blanks all twelve grids of four tees first, then fills them from the T_CourseRate row when
    ''' it exists. On Error jumps to the end, so a failure partway leaves the remaining boxes
    ''' untouched and shows no message.
    ''' </summary>
    Private Sub CiReadJGARate(ByVal CourseInfoIDToRead As Int32)
        Dim j As Integer
        Dim tblRate As New DataTable
        Dim keySlp As String
        Dim keyG1C12 As String
        Dim keyInOut As Boolean
        Dim rowRate As DataRow
        Dim i As Integer
        ' T_CourseRate CourseInfoIDにてのアクセス

        keySlp = ""
        keyG1C12 = ""
        keyInOut = True

        On Error GoTo ExitReadJGARate
        '*** Rateテーブル読み出し **
        tblRate = Me.DsRalvaNia1.Tables("T_CourseRate")

        rowRate = tblRate.Rows.Find(CourseInfoIDToRead)

        '*** Rateデータ何もデータが無い時のため ** 
        Dim txtRateTemp As TextBoxArrayOnPanel = txtRateG1C12


        ' Blanking is needed because the fill loop below is skipped entirely when no rate row
        ' exists; otherwise the previous club's ratings would stay on screen.
        For j = 1 To 12
            Select Case j
                Case 1
                    txtRateTemp = txtRateG1C12
                Case 2
                    txtRateTemp = txtRateG1C13
                Case 3
                    txtRateTemp = txtRateG1C23
                Case 4
                    txtRateTemp = txtRateG2C12
                Case 5
                    txtRateTemp = txtRateG2C13
                Case 6
                    txtRateTemp = txtRateG2C23
                Case 7
                    txtRateTemp = txtSlpG1C12
                Case 8
                    txtRateTemp = txtSlpG1C13
                Case 9
                    txtRateTemp = txtSlpG1C23
                Case 10
                    txtRateTemp = txtSlpG2C12
                Case 11
                    txtRateTemp = txtSlpG2C13
                Case 12
                    txtRateTemp = txtSlpG2C23
            End Select
            For i = 0 To 3
                txtRateTemp(i).Text = ""
            Next
        Next

        '*** Rate Slope データ読込 ***
        If (Not rowRate Is Nothing) Then
            ' Rates (j 1 to 6) read columns G{green}C{course pair}T{tee}. Slopes (j 7 to 12) read
            ' S{green}C{course pair}T{tee} and are shown unscaled.
            For j = 1 To 12
                Select Case j
                    Case 1
                        txtRateTemp = txtRateG1C12
                        keySlp = "G1C12"
                        keyInOut = True
                    Case 2
                        txtRateTemp = txtRateG1C13
                        keySlp = "G1C13"
                        keyInOut = True
                    Case 3
                        txtRateTemp = txtRateG1C23
                        keySlp = "G1C23"
                        keyInOut = True
                    Case 4
                        txtRateTemp = txtRateG2C12
                        keySlp = "G2C12"
                        keyInOut = True
                    Case 5
                        txtRateTemp = txtRateG2C13
                        keySlp = "G2C13"
                        keyInOut = True
                    Case 6
                        txtRateTemp = txtRateG2C23
                        keySlp = "G2C23"
                        keyInOut = True
                    Case 7
                        txtRateTemp = txtSlpG1C12
                        keySlp = "S1C12"
                        keyInOut = False
                    Case 8
                        txtRateTemp = txtSlpG1C13
                        keySlp = "S1C13"
                        keyInOut = False
                    Case 9
                        txtRateTemp = txtSlpG1C23
                        keySlp = "S1C23"
                        keyInOut = False
                    Case 10
                        txtRateTemp = txtSlpG2C12
                        keySlp = "S2C12"
                        keyInOut = False
                    Case 11
                        txtRateTemp = txtSlpG2C13
                        keySlp = "S2C13"
                        keyInOut = False
                    Case 12
                        txtRateTemp = txtSlpG2C23
                        keySlp = "S2C23"
                        keyInOut = False
                End Select
                For i = 0 To 3
                    keyG1C12 = keySlp & "T" & i
                    If Not IsDBNull(rowRate(keyG1C12)) Then
                        If keyInOut Then
                            ' CInt(...) / 100 is floating-point division, and "##.0" keeps one
                            ' decimal, e.g. a stored 7230 shows as 72.3.
                            txtRateTemp(i).Text = Format(CInt(rowRate(keyG1C12)) / 100, "##.0")  'データベースは100倍の整数
                        Else
                            txtRateTemp(i).Text = rowRate(keyG1C12)
                        End If
                    Else
                        txtRateTemp(i).Text = ""
                    End If
                Next
            Next
        End If
ExitReadJGARate:

    End Sub
#End Region

#End Region

    ''' <summary>
    ''' Values other than -1, -2 or positive only update the field and leave the label as it was.
    ''' Positive IDs also refresh the version labels through GetCourseVerNo.
    ''' </summary>
    Private Sub CiSetCourseInfoCurrentID(ByVal CurrentID As Int32)

        CourseInfoCurrentID = CurrentID

        If CurrentID = -1 Then
            lblCourseInfoUpdateState.Text = ""
            lblCourseInfoUpdateState.Visible = False
        ElseIf CurrentID = -2 Then
            lblCourseInfoUpdateState.Text = "新しいゴルフ場データを登録できます。住所の都道府県名は必須です。"
            lblCourseInfoUpdateState.Visible = True
        ElseIf CurrentID > 0 Then
            ' The message for an existing record depends on CiReadNoEdit: either edits won't reach
            ' the stored data, or they overwrite it.
            If CiReadNoEdit Then
                lblCourseInfoUpdateState.Text = "読出されたデータを画面で変更しても、登録データには影響しません。"
            Else
                lblCourseInfoUpdateState.Text = "「ゴルフ場データの上書変更ができます」"
            End If
            lblCourseInfoUpdateState.Visible = True
            GetCourseVerNo()
        End If
    End Sub


    ''' <summary>
    ''' The screen is saved before it is cleared. If saving fails, the method stops so the entered
    ''' data stays on screen.
    ''' </summary>
    Private Sub btnNewCourseInfoData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewCourseInfoData.Click

        If Not CiUpdateClubData() Then
            MsgBox("画面で入力中のデータは正常に登録されませんでした。")
            Exit Sub
        End If
        '画面クリア
        CiInitGamen()
        CiSetCourseInfoCurrentID(-2)

    End Sub
    ''' <summary>
    ''' Cancelling the Validating event keeps focus on the tab, so the user cannot leave it while a
    ''' save has failed.
    ''' </summary>
    Private Sub tpgCourse_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tpgCourse.Validating

        If Not CiUpdateClubData() Then
            MsgBox("画面で入力中のデータは正常に登録されませんでした。")
            e.Cancel = True
        End If

    End Sub

#Region "アクセサリーファイルの名称/フォルダー名称"
#Region "Rijndael関連"
    ''' <summary>
    ''' Rfc2898DeriveBytes (PBKDF2) with 1000 iterations over the constant password and salt, so
    ''' every call yields the same key and IV. The key bytes are taken before the IV from one
    ''' stream, so swapping the two GetBytes calls changes both. With RijndaelManaged's default
    ''' 256-bit key and 128-bit block this gives 32 and 16 bytes.
    ''' </summary>
    Private Shared Sub CiGenerateKeyFromPw(ByVal keySize As Integer, ByRef key As Byte(), ByVal blockSize As Integer, ByRef iv As Byte())
        'saltを指定してRfc2898DeriveBytesオブジェクトを作成
        Dim saltBytes As Byte() = Encoding.UTF8.GetBytes("saltは必ず8バイト以上")
        Dim pdb As New Rfc2898DeriveBytes(CiExpPw, saltBytes)
        'ハッシュを計算する回数を指定する
        pdb.IterationCount = 1000
        'キーを取得
        key = pdb.GetBytes(keySize \ 8)
        'IVを取得
        iv = pdb.GetBytes(blockSize \ 8)

    End Sub
    ''' <summary>
    ''' Encodes the text with code page 932 (Shift-JIS), encrypts it with the derived key and IV
    ''' under RijndaelManaged's default mode and padding, and creates or overwrites destFile.
    ''' </summary>
    Private Sub CiCnvDataToBS(ByVal sourceData As String, ByVal destFile As String)
        Dim ORGdata As Byte()
        Dim ms As System.IO.FileStream

        Dim cs As CryptoStream
        Dim enc As ICryptoTransform
        Dim encryptKey As Byte()
        Dim encryptIV As Byte()
        Dim Bslen As Integer

        Dim rijndael As New RijndaelManaged()
        encryptKey = Nothing
        encryptIV = Nothing
        CiGenerateKeyFromPw(rijndael.KeySize, encryptKey, rijndael.BlockSize, encryptIV)

        rijndael.Key = encryptKey
        rijndael.IV = encryptIV
        ms = New FileStream(destFile, FileMode.Create, FileAccess.Write)
        enc = rijndael.CreateEncryptor()
        cs = New CryptoStream(ms, enc, CryptoStreamMode.Write)
        ORGdata = Encoding.GetEncoding(932).GetBytes(sourceData)
        Bslen = ORGdata.Length
        cs.Write(ORGdata, 0, Bslen)
        ' Closing the CryptoStream writes the final padded block and closes the file stream
        ' beneath it; data written without this close would be incomplete.
        cs.Close()
        enc.Dispose()
        ms.Close()
    End Sub
    ''' <summary>
    ''' The caller allocates BS; the decrypted bytes land in it still in Shift-JIS. The loop below
    ''' indexes positions 0 to BsLength (2047), so BS needs at least 2048 bytes, or the resulting
    ''' exception goes to the message box.
    ''' </summary>
    Private Sub CiRecoverCsvData(ByVal SourceFile As String, ByRef BS As Byte())

        Dim cs As CryptoStream
        Dim dec As ICryptoTransform
        Dim ms As FileStream
        Dim i As Integer
        Dim ReadLength As Integer

        Dim encryptKey As Byte()
        Dim encryptIV As Byte()

        Dim rijndael As New RijndaelManaged()
        encryptKey = Nothing
        encryptIV = Nothing
        CiGenerateKeyFromPw(rijndael.KeySize, encryptKey, rijndael.BlockSize, encryptIV)

        rijndael.Key = encryptKey
        rijndael.IV = encryptIV
        ms = New FileStream(SourceFile, FileMode.Open, FileAccess.Read)
        dec = rijndael.CreateDecryptor()
        cs = New CryptoStream(ms, dec, CryptoStreamMode.Read)
        Try
            Do
                ReadLength = cs.Read(BS, 0, BS.Length)
            Loop Until ReadLength = 0
            ' Bytes 13 and 10 become 0 across the first 2048 positions, so line breaks turn into
            ' NUL bytes in the returned buffer.
            For i = 0 To BsLength
                If BS(i) = 13 Or BS(i) = 10 Then BS(i) = 0
            Next

        Catch ex As Exception
            MsgBox("", , Err.Description)
        Finally
            ' The streams are closed even when decryption fails, e.g. a padding error from a
            ' mismatched key, which is reported by the message box above.
            cs.Close()
            dec.Dispose()
            ms.Close()
        End Try
    End Sub

#End Region
    ' 最大Ver
    Private Sub GetCourseVerNo()
        Dim rowsCurrent() As DataRow
        Dim NxtExpVerNo As Integer
        Dim MaxVerNo As Integer

        Dim MaxExpVerNo As Integer
        MaxVerNo = 0
        MaxExpVerNo = 0
        Dim RowCnt As Int32

        ' Only rows not marked Deleted are scanned. Null or non-numeric CourseOpt4 and CourseOpt7
        ' values are ignored, and both maximums start at 0.
        rowsCurrent = Me.DsRalvaNia1.T_CourseInfo.Select("(Deleted = False)", "")
        For RowCnt = 0 To rowsCurrent.Length - 1
            If Not IsDBNull(rowsCurrent(RowCnt)("CourseOpt4")) Then
                If IsNumeric(rowsCurrent(RowCnt)("CourseOpt4")) Then
                    If CInt(rowsCurrent(RowCnt)("CourseOpt4")) > MaxVerNo Then
                        MaxVerNo = CInt(rowsCurrent(RowCnt)("CourseOpt4"))
                    End If
                End If
            End If
            If Not IsDBNull(rowsCurrent(RowCnt)("CourseOpt7")) Then
                If IsNumeric(rowsCurrent(RowCnt)("CourseOpt7")) Then
                    If CInt(rowsCurrent(RowCnt)("CourseOpt7")) > MaxExpVerNo Then
                        MaxExpVerNo = CInt(rowsCurrent(RowCnt)("CourseOpt7"))
                    End If
                End If
            End If
        Next


        ' If the highest CourseOpt7 is 2 or more, the version is that value raised to at least 4;
        ' otherwise the highest CourseOpt4 is used. E.g. 3 gives 4, 7 gives 7, and 1 with
        ' CourseOpt4 maximum 6 gives 6.
        If Not (MaxExpVerNo < 2) Then
            If MaxExpVerNo < 4 Then
                CourseVerNo = 4
            Else
                CourseVerNo = MaxExpVerNo
            End If
        Else
            CourseVerNo = MaxVerNo
        End If
        lblCiCourseVerNo.Text = "DataVer" & CourseVerNo

        ' The new-version label is shown only when the update folder holds a file whose name
        ' yields a positive number.
        NxtExpVerNo = GetExpMaxVerNo()
        If NxtExpVerNo > 0 Then
            lblCiExpVerNo.Visible = True
            lblCiExpVerNo.Text = "New_Ver" & NxtExpVerNo
        Else
            lblCiExpVerNo.Visible = False
        End If

    End Sub

#Region "New7Dataの書込の結果Exportデータとして作成したデータ"
    Private Function GetExpMaxVerNo() As Integer

        Dim filename As String = ""
        Dim resultname As String = ""
        Dim p As Integer
        Dim VerNo As Integer
        Dim ExpMaxVerNo As Integer
        Dim FileExpFolder As String
        Try

            ' Dir with a folder path ending in a backslash lists the files in it and returns an
            ' empty string when there are none. Dir() with no argument then continues the same
            ' listing.
            FileExpFolder = RalvaNiaStartUpPath & "\" & GolfCourseUpdateFiles & "\"
            filename = Dir(FileExpFolder)   'フォルダーが存在するか？
            If filename = "" Then
                Return 0
            End If

            ExpMaxVerNo = 0
            Do Until filename = ""
                p = filename.IndexOf("＃")
                If p >= 2 Then
                    ' IndexOf is zero-based and Mid is one-based, so this takes the characters
                    ' from the second up to just before the marker. E.g. in A12＃x the marker is at
                    ' 3 and Mid(…,2,2) gives 12. Requiring p >= 2 ensures at least one character
                    ' is taken.
                    VerNo = CInt(Mid(filename, 2, p - 1))
                Else
                    ' A file without the marker is skipped; non-numeric digits make CInt throw,
                    ' which returns 0.
                    VerNo = 0
                End If
                If VerNo > ExpMaxVerNo Then
                    ExpMaxVerNo = VerNo
                End If
                filename = Dir()
            Loop
            Return ExpMaxVerNo
        Catch ex As Exception
            MsgBox("GetExpMaxVerNo() エラー", , Err.Description)
            Return 0
        Finally

        End Try
    End Function
    ' N+1のNを求める
    Private Function GetExpClubVerNo(ByVal CourseID As Integer) As Integer
        Dim NewVer As String
        Dim NewVerNo As Integer

        Try
            '=-1 ファイルがない　CourseIDのKeyがない
            'データは存在するが＃がない≠-1
            NewVer = GetExportClubNameByID(CourseID)
            If NewVer = "" Then
                Return -1
            End If
            ' Parses the export name the same way GetExpMaxVerNo parses file names, so a club's
            ' number can be compared with the folder-wide maximum. A name without the marker after
            ' the first character returns -1, as does any exception.
            Dim pp As Integer = NewVer.IndexOf("＃")
            If pp >= 2 Then
                NewVerNo = CInt(Mid(NewVer, 2, pp - 1))
            Else
                Return -1
            End If
            Return NewVerNo
        Catch ex As Exception
            MsgBox("", , Err.Description)
            Return -1
        Finally
        End Try
    End Function

#End Region

#End Region

End Class
