' Collects the main user's name and its furigana in a modal dialog and returns them through two
' properties. A keystroke in the name box arms a flag so the next text change appends converted
' furigana to the second box. The go button validates both fields, asks for confirmation, stores
' the trimmed values, deletes the output style folder and closes with OK. Cancel clears the name
' and closes with Cancel, so callers read the properties after checking the result.
Option Compare Text

Public Class frmUserNameDia

    Private UserNameInputStr As String = ""
    Private UserNameFuriganaStr As String = ""
    ''' <summary>
    ''' Set by KeyDown for keys other than Space, Back, Delete and Enter, and cleared by the
    ''' following TextChanged, so editing keys trigger no conversion.
    ''' </summary>
    Private FuriganaCnvFlag As Boolean

    '-- フォームイベント
    Private Sub frmUserNameDia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '----教示信号を設定----
        lblInputMsg.Text = "* ユーザー名を入力して下さい。" & vbCrLf & "* このソフトを主として使用される方の名前（又はニックネーム）を入力して下さい。" & vbCrLf & "* この名前は、スコアカードなどの主たるプレイヤ名として使用されます。"

        lblInputMsg2.Text = "「コンペモード」は、引数 'c' を付けて再度起動します。" & vbCrLf & _
        "　　（ RalvaNia のアイコンをコピーしてもう一つ作成し、右クリックで" & vbCrLf & _
        "　　「プロパティ」の「リンク先」を 「C:\RalvaNia\RalvaNia.exe c」にします。）"

        '-- 文字入力時Toolの表示 --
        ToolTipUser.SetToolTip(lblUserName, "姓と名の間に空白を入れると見易くなります。")
        ToolTipUser.SetToolTip(txtMunInput1, "姓と名の間に空白を入れると見易くなります。")


    End Sub

    '-- ユーザー名戻り値用プロパティ
    Public Property UserNameInput() As String
        Get
            ' The setters store nothing; the values come only from the button handlers.
            Return UserNameInputStr
        End Get
        Set(ByVal Value As String)

        End Set
    End Property

    '-- フリガナ戻り値用プロパティ
    Public Property UserNameFurigana() As String
        Get
            Return UserNameFuriganaStr
        End Get
        Set(ByVal Value As String)

        End Set
    End Property

    '-- 入力されたユーザー名とフリガナをチェック
    Private Function CheckUserName() As Boolean

        Dim UserNameCheck As String
        Dim i As Integer
        Dim MasterKeyNames() As String = {MasterKeyName, "本人", "自分", "わたし"}
        Dim IgnoreWords() As String = {"@", "＠", "<", "＜"}


        Try

            If Trim(txtMunInput1.Text) = "" Then
                MsgBox("ユーザー名を入力して下さい。")
                Return False

            End If

            If Trim(txtMunInput2.Text) = "" Then
                MsgBox("フリガナを入力して下さい。")
                Return False

            End If

            '-- 文字数チェック
            If Len(txtMunInput1.Text) >= 20 Or Len(txtMunInput2.Text) >= 20 Then
                MsgBox("ユーザー名またはフリガナが長すぎます。")
                Return False

            End If

            '1 空白を削除してチェック
            UserNameCheck = Trim(txtMunInput1.Text) & Trim(txtMunInput2.Text)

            '2 特殊文字のエラーチェック
            For i = 0 To IgnoreWords.Length - 1
                If UserNameCheck.IndexOf(IgnoreWords(i)) >= 0 Then
                    MsgBox("使用できない記号が、名前に含まれています。")
                    Return False
                End If
            Next

            '3 予約された名前のチェック
            For i = 0 To MasterKeyNames.Length - 1
                ' Only the name is checked against reserved words, and Option Compare Text makes
                ' the match case-insensitive.
                If Trim(txtMunInput1.Text) = MasterKeyNames(i) Then
                    MsgBox("この名前は使用できません。")
                    Return False
                End If
            Next

            Return True


        Catch ex As Exception

            MsgBox("ユーザー名が不適当です。", , Err.Description)
            Return False

        End Try


    End Function

    '-- 名前を次ステップに引き渡し
    Private Sub btnUserNameGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUserNameGo.Click

        Dim retValue As MsgBoxResult

        '-- ユーザー名が入力されているかを確認
        If Not CheckUserName() Then
            Exit Sub
        End If

        '-- 最後の確認 --
        UserNameInputStr = Trim(txtMunInput1.Text)
        retValue = MsgBox("主として使用される方の名前は、" & vbCrLf & _
                         " 「" & UserNameInputStr & "｣ でよろしいですか。" & vbCrLf & _
                         "この名前はあとから変更できません。", _
                         vbOKCancel)
        If retValue = vbCancel Then
            Exit Sub
        End If

        UserNameFuriganaStr = Trim(txtMunInput2.Text)

        '-- 出力スタイルフォルダを削除 --
        If System.IO.Directory.Exists(OutputStylePath) Then
            ' Removes the folder and everything under it before closing with OK.
            System.IO.Directory.Delete(OutputStylePath, True)
        End If

        ' Setting DialogResult on a modal form ends ShowDialog with this result.
        DialogResult = Windows.Forms.DialogResult.OK ' 先ほどのループにreturnする
        Me.Close()


    End Sub

    '-- 名前の入力ボックス変化時
    Private Sub txtMunInput1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMunInput1.TextChanged

        Dim FuriganaStr As String = ""

        '-- フリガナへ自動変換
        If FuriganaCnvFlag Then
            FuriganaStr = ConvToFurigana(txtMunInput1)
            ' Converted text is appended, so furigana accumulates as each typed character changes
            ' the name box.
            txtMunInput2.Text = txtMunInput2.Text & FuriganaStr '//語尾にフリガナを追加
            FuriganaCnvFlag = False
        End If

    End Sub

    '-- キー入力時のフラグセット
    Private Sub txtMunInput1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMunInput1.KeyDown

        If e.KeyCode = Keys.Space Or _
           e.KeyCode = Keys.Back Or _
           e.KeyCode = Keys.Delete Or _
           e.KeyCode = Keys.Enter Then

            FuriganaCnvFlag = False
        Else
            FuriganaCnvFlag = True
        End If

    End Sub

    '-- 中止時
    Private Sub btnUserNameCansel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUserNameCansel.Click

        ' Clears only the name; the furigana field keeps any earlier value.
        UserNameInputStr = ""
        DialogResult = windows.forms.DialogResult.Cancel

    End Sub

End Class
