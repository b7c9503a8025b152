' Lets the user pick which member columns to import from a CSV before the import runs. On load it
' fills the shared MembersColParam array with 20 entries (0 to 19) from CompeMembersColName and
' CompeMembersHeaderName, then builds one checkbox and one read-only header textbox per entry on
' pnlColHeaderName. A checkbox is enabled only when its header appears in MembersCsvHeaderStr. OK
' copies the checkbox states into EnPrint by index and closes; cancel closes without touching
' EnPrint. Option Compare Text makes the header string comparisons case-insensitive.
Option Compare Text
Option Strict Off
Option Explicit On

Public Class frmMembersCSV
    ''' <summary>
    ''' Created in SetDgrdParamControl. Its item index matches the MembersColParam index, which
    ''' SetDgrdParam and the all-check button rely on.
    ''' </summary>
    Dim ChkColEn As CheckBoxArrayOnPanel 'Panel上にチェックボックスコントロールを作る  項目なし項目ありの選択

    Private Sub frmMembersCSV_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim itm As Integer
        Dim MaxCol As Integer = 19

        Try
            lblDgrdParamMsg.Text = vbCrLf & _
                "エクセルデータ（CSV）からメンバーデータをインポート（登録保存）します。" & vbCrLf & _
                "現メンバーに追加されます。同名のメンバーが登録済みの場合は上書きされます。" & vbCrLf & _
                "インポートする必要のない項目はチェックを外して下さい。（CSVデータにない項目名はチェック枠が灰色で表示されます。）" & vbCrLf & _
                "CSVデータに有るのにチェック枠が灰色の場合、CSVデータの項目名がRalvaNiaの項目名と違っています。" & vbCrLf & vbCrLf & _
                "★ CSVデータについて" & vbCrLf & _
                "　　　項目名は、RalvaNiaの項目名と同じである事。" & vbCrLf & _
                "　　　全項目は必要なく、登録したい項目だけでよい。（氏名だけでもよい。）" & vbCrLf & _
                "　　　使用しない余計な項目があってもよい。" & vbCrLf & _
                "　　　項目の順序は不同でよい。" & vbCrLf & _
                "　　　「性別」欄はは女性は'女'とし、男性は空白でもよい。" & vbCrLf & _
                "　　　「不参加」欄は参加者は空白にし、不参加者のみ'不参加'とする。" & vbCrLf & _
                "　　　" & vbCrLf & _
                "　　　" & vbCrLf

            ' Preserve keeps any fields already stored in the shared array, such as EnPrint, while
            ' the names and headers are overwritten from the two name tables.
            ReDim Preserve MembersColParam(MaxCol)
            For itm = 0 To MaxCol
                MembersColParam(itm).ColName = CompeMembersColName(itm)
                MembersColParam(itm).HeaderText = CompeMembersHeaderName(itm)
            Next itm

            ' Must run after MembersColParam is filled, because the panel builds one control pair
            ' per array entry.
            SetDgrdParamControl()
        Catch ex As Exception
            MsgBox("frmMembersCSV_Load() ERROR", , Err.Description)
        End Try
    End Sub

    Private Sub btnMembersColEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMembersColEnd.Click
        ' EnPrint is written only on this path, so closing through cancel leaves the previous
        ' selections in place.
        Call SetDgrdParam()
        Me.Close()
    End Sub

    Private Sub SetDgrdParam()
        '  データグリッドビューに表示する項目の設定
        Dim itm As Integer 'ユーザ指定項目数分のループ

        ' Assumes ChkColEn holds a checkbox for every index up to UBound(MembersColParam), which
        ' SetDgrdParamControl creates in the same index order.
        For itm = 0 To UBound(MembersColParam)
            MembersColParam(itm).EnPrint = ChkColEn.Item(itm).Checked
        Next itm

    End Sub
    ''' <summary>
    ''' Splits the CSV header line on commas, trims each name and returns True on the first match.
    ''' It returns False when no name matches.
    ''' </summary>
    Private Function CheckCsvColDataExist(ByVal HeaderStr As String) As Boolean
        Dim retBool As Boolean = False 'デフォルト
        Dim AryMemCsvHeaderStr() As String
        Dim itm As Integer

        AryMemCsvHeaderStr = Split(MembersCsvHeaderStr, ",")
        For itm = 0 To UBound(AryMemCsvHeaderStr)
            If HeaderStr = AryMemCsvHeaderStr(itm).Trim Then
                retBool = True
                Exit For
            End If
        Next itm
        Return retBool
    End Function
    Private Sub SetDgrdParamControl()
        'MembersColParam on touch for Setup memberCSV dgrdBody
        Dim ColNameWidth As Integer = 70 '項目名（テキストボックス）の幅
        Dim ht As Integer = 20 '項目表示Control Top offset
        Dim ho As Integer = 20 'Label,TextBox,CheckBoxの幅と 高 CheckBoxは四角くする
        Dim hn As Integer = 20 'Panel,frm等 Height 調整
        Dim HeaderName As Integer = 30 ' 項目名の長さ
        Dim Aleft As Integer = 20 'チェックボックスの高さ、項目名の Top の起点
        Dim Aright As Integer = 5 '２番目以降の項目名の起点 の left
        Dim Aside As Integer = 1 '項目名と チェックボックスの間隔
        ' Items are laid out ten per row: indices 0 to 9 go on the first row, 10 to 19 on the
        ' second, and any later ones on a third.
        Dim ColCntMax As Integer = 10 '１列当たりの項目数 (12*525=630)
        Dim itm As Integer
        Dim Row As Integer '行のカウンター
        Dim Col As Integer
        Dim colTop As Integer
        Dim MaxCtlNum As Integer ' 現在の行の最大member数
        Dim ColName(,) As TextBox
        Dim AryCtlNum As Integer '配列の数

        Try
            Dim ColNameOnPanel As New TextBoxArrayOnPanel(pnlColHeaderName) 'Panel上にラベルをつくる
            ChkColEn = New CheckBoxArrayOnPanel(pnlColHeaderName)  'Panel上にチェックコントロールをつくる
            ' Empties the panel before the loop creates the new control pairs.
            pnlColHeaderName.Controls.Clear()

            AryCtlNum = UBound(MembersColParam)  '配列の数がコントロール数(MemberNum)
            For itm = 0 To AryCtlNum
                If itm <= (ColCntMax - 1) Then
                    colTop = 0
                    Col = itm
                ElseIf itm <= (ColCntMax * 2 - 1) Then
                    ' Vertical offset for the second row: (20+1)*3+50 = 113. For the third row it
                    ' is 21*6+100 = 226.
                    colTop = (ht + Aside) * 3 + 50
                    Col = itm - ColCntMax 'Row=1,Col=0
                Else
                    colTop = (ht + Aside) * 6 + 100
                    Col = itm - (ColCntMax * 2) 'Row=1,Col=0
                End If

                'EnPrint 項目使用（チェックボックス）
                ChkColEn.AddNewCheckBox()  ' チェックボックスコントロールアレー生成
                ChkColEn.Item(itm).Size = New Size(ho, Aleft)
                ' Centres the 20-wide checkbox over its 70-wide header box. For Col = 2, 2*75 + 25
                ' + 5 = 180, and the box starts at 2*75 + 5 = 155, so both have their centre at
                ' 190.
                ChkColEn.Item(itm).Left = Col * (Aright + ColNameWidth) + CInt((ColNameWidth - ho) / 2) + Aright
                ChkColEn.Item(itm).Top = colTop
                ChkColEn.Item(itm).BackColor = System.Drawing.Color.Transparent
                ChkColEn.Item(itm).Tag = itm
                ChkColEn.Item(itm).TabStop = False
                'CSVのデータ項目に有れば、チェック有効
                If CheckCsvColDataExist(MembersColParam(itm).HeaderText) Then
                    ChkColEn.Item(itm).Enabled = True
                    ChkColEn.Item(itm).Checked = True
                Else
                    ChkColEn.Item(itm).Checked = False
                    ChkColEn.Item(itm).Enabled = False
                End If
                '氏名のみチェック　必須
                If itm = 0 Then
                    ChkColEn.Item(itm).Enabled = True
                    ChkColEn.Item(itm).Checked = True
                End If


                'MembersHeaderName  項目名（ラベル）
                ColNameOnPanel.AddNewTextBox()   'ラベルコントロールアレー生成
                ColNameOnPanel.Item(itm).Size = New Size(ColNameWidth, ho)
                ColNameOnPanel.Item(itm).Left = Col * (Aright + ColNameWidth) + Aright
                ' The header box sits 20 below its checkbox. With 20 items, the boxes on the
                ' second row have Top = 20 + 113 = 133.
                ColNameOnPanel.Item(itm).Top = Aleft + colTop
                ColNameOnPanel.Item(itm).TextAlign = HorizontalAlignment.Center
                ColNameOnPanel.Item(itm).MaxLength = 3
                ColNameOnPanel.Item(itm).BackColor = System.Drawing.Color.White
                ColNameOnPanel.Item(itm).Tag = itm
                ColNameOnPanel.Item(itm).TabStop = False
                ColNameOnPanel.Item(itm).ReadOnly = True
                ColNameOnPanel.Item(itm).Font = New System.Drawing.Font("ＭＳ ゴシック", 9, FontStyle.Bold, GraphicsUnit.Point)
                ColNameOnPanel.Item(itm).Text = MembersColParam(itm).HeaderText


            Next itm
            ' With 20 items the last box is index 19 at Top 133, so the panel height is 133 + 20 +
            ' 10 = 163.
            pnlColHeaderName.Height = ColNameOnPanel.Item(AryCtlNum).Top + hn + 10
            MaxCtlNum = Math.Min((ColCntMax - 1), AryCtlNum)
            ' Width follows the tenth box, or the last one when there are fewer items. For index
            ' 9: Left 680 + Width 70 + 5 gives 755.
            pnlColHeaderName.Width = ColNameOnPanel.Item(MaxCtlNum).Left + ColNameOnPanel.Item(MaxCtlNum).Width + Aright

        Catch ex As Exception
            MsgBox("", , Err.Description)
        End Try
    End Sub

    Private Sub btnDgrdParamCansel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDgrdParamCansel.Click
        'On cancel

        Me.Close()
    End Sub


    ''' <summary>
    ''' A right-button release clears every checkbox, including index 0. Any other button checks
    ''' them all. Checked is set directly, so disabled boxes change as well.
    ''' </summary>
    Private Sub btnMemberColAllChk_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnMemberColAllChk.MouseUp
        Dim itm As Integer

        For itm = 0 To UBound(MembersColParam)
            If e.Button = Windows.Forms.MouseButtons.Right Then
                ChkColEn.Item(itm).Checked = False
            Else
                ChkColEn.Item(itm).Checked = True
            End If
        Next itm

    End Sub


End Class
