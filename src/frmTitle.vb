Option Compare Text

Public Class frmTitle

    Private Sub frmTitle_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call ShowTitleCover()

    End Sub

    Private Sub frmTitle_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        If picTitleImage.Image IsNot Nothing Then
            Dim img As System.Drawing.Image = picTitleImage.Image
            ' Image.FromFile keeps the file open until disposed, so the picture is detached from
            ' the box first and then disposed.
            picTitleImage.Image = Nothing
            img.Dispose()
        End If

    End Sub

    '------------------------------------
    '# タイトル画面の表示
    Public Sub ShowTitleCover()

        Dim FName As String


        '--タイトル画像を指定 --
        FName = RalvaNiaStartupPath & "\RalvaNiaTitle.jpg"

        ' Dir returns an empty string for a missing file, so the picture stays blank instead of
        ' FromFile throwing.
        If Dir(FName) <> "" Then
            picTitleImage.Image = System.Drawing.Image.FromFile(FName)
        End If

        '--バージョン番号を表示 --
        lblTitleVerNo.Text = ("Ver." & pRalvaNiaVersionStr & "__CV" & pgColorCode)

        '-- タイトル画面 文字表示 --
        lblTitleC.Text = "(C) Sample Soft"

        '-- ユーザー名を表示 --
        lblTitleUserName.Text = HyousiTitle


    End Sub

End Class
