' Shows, adds and deletes the photos kept for each recorded golf round, in a form that fills the
' screen's working area. The shared index CurPhotoN picks an ID from PlayInfoIDArr. GetPhotoInfo
' turns that ID into a base path, counts its numbered files with GetMaxSubN, shows the first one
' and labels it with the round's date and club. Photos are files named base_1, base_2 and so on;
' MaxSubN holds the highest number found and CurSubN the one on screen. Option Compare Text makes
' every string "=" below case-insensitive.
Option Compare Text

Imports System.IO
Public Class frmShowPhoto
  Dim GolfPhotoPath As String = ""
  Dim MaxSubN As Integer = 0
  Dim CurSubN As Integer = 0
  ''' <summary>
  ''' Used only for its data adapter, which GetPhotoInfo uses to load round rows.
  ''' </summary>
  Dim frmGf As New frmRalvaNia
  Dim PhotoDir As String = RalvaNiaStartUpPath & "\Photo\"
  Private Sub frmShowPhoto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Me.Top = 0
    Me.Left = 0
    Me.Width = Screen.PrimaryScreen.WorkingArea.Width
    Me.Height = Screen.PrimaryScreen.WorkingArea.Height
    ' The Dir scans in GetMaxSubN and ShowGolfPhoto list this folder, so it is created up front.
    If Directory.Exists(PhotoDir) = False Then
      Directory.CreateDirectory(PhotoDir)
    End If
    GetPhotoInfo()
    VisibleControl()
    ToolTipPhoto.SetToolTip(btnUpdatePhoto, "左に表記されたラウンドの写真を登録します。複数枚登録できます。")
    ToolTipPhoto.SetToolTip(btnNextPhoto, "複数登録されている次の写真を表示します。")
    ToolTipPhoto.SetToolTip(btnDeletePhoto, "表示されている写真を削除します。")
    ToolTipPhoto.SetToolTip(btnOldRound, "前回のラウンドの写真を表示、登録します。")
    ToolTipPhoto.SetToolTip(btnNextRound, "次のラウンドの写真を表示、登録します。")
  End Sub
  Private Sub GetPhotoInfo()
    Dim ClubName, PlayDate, PhotoDateClub As String
    Dim DATA_ID As Integer = PlayInfoIDArr(CurPhotoN)
    ' For example, ID 42 gives "PH00042", so its photos are PhotoDir\PH00042_1, PH00042_2 and so
    ' on.
    Dim PhotoFileName As String = "PH" & DATA_ID.ToString("00000")
    GolfPhotoPath = PhotoDir & PhotoFileName
    GetMaxSubN(PhotoFileName)
    If MaxSubN > 1 Then
      btnNextPhoto.Visible = True
    Else
      btnNextPhoto.Visible = False
    End If
    If MaxSubN > 0 Then
      CurSubN = 1
      ' The photo is shown before the database lookup, so it still appears when no round row
      ' matches.
      ShowGolfPhoto()
    Else
      ClearGamen()
    End If
    ' The table is refilled on every round change, so the label reflects current data; Rows.Find
    ' needs the table's primary key to be the ID.
    frmGf.daPlayinfoA.Fill(DsRalvaNia1, "T_PlayInfo")
    Dim DataR As Data.DataRow = DsRalvaNia1.T_PlayInfo.Rows.Find(DATA_ID)
    If DataR Is Nothing Then
      lblPhotoDate.Text = ""
      Exit Sub
    End If
    ClubName = CType(DataR("ClubName"), String)
    PlayDate = CType(DataR("Date"), Date).ToString("yyyy/MM/dd")
    PhotoDateClub = PlayDate + "  " + ClubName
    lblPhotoDate.Text = PhotoDateClub
  End Sub
  Private Sub VisibleControl()
    btnNextRound.Visible = True
    btnOldRound.Visible = True
    ' Index 0 is the newest end, since btnNextRound lowers CurPhotoN and btnOldRound raises it.
    If CurPhotoN = 0 Then btnNextRound.Visible = False
    If CurPhotoN = UBound(PlayInfoIDArr) Then btnOldRound.Visible = False
  End Sub

  Private Sub btnNextRound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextRound.Click
    If CurPhotoN > 0 Then
      CurPhotoN = CurPhotoN - 1
      GetPhotoInfo()
    End If
    VisibleControl()
  End Sub
  Private Sub btnOldRound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOldRound.Click
    If CurPhotoN < UBound(PlayInfoIDArr) Then
      CurPhotoN = CurPhotoN + 1
      GetPhotoInfo()
    End If
    VisibleControl()
  End Sub
  Private Sub GetMaxSubN(ByVal PhotoFileName As String)
    Dim i, nIndex As Integer
    Dim strFind As String
    Dim cnt As Integer = 0
    Dim iMax As Integer = 0
    strFind = ""
    nIndex = 0
    Try
      ' Dir with a folder argument starts a listing of its files, and each later Dir() call
      ' returns the next name until "" is returned.
      strFind = Dir(PhotoDir, FileAttribute.Normal)
      Do While (strFind <> "")
        ' For example, files PH00042_1 and PH00042_3 give MaxSubN = 3, while PH00042 with no
        ' underscore, or another ID, counts as 0.
        nIndex = strFind.IndexOf("_")
        ' With Option Compare Text this match ignores case. A matching prefix with a non-numeric
        ' suffix counts as 0.
        If nIndex > 0 AndAlso strFind.Substring(0, nIndex) = PhotoFileName Then
          If Not Integer.TryParse(strFind.Substring(nIndex + 1), cnt) Then cnt = 0
        Else
          cnt = 0
        End If
        If cnt > iMax Then iMax = cnt
        strFind = Dir()
      Loop
      MaxSubN = iMax
    Catch ex As Exception
      ' On failure MaxSubN keeps its value from the previous round.
      MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
    End Try
  End Sub
  Private Function CreateImage(ByVal filename As String) As Image
    Using fs As New System.IO.FileStream(filename, System.IO.FileMode.Open, System.IO.FileAccess.Read)
      Using src As Image = Image.FromStream(fs)
        ' Copying into a new Bitmap lets both streams close, so the file is not held open and can
        ' later be deleted or renamed.
        CreateImage = New Bitmap(src)
      End Using
    End Using
  End Function
  Private Sub ShowGolfPhoto()
    Dim Photo As Image
    Dim iWidth, iHeight As Integer
    Dim strpath As String = ""
    Try
      strpath = GolfPhotoPath & "_" & CurSubN
      If Dir(strpath, FileAttribute.Normal) <> "" Then 'ファイルが存在する場合
        Photo = CreateImage(strpath)
        iWidth = Photo.Width
        iHeight = Photo.Height
        picShowPhoto.SizeMode = PictureBoxSizeMode.Zoom
        ' The box first fills the form below the button row, for example 1279 by 688 when the
        ' button sits at top 0 with height 30 on a 1280 by 720 form.
        picShowPhoto.Top = btnUpdatePhoto.Top + btnUpdatePhoto.Height + 1
        picShowPhoto.Left = 1
        picShowPhoto.Width = Me.Width - picShowPhoto.Left
        picShowPhoto.Height = Me.Height - picShowPhoto.Top - 1
        ' Only when the image is smaller than the box in both dimensions does the box shrink to
        ' the image size, so an 800 by 600 photo stays at natural size while a 2000 by 1500 one is
        ' zoomed down to fit.
        If iWidth < picShowPhoto.Width And iHeight < picShowPhoto.Height Then
          picShowPhoto.Width = iWidth
          picShowPhoto.Height = iHeight
        Else
        End If
        ' Disposes the previous bitmap before replacing it.
        ClearGamen()
        picShowPhoto.Image = Photo
      End If
    Catch ex As Exception
      MsgBox("画像データを表示できません。ShowGolfPhoto() ERROR", MsgBoxStyle.OkOnly, Err.Description)
    End Try
  End Sub
  Private Sub btnUpdatePhoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdatePhoto.Click
    Dim fResult As Boolean
    Dim i, nIndex As Integer
    Dim strExt As String
    Dim dlgOpen As New OpenFileDialog()
    Dim strFname As String = ""
    Dim strExts() As String = {"jpeg", "jpg", "bmp", "png", "gif"}
    Dim strPathToWrite As String = ""
    Try
      strPathToWrite = ""
      dlgOpen.InitialDirectory = ""
      If dlgOpen.ShowDialog() = DialogResult.OK Then strPathToWrite = dlgOpen.FileName
      If strPathToWrite = "" Then MsgBox("画像の登録をを中止します。") : Exit Sub
      fResult = False
      ' The extension check is case-insensitive under Option Compare Text, so "JPG" matches "jpg";
      ' a path with no dot is rejected.
      nIndex = strPathToWrite.LastIndexOf(".")
      If nIndex > 0 Then
        strExt = strPathToWrite.Substring(nIndex + 1)
        For i = 0 To UBound(strExts)
          If strExt = strExts(i) Then
            fResult = True
            Exit For
          Else
          End If
        Next
      Else
      End If
      If fResult = False Then
        MsgBox("このファイルは 画像 データではありません。")
        Exit Sub
      End If
      ' Confirmation is asked only when the round already has photos.
      If MaxSubN > 0 Then
        If MsgBox("この画像を登録しますか。", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
          Exit Sub
        Else
        End If
      End If
      ' The new photo always takes the next number after the highest one, and File.Copy overwrites
      ' any file with that name.
      MaxSubN = MaxSubN + 1
      CurSubN = MaxSubN
      strFname = GolfPhotoPath & "_" & CurSubN
      File.Copy(strPathToWrite, strFname, True)
      If MaxSubN > 1 Then
        btnNextPhoto.Visible = True
      Else
        btnNextPhoto.Visible = False
      End If
      If MaxSubN > 0 Then
        ShowGolfPhoto()
      Else
      End If
    Catch ex As Exception
      MsgBox("btnUpdatePhoto_Click() ERROR", MsgBoxStyle.OkOnly, Err.Description)
    End Try
  End Sub

  Private Sub btnNextPhoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextPhoto.Click
    ' Past the last photo, the view wraps back to photo 1.
    If CurSubN < MaxSubN Then
      CurSubN = CurSubN + 1
    ElseIf MaxSubN > 0 Then
      CurSubN = 1
    End If
    If MaxSubN > 0 Then
      ShowGolfPhoto()
    Else
    End If
  End Sub

  Private Sub btnClosePhoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClosePhoto.Click
    ClearGamen()
    Me.Close()
  End Sub
  Private Sub ClearGamen()
    If Not picShowPhoto.Image Is Nothing Then
      picShowPhoto.Image.Dispose()
      picShowPhoto.Image = Nothing
    End If
  End Sub
  Private Sub btnDeletePhoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeletePhoto.Click
    Dim i As Integer
    Dim strFname, strFind, strFoldername, strDestname As String
    Dim nIndex As Integer
    Try
      ' Nothing is done when the round has no photos.
      If MaxSubN = 0 Then Exit Sub
      If MsgBox("この画像を削除しますか。", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
        strFoldername = GolfPhotoPath & "_" & CurSubN
        If Dir(strFoldername, FileAttribute.Normal) <> "" Then  ''ファイルが存在する場合
          File.Delete(strFoldername)
          ClearGamen()
          MaxSubN -= 1
          If MaxSubN > 0 Then
            ' MaxSubN + 1 is the old highest number. For example, with _1 to _3 and _2 deleted, i
            ' runs from 2 to 3: _2 is no longer found, and _3 is renamed to _2.
            For i = CurSubN To MaxSubN + 1
              strDestname = GolfPhotoPath & "_" & i
              strFind = Dir(PhotoDir, FileAttribute.Normal)
              Do While strFind <> ""
                strFname = PhotoDir & strFind
                If strFname = strDestname Then
                  ' Subtraction binds tighter than &, so the name ends with the number i - 1.
                  strFoldername = GolfPhotoPath & "_" & i - 1
                  Rename(strDestname, strFoldername)
                End If
                strFind = Dir()
              Loop
            Next
          Else
          End If
        Else
        End If
      End If
    Catch ex As Exception
      ' The catch reports any failure of the delete or the renumbering in a message box.
      MsgBox("btnUpdatePhoto_Click() ERROR", MsgBoxStyle.OkOnly, Err.Description)
    End Try
  End Sub
End Class
