' Saves the golf club edited on this form, and lets the user rearrange its tee and green columns
' before saving. The save routine validates the club fields and uses CourseInfoCurrentID to choose
' between inserting and overwriting. It then writes, in this order and each through its own data
' adapter: the course row, the new club name into play records, par, handicap, eight yardage
' tables and the rate table. The shift and exchange handlers move text between text boxes, and
' they act only when Shift alone is held as the mouse button is released. They share
' CourceDataChangedFlag, which the save reads and clears and which the green exchange and the save
' button set, and DsRalvaNia1, whose tables need primary keys for Rows.Find. Option Compare Text
' makes every = and <> string comparison here case-insensitive.
Option Compare Text
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmRalvaNia
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Returns False when the view is read-only, validation fails, the form was opened from a
	''' sub-screen (ID -1) or an exception is caught. It returns True when the user declines,
	''' nothing changed, the name is taken, the record is missing or flagged Deleted, or the save
	''' succeeds, so True does not by itself mean data was written.
	''' </summary>
	Private Function CiUpdateClubData() As Boolean
		Dim IsNewRecord, flU As Boolean
		Dim CourseKen2 As String
		Dim IntKen As Integer
		Dim LoopCount As Integer
		Dim OldClubName As String
		Dim drCourseInfo, drPlay() As DataRow
		Dim drCR, drClubPar, drClubHDCP As DataRow
		Dim IntClubID As Integer
		Dim I, T, J, IntID, YardID As Integer
		Dim Furi As String
		Dim ID1 As Integer
		Dim IsNewParRecord As Boolean
		Dim strPar1 As String
		Dim IsNewRecordHdcp As Boolean
		Dim IsNewRecordChakuX As Boolean
		Dim strHdcp1 As String
		Dim strTXT As String
		Dim strJGATXT As String
		Dim DtGreenYard As DataTable
		Dim tmpTable1 As DataTable
		Dim tmpTable2 As DataTable
		Dim ParArray As TextBoxArrayOnPanel
		Dim HdcpArray As TextBoxArrayOnPanel
		Dim strTable As String
		Dim ClubName As String
		
		Dim drYardG1 As DataRow
		
		Dim errDesp As String
		
		' Stays True unless the ID is positive, so an ID of 0 or below -2 is saved as a new club.
		IsNewRecord = True
		OldClubName = ""
		
		Try
			
			If CourseInfoCurrentID > 0 And CiReadNoEdit Then
				CiUpdateClubData = False
				Exit Function
			End If
			
			ClubName = Trim(txtClubName.Text)
			Furi = Trim(txtClubFurigana.Text)
			
			If CourceDataChangedFlag Then
				' Cleared before validation, so after a rejected entry a second call with no new
				' edit takes the no-change branch unless the caller sets the flag again.
				CourceDataChangedFlag = False
				
				If ClubName = "" Then
					MsgBox("ゴルフ場名を入力して下さい。")
					CiUpdateClubData = False
					Exit Function
				End If
				
				' Length counts characters, so a 30-character name passes and 31 is refused.
				If ClubName.Length > 30 Then
					MsgBox("「ゴルフ場名」は３０字以内にして下さい。")
					CiUpdateClubData = False
					Exit Function
				End If
				
				If Furi = "" Then
					MsgBox("ゴルフ場名の「ﾌﾘｶﾞﾅ」を入力して下さい。")
					CiUpdateClubData = False
					Exit Function
				End If
				
				If Furi.Length > 50 Then
					MsgBox("「ﾌﾘｶﾞﾅ」は５０字以内にして下さい。")
					CiUpdateClubData = False
					Exit Function
				End If
				
				If txtClubHomePage.Text.Length > 70 Then
					MsgBox("H.P(ホームページ　アドレス）は７０字以内にしてください。")
					CiUpdateClubData = False
					Exit Function
				End If
				
				If Trim(txtClubAddress.Text) = "" Then
					MsgBox("「住所」を入力して下さい。（県名だけでもよい）")
					CiUpdateClubData = False
					Exit Function
				Else
					If txtClubAddress.Text.Length < 2 Then
						MsgBox("県名を入力して下さい。")
						CiUpdateClubData = False
						Exit Function
					End If
				End If
				
				'新規登録始め
				If CourseInfoCurrentID = -1 Then 'サブ画面から立ち上った時はリターン
					CiUpdateClubData = False
					Exit Function
				End If
				
				If CourseInfoCurrentID = -2 Then '新規だった時
					
					If ClubName <> "" Then
						If MsgBox("「" & ClubName & "」 を新規に登録しますか？", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
							CiUpdateClubData = True
							Exit Function
						End If
					End If
					
					IsNewRecord = True
				ElseIf CourseInfoCurrentID > 0 Then 
					' DevelopVer skips the overwrite confirmation.
					If (Not DevelopVer) Then
						If MsgBox("「" & ClubName & "」 のデータを上書き登録しますか？", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
							CiUpdateClubData = True
							Exit Function
						End If
					End If
					IsNewRecord = False
				End If
			Else
				
				' With no flagged change, nothing is written, and True is returned whether or not
				' the warning is shown.
				If CourseInfoCurrentID = -2 And ClubName <> "" Then
					MsgBox("入力データがないため、新規登録ができません。")
					CiUpdateClubData = True
					Exit Function
				Else
					CiUpdateClubData = True
					Exit Function
				End If
			End If
			
			Cursor = Cursors.WaitCursor
			
			' A non-negative result is treated as the ID of a club already holding this name. The
			' name only conflicts when the ID belongs to a different club or the record is new, so
			' saving a club under its own name passes.
			ID1 = CiCheckSameClubName(ClubName)
			If ID1 >= 0 Then
				If IsNewRecord Or ID1 <> CourseInfoCurrentID Then '他で登録ずみ
					' Clears the name fields so the conflicting name cannot be resubmitted
					' unchanged.
					txtClubName.Text = ""
					lblCiOldCourseName.Text = ""
					txtClubFurigana.Text = ""
					If CourseInfoCurrentID = -2 Then
						MsgBox("ゴルフ場名「" & ClubName & "」 は既に登録済みです。" & vbCrLf & "　（リストに表示されてない場合は、「その他」の県名に登録されています。）")
					Else
						MsgBox("ゴルフ場名「" & ClubName & "」 は既に登録済みのため、上書き変更はできません。")
					End If
					Cursor = Cursors.Default
					CiUpdateClubData = True
					Exit Function
				End If
			End If
			
			' flU is reused here as a match flag and again later for yardage input, being reset
			' before each use.
			flU = False
			CourseKen2 = Trim(txtClubAddress.Text)
			' Matches only on the first two characters of the trimmed address against the first
			' two of each KenList entry. A miss only shows a notice, and the save continues.
			If CourseKen2.Length >= 2 Then
				strTXT = CourseKen2.Substring(0, 2)
				For IntKen = 0 To KenList.Length - 1
					If strTXT = KenList(IntKen).Substring(0, 2) Then
						flU = True
						Exit For
					End If
				Next IntKen
			End If
			If Not flU Then
				MsgBox("国内の都道府県名でないため、「県名」での検索は「その他」に分類されます。")
			End If
			
			If IsNewRecord Then
				' The new ID is one above the current maximum, e.g. rows with IDs 1, 2 and 7 give
				' 8, and an empty table gives 1. Rows flagged Deleted still count because they
				' remain in the table.
				If DsRalvaNia1.T_CourseInfo.Count > 0 Then
					IntClubID = CInt(DsRalvaNia1.T_CourseInfo.Compute("Max(ID)", ""))
				Else
					IntClubID = 0
				End If
				' The form's current ID is moved to the new ID before the row exists, so a later
				' failure leaves the form pointing at an ID that may never have been stored.
				CiSetCourseInfoCurrentID(IntClubID + 1)
				drCourseInfo = DsRalvaNia1.T_CourseInfo.NewRow
				drCourseInfo("ID") = IntClubID + 1
				drCourseInfo("LastPlayDate") = DefltDate
				drCourseInfo("PlayInfoID") = -1
			Else
				'更新ファイル格納
				
				drCourseInfo = DsRalvaNia1.T_CourseInfo.Rows.Find(CourseInfoCurrentID)
				If drCourseInfo Is Nothing Then
					Cursor = Cursors.Default
					CiUpdateClubData = True
					Exit Function
				ElseIf drCourseInfo("Deleted") Then 
					Cursor = Cursors.Default
					CiUpdateClubData = True
					Exit Function
				Else
					OldClubName = drCourseInfo("ClubName")
				End If
			End If
			
			IntID = drCourseInfo("ID")
			drCourseInfo("ClubName") = ClubName
			drCourseInfo("FuriGana") = Furi
			drCourseInfo("YubinNo") = txtClubYuubin.Text
			drCourseInfo("Address") = Trim(txtClubAddress.Text)
			drCourseInfo("Tel") = txtClubTel.Text
			drCourseInfo("Fax") = txtClubFax.Text
			drCourseInfo("HomePage") = txtClubHomePage.Text
			drCourseInfo("ClubNote") = txtClubNote.Text
			drCourseInfo("G1Name") = cmbG1Name.Text
			drCourseInfo("G2Name") = cmbG2Name.Text
			drCourseInfo("CourseNameC1") = txtCourseNameC1.Text
			drCourseInfo("CourseNameC2") = txtCourseNameC2.Text
			drCourseInfo("CourseNameC3") = txtCourseNameC3.Text
			drCourseInfo("TeeName0") = txtTeeName0.Text
			drCourseInfo("TeeName1") = txtTeeName1.Text
			drCourseInfo("TeeName2") = txtTeeName2.Text
			drCourseInfo("TeeName3") = txtTeeName3.Text
			drCourseInfo("27Hall") = rbtn27Hall.Checked
			drCourseInfo("2Green") = rbtn2Green.Checked
			drCourseInfo("G1Grass") = cmbG1Grass.Text
			drCourseInfo("G2Grass") = cmbG2Grass.Text
			' Every save clears the Deleted flag on the row it writes.
			drCourseInfo("Deleted") = False
			If chkCiDisableClub.Checked Then
				drCourseInfo("CourseOpt5") = "Y"
			Else
				drCourseInfo("CourseOpt5") = "N"
			End If
			
			' CourseOpt7 is set only in DevelopVer and only from a numeric entry; otherwise its
			' previous value is kept.
			If DevelopVer Then
				If IsNumeric(txtNewVerNo.Text) Then
					drCourseInfo("CourseOpt7") = txtNewVerNo.Text
				End If
			End If
			drCourseInfo("CourseOpt6") = txtCiClubMemo.Text
			
			If Not IsNewRecord Then
				' Because of Option Compare Text, a change only in letter case is not treated as a
				' rename, so CourseOpt2 and play records stay untouched.
				If OldClubName <> ClubName Then
					drCourseInfo("CourseOpt2") = OldClubName
				End If
			End If
			
			' The row must be added to the table before Update, or the adapter would not see it as
			' an insert.
			If IsNewRecord Then
				DsRalvaNia1.T_CourseInfo.Rows.Add(drCourseInfo)
			End If
			
			drCourseInfo.EndEdit()
			
			' Update sends every pending change in T_CourseInfo, not only this row. Each later
			' adapter call commits separately, so a failure further on leaves this row already
			' saved.
			daCourseInfoA.Update(DsRalvaNia1, "T_CourseInfo")
			
			'ゴルフ場名が変更された場合、プレー記録、成績表記録の書き換えを行、ユーザーに変更を通知する
			If (Not IsNewRecord) Then
				If OldClubName <> ClubName Then
					' Apostrophes are doubled so a name containing one does not break the Select
					' filter expression.
					drPlay = DsRalvaNia1.T_PlayInfo.Select("ClubName = '" & OldClubName.Replace("'", "''") & "' ", "")
					
					For I = 0 To drPlay.Length - 1
						drPlay(I).Item("ClubName") = ClubName
					Next 
					daPlayinfoA.Update(DsRalvaNia1, "T_PlayInfo")
					
					MsgBox("「" & OldClubName & "」 は、「" & ClubName & "」 にゴルフ場名が変更されました。")
				End If
			End If
			
			'Par情報ファイル格納
			tmpTable2 = New DataTable
			
			strTable = "T_ClubPar"
			tmpTable2 = DsRalvaNia1.Tables(strTable)
			drClubPar = tmpTable2.Rows.Find(IntID)
			If drClubPar Is Nothing Then
				drClubPar = tmpTable2.NewRow
				drClubPar("ID") = IntID
				IsNewParRecord = True
			Else
				IsNewParRecord = False
			End If
			
			' Each of three courses has nine par boxes indexed 0 to 8.
			ParArray = txtParC1
			For T = 1 To 3
				Select Case T
					Case 1 : ParArray = txtParC1
					Case 2 : ParArray = txtParC2
					Case 3 : ParArray = txtParC3
				End Select
				
				For J = 0 To 8
					' Arithmetic is done before the & concatenation, so course 2, box 0 gives
					' "H10" and course 3, box 8 gives "H27".
					strPar1 = "H" & 9 * (T - 1) + J + 1
					' A blank or non-numeric box leaves the stored par unchanged rather than
					' clearing it. CByte raises an error for values outside 0 to 255, which ends
					' the whole save in the Catch.
					If IsNumeric(ParArray(J).Text) Then
						drClubPar(strPar1) = CByte(ParArray(J).Text)
					End If
				Next J
			Next T
			
			If IsNewParRecord Then
				tmpTable2.Rows.Add(drClubPar)
			End If
			
			drClubPar.EndEdit()
			daClubParA.Update(DsRalvaNia1, "T_ClubPar")
			
			'ClubHDCP情報ファイル格納
			tmpTable1 = New DataTable
			strTable = "T_ClubHDCP"
			tmpTable1 = DsRalvaNia1.Tables(strTable)
			drClubHDCP = tmpTable1.Rows.Find(IntID)
			If drClubHDCP Is Nothing Then
				drClubHDCP = tmpTable1.NewRow
				drClubHDCP("ID") = IntID
				IsNewRecordHdcp = True
			Else
				IsNewRecordHdcp = False
			End If
			
			HdcpArray = txtHdcpC1
			For T = 1 To 3
				Select Case T
					Case 1 : HdcpArray = txtHdcpC1
					Case 2 : HdcpArray = txtHdcpC2
					Case 3 : HdcpArray = txtHdcpC3
				End Select
				
				For J = 0 To 8
					' Same H1 to H27 naming as par, with the same rule that blank boxes keep their
					' stored value.
					strHdcp1 = "H" & 9 * (T - 1) + J + 1
					If IsNumeric(HdcpArray(J).Text) Then
						drClubHDCP(strHdcp1) = CByte(HdcpArray(J).Text)
					End If
				Next J
			Next T
			If IsNewRecordHdcp Then
				tmpTable1.Rows.Add(drClubHDCP)
			End If
			drClubHDCP.EndEdit()
			daClubHDCP.Update(DsRalvaNia1, "T_ClubHDCP")
			
			'ヤーデージファイル格納
			DtGreenYard = New DataTable '対象のテーブル名を代入する変数のインスタンス作成
			
			' Eight tables, two greens times four tees, each hold one row per club with holes H1
			' to H27.
			For LoopCount = 1 To 2
				For T = 0 To 3
					strTable = "T_YardG" & LoopCount & "T" & T
					
					DtGreenYard = DsRalvaNia1.Tables(strTable)
					drYardG1 = DtGreenYard.Rows.Find(IntID)
					If drYardG1 Is Nothing Then
						drYardG1 = DtGreenYard.NewRow
						drYardG1("ID") = IntID
						IsNewRecordChakuX = True 'グリーンファイルがまだ作られていない場合、レコード追加
					Else
						IsNewRecordChakuX = False
					End If
					
					flU = False
					For J = 0 To 26
						' Each green's box array holds 27 holes per tee, laid out tee after tee,
						' so tee 2, hole index 4 reads box 58 into column H5.
						YardID = T * 27 + J
						strJGATXT = "H" & J + 1
						
						If LoopCount = 1 Then
							If IsNumeric(txtYardG1(YardID).Text) Then
								drYardG1(strJGATXT) = CInt(txtYardG1(YardID).Text)
								flU = True '値が入れられた
							End If
						Else
							If IsNumeric(txtYardG2(YardID).Text) Then
								drYardG1(strJGATXT) = CInt(txtYardG2(YardID).Text)
								flU = True '値が入れられた
							End If
						End If
					Next J
					' A new row is stored only if at least one hole has a value. An existing row
					' is deleted only when every box is blank; a partly blank row keeps old values
					' in its blank holes.
					If IsNewRecordChakuX And flU Then
						'レコードが新規で、ヤーデージの入力がある時追加
						DtGreenYard.Rows.Add(drYardG1)
					ElseIf Not IsNewRecordChakuX And Not flU Then '既存ファイルで、全てのヤーデージ入力が削除された時、削除を行う
						drYardG1.Delete()
					End If
					
					drYardG1.EndEdit()
				Next T
			Next LoopCount
			
			' The adapters run after both loops, so each table's inserts and deletes are sent
			' together.
			daYardG1T0.Update(DsRalvaNia1, "T_YardG1T0") 'ファイル更新
			daYardG1T1.Update(DsRalvaNia1, "T_YardG1T1") 'ファイル更新
			daYardG1T2.Update(DsRalvaNia1, "T_YardG1T2") 'ファイル更新
			daYardG1T3.Update(DsRalvaNia1, "T_YardG1T3") 'ファイル更新
			daYardG2T0.Update(DsRalvaNia1, "T_YardG2T0") 'ファイル更新
			daYardG2T1.Update(DsRalvaNia1, "T_YardG2T1") 'ファイル更新
			daYardG2T2.Update(DsRalvaNia1, "T_YardG2T2") 'ファイル更新
			daYardG2T3.Update(DsRalvaNia1, "T_YardG2T3") 'ファイル更新
			
			'RALVANIA収録のRateは使わないが、JGARateを利用している担保として入力可能とする
			CiUpdateJGARate(IntID)
			
			If IsNewRecord Then
				' The position found in dvCourseInfo is used directly as the list box index; only
				' the first matching name is selected.
				For LoopCount = 0 To dvCourseInfo.Count - 1
					If ClubName = CStr(dvCourseInfo.Item(LoopCount).Item("ClubName")) Then
						lstCiClubNameKensaku.SelectedIndex = LoopCount
						Exit For
					End If
				Next 
			End If
			
			If IsNewRecord Then
				MsgBox("新規のゴルフ場 「" & ClubName & "」 が登録されました。")
			End If
			
			Console.Beep(500, 500)
			
			Cursor = Cursors.Default
			CiUpdateClubData = True
		Catch ex As Exception
			' The prompt is empty and the error text is passed as the title, so the message
			' appears in the title bar.
			MsgBox("", , Err.Description)
			Cursor = Cursors.Default
			CiUpdateClubData = False
		End Try
	End Function
	
	''' <summary>
	''' Handles both buttons and tells them apart by sender. It only acts when Shift alone is held,
	''' because Shift plus another modifier does not equal Keys.Shift.
	''' </summary>
	Private Sub btnRateShiftUpDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnRateShiftUp.MouseUp, btnRateShiftDown.MouseUp
		Dim I As Integer
		Dim strG As String = ""
		Dim tmpTextBox4 As TextBoxArrayOnPanel
		Dim flRate As Boolean
		Dim J As Integer
		
		If ModifierKeys = Keys.Shift Then
			tmpTextBox4 = txtRateG1C12
			flRate = True
			
			' Walks six rate arrays and six slope arrays, each with four tee boxes, and shifts
			' every array the same way.
			For I = 1 To 12
				Select Case I
					Case 1
						tmpTextBox4 = txtRateG1C12
						strG = "G1C12"
						flRate = True
					Case 2
						tmpTextBox4 = txtRateG1C13
						strG = "G1C13"
						flRate = True
					Case 3
						tmpTextBox4 = txtRateG1C23
						strG = "G1C23"
						flRate = True
					Case 4
						tmpTextBox4 = txtRateG2C12
						strG = "G2C12"
						flRate = True
					Case 5
						tmpTextBox4 = txtRateG2C13
						strG = "G2C13"
						flRate = True
					Case 6
						tmpTextBox4 = txtRateG2C23
						strG = "G2C23"
						flRate = True
					Case 7
						tmpTextBox4 = txtSlpG1C12
						strG = "S1C12"
						flRate = False
					Case 8
						tmpTextBox4 = txtSlpG1C13
						strG = "S1C13"
						flRate = False
					Case 9
						tmpTextBox4 = txtSlpG1C23
						strG = "S1C23"
						flRate = False
					Case 10
						tmpTextBox4 = txtSlpG2C12
						strG = "S2C12"
						flRate = False
					Case 11
						tmpTextBox4 = txtSlpG2C13
						strG = "S2C13"
						flRate = False
					Case 12
						tmpTextBox4 = txtSlpG2C23
						strG = "S2C23"
						flRate = False
				End Select
				
				If sender Is btnRateShiftUp Then
					' Up runs from low to high so each box is read before it is overwritten, e.g.
					' a, b, c, d becomes b, c, d and blank.
					For J = 0 To 3
						If J = 3 Then
							tmpTextBox4(J).Text = ""
						Else
							tmpTextBox4(J).Text = tmpTextBox4(J + 1).Text
						End If
					Next J
				ElseIf sender Is btnRateShiftDown Then 
					' Down runs from high to low for the same reason, e.g. a, b, c, d becomes
					' blank, a, b, c.
					For J = 3 To 0 Step -1
						If J = 0 Then
							tmpTextBox4(J).Text = ""
						Else
							tmpTextBox4(J).Text = tmpTextBox4(J - 1).Text
						End If
					Next J
				End If
			Next I
		End If
	End Sub
	
	''' <summary>
	''' Moves every tee's yardage, per-course sums and totals one tee lower for both greens,
	''' emptying the last tee. Unlike the green exchange it does not set CourceDataChangedFlag; the
	''' save button sets it before saving.
	''' </summary>
	Private Sub btnYardShiftUp_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnYardShiftUp.MouseUp
		Dim I, J, N, K As Integer
		
		If ModifierKeys = Keys.Shift Then
			
			For I = 1 To 2
				For N = 0 To 3
					For J = 0 To 26
						' Box K + 27 is the same hole on the next tee, and ascending N reads it
						' before it is overwritten.
						K = N * 27 + J
						If I = 1 Then
							If N = 3 Then
								txtYardG1(K).Text = ""
							Else
								txtYardG1(K).Text = txtYardG1(K + 27).Text
							End If
						Else
							If N = 3 Then
								txtYardG2(K).Text = ""
							Else
								txtYardG2(K).Text = txtYardG2(K + 27).Text
							End If
						End If
					Next J
				Next N
			Next I
			
			For I = 1 To 2
				For N = 0 To 3
					If I = 1 Then
						If N = 3 Then
							txtYardSumG1C1(N).Text = ""
							txtYardSumG1C2(N).Text = ""
							txtYardSumG1C3(N).Text = ""
						Else
							txtYardSumG1C1(N).Text = txtYardSumG1C1(N + 1).Text
							txtYardSumG1C2(N).Text = txtYardSumG1C2(N + 1).Text
							txtYardSumG1C3(N).Text = txtYardSumG1C3(N + 1).Text
						End If
					Else
						If N = 3 Then
							txtYardSumG2C1(N).Text = ""
							txtYardSumG2C2(N).Text = ""
							txtYardSumG2C3(N).Text = ""
						Else
							txtYardSumG2C1(N).Text = txtYardSumG2C1(N + 1).Text
							txtYardSumG2C2(N).Text = txtYardSumG2C2(N + 1).Text
							txtYardSumG2C3(N).Text = txtYardSumG2C3(N + 1).Text
						End If
					End If
				Next N
			Next I
			
			txtYardG1T0Total.Text = txtYardG1T1Total.Text
			txtYardG1T1Total.Text = txtYardG1T2Total.Text
			txtYardG1T2Total.Text = txtYardG1T3Total.Text
			txtYardG1T3Total.Text = ""
			txtYardG2T0Total.Text = txtYardG2T1Total.Text
			txtYardG2T1Total.Text = txtYardG2T2Total.Text
			txtYardG2T2Total.Text = txtYardG2T3Total.Text
			txtYardG2T3Total.Text = ""
			
		End If
		
	End Sub
	
	''' <summary>
	''' Mirror of the shift up: every tee moves one higher and tee 0 is emptied. Descending N makes
	''' each source box be read before it changes.
	''' </summary>
	Private Sub btnYardShiftDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnYardShiftDown.MouseUp
		Dim I, J, N, K As Integer
		
		If ModifierKeys = Keys.Shift Then
			
			For I = 1 To 2
				For N = 3 To 0 Step -1
					For J = 0 To 26
						K = N * 27 + J
						If I = 1 Then
							If N = 0 Then
								txtYardG1(K).Text = ""
							Else
								' Box K - 27 is the same hole on the previous tee.
								txtYardG1(K).Text = txtYardG1(K - 27).Text
							End If
						Else
							If N = 0 Then
								txtYardG2(K).Text = ""
							Else
								txtYardG2(K).Text = txtYardG2(K - 27).Text
							End If
						End If
					Next J
				Next N
			Next I
			
			For I = 1 To 2
				For N = 3 To 0 Step -1
					If I = 1 Then
						If N = 0 Then
							txtYardSumG1C1(N).Text = ""
							txtYardSumG1C2(N).Text = ""
							txtYardSumG1C3(N).Text = ""
						Else
							txtYardSumG1C1(N).Text = txtYardSumG1C1(N - 1).Text
							txtYardSumG1C2(N).Text = txtYardSumG1C2(N - 1).Text
							txtYardSumG1C3(N).Text = txtYardSumG1C3(N - 1).Text
						End If
					Else
						If N = 0 Then
							txtYardSumG2C1(N).Text = ""
							txtYardSumG2C2(N).Text = ""
							txtYardSumG2C3(N).Text = ""
						Else
							txtYardSumG2C1(N).Text = txtYardSumG2C1(N - 1).Text
							txtYardSumG2C2(N).Text = txtYardSumG2C2(N - 1).Text
							txtYardSumG2C3(N).Text = txtYardSumG2C3(N - 1).Text
						End If
					End If
				Next N
			Next I
			
			txtYardG1T3Total.Text = txtYardG1T2Total.Text
			txtYardG1T2Total.Text = txtYardG1T1Total.Text
			txtYardG1T1Total.Text = txtYardG1T0Total.Text
			txtYardG1T0Total.Text = ""
			txtYardG2T3Total.Text = txtYardG2T2Total.Text
			txtYardG2T2Total.Text = txtYardG2T1Total.Text
			txtYardG2T1Total.Text = txtYardG2T0Total.Text
			txtYardG2T0Total.Text = ""
			
		End If
		
	End Sub
	
	''' <summary>
	''' Swaps everything entered for green 1 with green 2: yardage, sums, totals, rates, slopes,
	''' names and grass. The flag is then set so the next save writes the swap.
	''' </summary>
	Private Sub btnExchangeGreen_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnExchangeGreen.MouseUp
		Dim J, N, K As Integer
		Dim tmpStr As String
		
		If ModifierKeys = Keys.Shift Then
			
			For N = 0 To 3
				For J = 0 To 26
					K = N * 27 + J
					tmpStr = txtYardG1(K).Text
					txtYardG1(K).Text = txtYardG2(K).Text
					txtYardG2(K).Text = tmpStr
				Next J
			Next N
			
			For N = 0 To 3
				tmpStr = txtYardSumG1C1(N).Text
				txtYardSumG1C1(N).Text = txtYardSumG2C1(N).Text
				txtYardSumG2C1(N).Text = tmpStr
				tmpStr = txtYardSumG1C2(N).Text
				txtYardSumG1C2(N).Text = txtYardSumG2C2(N).Text
				txtYardSumG2C2(N).Text = tmpStr
				tmpStr = txtYardSumG1C3(N).Text
				txtYardSumG1C3(N).Text = txtYardSumG2C3(N).Text
				txtYardSumG2C3(N).Text = tmpStr
			Next N
			
			tmpStr = txtYardG1T0Total.Text
			txtYardG1T0Total.Text = txtYardG2T0Total.Text
			txtYardG2T0Total.Text = tmpStr
			tmpStr = txtYardG1T1Total.Text
			txtYardG1T1Total.Text = txtYardG2T1Total.Text
			txtYardG2T1Total.Text = tmpStr
			tmpStr = txtYardG1T2Total.Text
			txtYardG1T2Total.Text = txtYardG2T2Total.Text
			txtYardG2T2Total.Text = tmpStr
			tmpStr = txtYardG1T3Total.Text
			txtYardG1T3Total.Text = txtYardG2T3Total.Text
			txtYardG2T3Total.Text = tmpStr
			
			For N = 0 To 3
				tmpStr = txtRateG1C12(N).Text
				txtRateG1C12(N).Text = txtRateG2C12(N).Text
				txtRateG2C12(N).Text = tmpStr
				tmpStr = txtRateG1C13(N).Text
				txtRateG1C13(N).Text = txtRateG2C13(N).Text
				txtRateG2C13(N).Text = tmpStr
				tmpStr = txtRateG1C23(N).Text
				txtRateG1C23(N).Text = txtRateG2C23(N).Text
				txtRateG2C23(N).Text = tmpStr
				tmpStr = txtSlpG1C12(N).Text
				txtSlpG1C12(N).Text = txtSlpG2C12(N).Text
				txtSlpG2C12(N).Text = tmpStr
				tmpStr = txtSlpG1C13(N).Text
				txtSlpG1C13(N).Text = txtSlpG2C13(N).Text
				txtSlpG2C13(N).Text = tmpStr
				tmpStr = txtSlpG1C23(N).Text
				txtSlpG1C23(N).Text = txtSlpG2C23(N).Text
				txtSlpG2C23(N).Text = tmpStr
			Next N
			
			tmpStr = cmbG1Name.Text
			cmbG1Name.Text = cmbG2Name.Text
			cmbG2Name.Text = tmpStr
			tmpStr = cmbG1Grass.Text
			cmbG1Grass.Text = cmbG2Grass.Text
			cmbG2Grass.Text = tmpStr
			
			Call CiCopyLblGreen()
			CourceDataChangedFlag = True
		End If
	End Sub
	
	''' <summary>
	''' Writes all twelve rate and slope groups for one club into its T_CourseRate row, creating the
	''' row if none exists, even when every box is blank.
	''' </summary>
	Private Sub CiUpdateJGARate(ByVal ClubID As Integer)
		Dim I As Integer
		Dim strRate, strJGATXT As String
		Dim flU As Boolean
		Dim flPercent As Boolean
		Dim strTable As String
		Dim dtJGARate As New DataTable()
		Dim drJGARate As DataRow
		Dim J As Integer
		Dim HoleNum As Integer
		Dim IsNewRecordJGA As Boolean
		Dim RateArray As TextBoxArrayOnPanel
		
		strRate = ""
		
		Try

			strTable = "T_CourseRate"
			dtJGARate = DsRalvaNia1.Tables(strTable)
			drJGARate = dtJGARate.Rows.Find(ClubID)
			If drJGARate Is Nothing Then
				drJGARate = dtJGARate.NewRow
				drJGARate("ID") = ClubID
				IsNewRecordJGA = True
			Else
				IsNewRecordJGA = False
			End If
			
			flU = False
			
			'Rate情報ファイル格納
			RateArray = txtRateG1C12
			flPercent = True
			For I = 1 To 12
				Select Case I
					Case 1
						RateArray = txtRateG1C12
						strRate = "G1C12"
						flPercent = True
					Case 2
						RateArray = txtRateG1C13
						strRate = "G1C13"
						flPercent = True
					Case 3
						RateArray = txtRateG1C23
						strRate = "G1C23"
						flPercent = True
					Case 4
						RateArray = txtRateG2C12
						strRate = "G2C12"
						flPercent = True
					Case 5
						RateArray = txtRateG2C13
						strRate = "G2C13"
						flPercent = True
					Case 6
						RateArray = txtRateG2C23
						strRate = "G2C23"
						flPercent = True
					Case 7
						RateArray = txtSlpG1C12
						strRate = "S1C12"
						flPercent = False
					Case 8
						RateArray = txtSlpG1C13
						strRate = "S1C13"
						flPercent = False
					Case 9
						RateArray = txtSlpG1C23
						strRate = "S1C23"
						flPercent = False
					Case 10
						RateArray = txtSlpG2C12
						strRate = "S2C12"
						flPercent = False
					Case 11
						RateArray = txtSlpG2C13
						strRate = "S2C13"
						flPercent = False
					Case 12
						RateArray = txtSlpG2C23
						strRate = "S2C23"
						flPercent = False
				End Select
				
				For J = 0 To 3
					' Column names join group and tee, e.g. group G1C13 and tee 2 give "G1C13T2".
					strJGATXT = strRate & "T" & J
					If IsNumeric(RateArray(J).Text) Then
						If flPercent Then
							' Rates are stored as integers in hundredths, e.g. "71.3" becomes
							' 7130. Slopes are stored as entered, rounded by CInt.
							drJGARate(strJGATXT) = CInt(CDbl(RateArray(J).Text) * 100)
						Else
							drJGARate(strJGATXT) = CInt(RateArray(J).Text)
						End If
						flU = True
					Else
						' Unlike par, handicap and yardage, a blank box clears the stored value.
						drJGARate(strJGATXT) = DBNull.Value
					End If
				Next J
			Next I
			
			If IsNewRecordJGA Then
				dtJGARate.Rows.Add(drJGARate)
			End If
			
			drJGARate.EndEdit()
			daCourseRateA.Update(DsRalvaNia1, "T_CourseRate")
			
		Catch ex As Exception
			' Errors are only shown, with the text as the title, and are not passed back to
			' CiUpdateClubData.
			MsgBox("", , Err.Description)
		End Try
	End Sub
	
	Private Sub btnCourseInfoUpDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCourseInfoUpDate.Click
		' Forcing the flag makes the save always validate and write, even when no edit was
		' recorded; the return value is not used.
		CourceDataChangedFlag = True
		Call CiUpdateClubData()
	End Sub
	
	
End Class
