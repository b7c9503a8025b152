' Makes every = and <> string comparison in this class culture-aware and case-insensitive, so
' "club" matches "Club" in the list and duplicate checks; the IndexOf calls on forbidden
' characters are not affected.
Option Compare Text
Public Class frmCompeName
    Dim CurDataBasePathName As String = RalvaNiaStartUpPath & "\RalvaNia.mdb"
    ''' <summary>
    ''' Set when the text box gains focus through a mouse press, so the following MouseDown can
    ''' select the text again after the click has placed the caret.
    ''' </summary>
    Dim m_Flag As Boolean
    ''' <summary>
    ''' Any occurrence of any entry, half-width or full-width, rejects a name in both the select and
    ''' duplicate paths.
    ''' </summary>
    Dim CompeNameCheckChr() As String = {"@", "＠", "<", "＜", "\", "￥", "/", "／", "＼", "＼", ".", ":", "?", "*", """", "|", ">"}
    Private Sub frmCompeName_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim RalvaNiaOpen As New frmRalvaNia
        lblCompeNote.Text = "★「コンペ名称」には、団体名（会社名、同好会名など）を入力します。" & vbCrLf & vbCrLf _
                          & "★既存の団体の新しいラウンドは、「既存コンペ名」のリストから選択します。" & vbCrLf _
                          & "　　登録済みメンバーの新規追加や、不参加者の設定ができます。"

        ' Prefilled before ShowCompeNameList runs so that the list can select the matching entry.
        If UserDataMode = 3 Then
            txtNewCompeName.Text = OldCurCompeName
        End If

        '入力済みのコンペ名リストを表示　'10.05/13
        ShowCompeNameList()

        ToolTipCompe.SetToolTip(lblNewCompeName, "「既存コンペ名」のリストに無い新規のコンペ名（団体名）を入力します。")
        ToolTipCompe.SetToolTip(lblCompeName, "既存のコンペ名を選択し、新しいラウンドの入力をします。" & vbCrLf & "既存ラウンドのデータの変更もできます。")
        ToolTipCompe.SetToolTip(btnDeleteCompeName, "不要なコンペを削除します。データも削除されます。")
        ToolTipCompe.SetToolTip(btnDuplicateCompeFile, "選択した既存コンペのデータを複製します。" & vbCrLf & "テスト等に使用します。")
    End Sub

    '入力済みのコンペ名リストを表示
    Private Sub ShowCompeNameList()
        lstCompeName.Items.Clear()

        ' Dir with a path starts the listing and each argument-less Dir() call returns the next
        ' entry, ending with an empty string that stops the loop.
        Dim CompeNameDir As String = Dir(CompeDirPath) 'コンペ用データフォルダの、mdbファイル名取得
        Dim FileCompeName As String
        Dim FlagTxtExist As Boolean = False

        Do Until CompeNameDir = ""
            '.mdbファイル以外を排除
            If IsRalvaNiaPath(CompeNameDir) = False Then GoTo SkipNextDir

            ' Drops the last four characters, e.g. "Club.mdb" becomes "Club".
            FileCompeName = CompeNameDir.Substring(0, CompeNameDir.Length - 4)

            'プライベート対策
            If FileCompeName = "プライベートデータ" Then GoTo SkipNextDir

            lstCompeName.Items.Add(FileCompeName)

            ' Remembers whether the text box name is among the files, so it can be selected once
            ' the list is full.
            If txtNewCompeName.Text = FileCompeName Then FlagTxtExist = True

SkipNextDir:
            CompeNameDir = Dir()
        Loop

        If FlagTxtExist Then
            lstCompeName.Text = txtNewCompeName.Text
        End If
    End Sub

    ''' <summary>
    ''' Copies the clicked list entry into the text box, which both the select and duplicate buttons
    ''' read; an empty selection changes nothing.
    ''' </summary>
    Private Sub lstCompeName_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstCompeName.MouseUp
        Dim TempCompeNameSelect As String = lstCompeName.Text.Trim
        If TempCompeNameSelect = vbNullString Then Exit Sub
        txtNewCompeName.Text = TempCompeNameSelect
    End Sub

    Private Sub btnEndCompeSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEndCompeSelect.Click
        ' Holds the form's result; every rejecting path below leaves it empty, and
        ' CompeDuplicateName is cleared so a plain selection is not taken for a copy.
        NewCompeInputStr = txtNewCompeName.Text.Trim
        CompeDuplicateName = ""

        '使用できない記号をチェック
        For i As Integer = 0 To CompeNameCheckChr.Length - 1
            If NewCompeInputStr.IndexOf(CompeNameCheckChr(i)) >= 0 Then
                NewCompeInputStr = ""
                MsgBox("使用できない記号が、名称に含まれています。")
                Exit Sub
            End If
        Next

        If NewCompeInputStr = vbNullString Then
            MsgBox("リストからコンペ名を選択するか、新規コンペ名を入力して下さい。")
            Exit Sub
        End If

        'コンペ名が同じ
        Dim FlagHitOldName As Boolean
        If NewCompeInputStr = OldCurCompeName Then
            FlagHitOldName = True
        Else
            FlagHitOldName = False
            '入力済みのコンペ名と同じ
            Dim TempCompeNameLst As String
            For i As Integer = 0 To lstCompeName.Items.Count - 1
                TempCompeNameLst = CStr(lstCompeName.Items(i)).Trim
                If TempCompeNameLst = NewCompeInputStr Then FlagHitOldName = True
            Next
        End If

        ' The sample competition needs confirmation; Cancel empties the result and keeps the form
        ' open.
        If NewCompeInputStr = "小原商事-月例コンペ（サンプル）" Then
            If MsgBox("コンペのサンプルデータです。", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then NewCompeInputStr = "" : Exit Sub
        End If

        Me.Close()
    End Sub

    ''' <summary>
    ''' Ends the whole application rather than just closing this form.
    ''' </summary>
    Private Sub btnCompeCansel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompeCansel.Click
        End
    End Sub

    'コンペ情報削除
    Private Sub btnDeleteCompeName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteCompeName.Click
        Dim DeleteCompeName As String = lstCompeName.Text.Trim

        If DeleteCompeName = vbNullString Then
            MsgBox("削除するコンペ名を選択して下さい。")
            Exit Sub
        End If

        Dim DeleteCompeFilePath As String = CompeDirPath & DeleteCompeName & ".mdb"

        ' Dir returns an empty string when the file is missing, so only an existing file is
        ' offered for deletion.
        If Not Dir(DeleteCompeFilePath) = vbNullString Then
            If MsgBox("「" & DeleteCompeName & "」 の全データを削除します。", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                System.IO.File.Delete(DeleteCompeFilePath)
                ' Cleared before the list is rebuilt so the deleted name is not matched or
                ' selected again.
                txtNewCompeName.Text = ""
                ShowCompeNameList()
            End If
        Else
            MsgBox("削除できません。")
        End If
    End Sub

    Private Sub btnDuplicateCompeFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDuplicateCompeFile.Click
        ' Captured so that the check at the end can confirm the text box still shows the selected
        ' entry.
        NewCompeInputStr = txtNewCompeName.Text.Trim

        Dim DuplicateCompeName As String = lstCompeName.Text.Trim

        If DuplicateCompeName = vbNullString Then
            MsgBox("複製するコンペ名をリストから選択して下さい。")
            Exit Sub
        End If

        CompeDuplicateName = ""
        ' The source name is the default; pressing Cancel returns an empty string, which the next
        ' check treats as abandoning the copy.
        CompeDuplicateName = InputBox("複製するコンペの名称を入力して下さい。", "「" & DuplicateCompeName & "」の複製を作成します。", _
                       DuplicateCompeName, 200, 100)
        CompeDuplicateName = CompeDuplicateName.Trim

        If CompeDuplicateName = "" Then
            MsgBox("複製を中止します。")
            Exit Sub
        End If

        '入力済みのコンペ名と同じ
        Dim TempCompeNameLst As String
        ' Because of text comparison, a new name differing only in case counts as an existing
        ' file.
        For i As Integer = 0 To lstCompeName.Items.Count - 1
            TempCompeNameLst = CStr(lstCompeName.Items(i)).Trim
            If TempCompeNameLst = CompeDuplicateName Then
                MsgBox("同名のファイルがあります。複製を中止します。")
                Exit Sub
            End If
        Next

        '使用できない記号をチェック
        For i As Integer = 0 To CompeNameCheckChr.Length - 1
            If CompeDuplicateName.IndexOf(CompeNameCheckChr(i)) >= 0 Then
                MsgBox("使用できない記号が、名称に含まれています。")
                Exit Sub
            End If
        Next

        ' Rejects the copy if the text box was edited after the list selection, e.g. list "Club"
        ' with text "Club2".
        If Not NewCompeInputStr = DuplicateCompeName Then
            MsgBox("リストで選択した名称が変更されました。複製を中止します。")
            Exit Sub
        End If

        ' Closes with both NewCompeInputStr and CompeDuplicateName filled, which marks a duplicate
        ' request.
        Me.Close()
    End Sub

    Private Sub txtNewCompeName_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNewCompeName.Enter
        txtNewCompeName.SelectAll()
        ' マウスクリック時のコントロールへのEnterイベントにならないようにする
        If MouseButtons <> System.Windows.Forms.MouseButtons.None Then
            m_Flag = True
        End If
    End Sub

    Private Sub txtNewCompeName_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtNewCompeName.MouseDown
        If m_Flag Then
            txtNewCompeName.SelectAll()
            m_Flag = False
        End If
    End Sub
End Class
