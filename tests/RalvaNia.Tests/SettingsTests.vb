Imports System.IO
Imports RalvaNia

' In1, Db1, Hp1: the settings, data and help tabs, through frmRalvaNia's controls.
Public Class SettingsTests

    ' The first start (demo data), on the settings tab.
    Private Shared Function OpenSettings(ByVal host As AppHost) As frmRalvaNia
        host.Answer(DialogResult.OK)
        Dim f = host.Start()
        f.tabRalvaNia.SelectedTab = f.tpgInit
        Application.DoEvents()
        Return f
    End Function

    ' Leaves the settings tab by 設定終了 and answers its questions.
    Private Shared Sub LeaveSettings(ByVal host As AppHost, ByVal f As frmRalvaNia, ByVal ParamArray answers() As Object)
        ' The answers are queued before the click because the questions come up inside
        ' PerformClick, and DoEvents then lets the tab change that follows the click run.
        host.Answer(answers)
        f.btnIniSettei.PerformClick()
        Application.DoEvents()
    End Sub

    ' A user types into a box of the settings page (focus enters pnlInitPage).
    Private Shared Sub TypeInto(ByVal box As Control, ByVal text As String)
        box.Focus()
        box.Text = text
    End Sub

    ' T_Init as the data file holds it, read through the form's own adapter.
    Private Shared Function StoredInit(ByVal f As frmRalvaNia, ByVal column As String) As String
        ' A fresh DataSet filled through the adapter shows what was written to the file, not what
        ' the form's bound data holds; Rows(0) needs T_Init to have a row, and Convert.ToString
        ' turns a DBNull cell into "", which the empty-value checks rely on.
        Dim ds As New DataSet
        f.daInitA.Fill(ds, "T_Init")
        Return Convert.ToString(ds.Tables("T_Init").Rows(0)(column))
    End Function

    ' Clicks a colour label and picks the colour in the colour dialog.
    Private Shared Sub PickColour(ByVal host As AppHost, ByVal lbl As Label, ByVal c As Drawing.Color)
        ' The action is queued for the modal colour dialog: it sets the colour on the ColorDialog
        ' read from the form by reflection, then clicks the form's OK button, found by its text
        ' among all its controls.
        Dim pick As Action(Of Form) =
            Sub(d)
                ' Mono's dialog form keeps its ColorDialog in the field "owner".
                Dim dlg = CType(d.GetType.GetField("owner", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.DeclaredOnly).GetValue(d), ColorDialog)
                dlg.Color = c
                AllControls(d).OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick()
            End Sub
        host.Answer(pick)
        ' OnClick is Protected, so it is invoked by reflection to run the label's Click handler as
        ' a user click would; the dialog opens inside this call, which is why the answer is queued
        ' first.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(lbl, New Object() {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub ChangedSettingsAreSavedOnLeavingTheTabUsedByTheOtherTabsAndShownAfterARestart()
        Using host As New AppHost
            Dim f = OpenSettings(host)
            TypeInto(f.txtIniDetailName6, "ChipI")
            f.cmbIniDetailN.Text = "7"
            TypeInto(f.txtIniKenmei9, "北海道")
            PickColour(host, f.lblAlbtrs, Drawing.Color.Green)
            ' Two OKs are queued; the message check below shows that one of the questions asked is
            ' the change confirmation.
            LeaveSettings(host, f, DialogResult.OK, DialogResult.OK)
            Assert.Contains("設定を変更します。", host.Messages)
            ' A confirmed save moves the form on to the score tab.
            Assert.Same(f.tpgScore, f.tabRalvaNia.SelectedTab)
            Assert.Contains(f.pnlDt6.Controls.OfType(Of TextBox), Function(t) t.Text = "ChipI")
            ' The colour is stored as its ARGB integer written as decimal text, so Green is
            ' compared through ToArgb.ToString.
            Assert.Equal(Drawing.Color.Green.ToArgb.ToString, StoredInit(f, "ColorAlbtrs"))
            f.tabRalvaNia.SelectedTab = f.tpgCourse
            ' The tenth prefecture box (txtIniKenmei9) feeds item 9 of the search list on the
            ' course tab, which is selected first.
            Assert.Equal("北海道", f.cmbClubKensakuKen.Items(9))
            ' The form is disposed before the restart, so the second start can only take the
            ' settings from the data file.
            f.Dispose()

            host.Answer(DialogResult.No)        ' stay on the demo data
            Dim g = host.Start()
            g.tabRalvaNia.SelectedTab = g.tpgInit
            Assert.Equal("ChipI", g.txtIniDetailName6.Text)
            Assert.Equal("7", g.cmbIniDetailN.Text)
            Assert.Equal(Drawing.Color.Green.ToArgb, g.lblAlbtrs.BackColor.ToArgb)
        End Using
    End Sub

    <Fact>
    Public Sub CancelReloadsTheStoredSettingsAndADeclinedSaveStoresNothing()
        Using host As New AppHost
            Dim f = OpenSettings(host)
            TypeInto(f.txtIniDetailName6, "ChipI")
            host.Answer(DialogResult.OK)
            ' The queued OK answers the cancel question; the stored value of this box is empty, so
            ' reloading clears the typed name.
            f.btnIniCancel.PerformClick()
            Assert.Equal("", f.txtIniDetailName6.Text)
            ' With no change left after the cancel, leaving asks nothing and no change message is
            ' shown.
            LeaveSettings(host, f)
            Assert.DoesNotContain("設定を変更します。", host.Messages)

            f.tabRalvaNia.SelectedTab = f.tpgInit
            TypeInto(f.txtIniDetailName7, "Sand")
            ' Cancel to the first question, then OK: the change message still appears, yet the
            ' file keeps an empty DetailName7, and the box shows it empty again when the tab is
            ' reopened.
            LeaveSettings(host, f, DialogResult.Cancel, DialogResult.OK)
            Console.WriteLine("MSGS: " & String.Join(" | ", host.Messages))
            Assert.Contains("設定を変更します。", host.Messages)
            Assert.Equal("", StoredInit(f, "DetailName7"))
            f.tabRalvaNia.SelectedTab = f.tpgInit
            Assert.Equal("", f.txtIniDetailName7.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MistakesInTheSettingsAreMendedAsTheyAreSavedAndReadBack()
        Using host As New AppHost
            Dim f = OpenSettings(host)
            ' A memo size of 0 is out of range; the save stores "1" in IniOpt5, and the tab shows
            ' "1" after reloading.
            TypeInto(f.cmbIniMemoSize, "0")
            ' The empty first prefecture is stored as "その他". The other three are read back with a
            ' suffix: 埼玉 becomes 埼玉県, 大阪 becomes 大阪府, 東京 becomes 東京都.
            f.txtIniKenmei0.Text = ""
            f.txtIniKenmei1.Text = "埼玉"
            f.txtIniKenmei2.Text = "大阪"
            f.txtIniKenmei3.Text = "東京"
            LeaveSettings(host, f, DialogResult.OK, DialogResult.OK)
            Assert.Equal("1", StoredInit(f, "IniOpt5"))
            Assert.Equal("その他", StoredInit(f, "Kenmei0"))

            f.tabRalvaNia.SelectedTab = f.tpgInit
            Assert.Equal("1", f.cmbIniMemoSize.Text)
            Assert.Equal({"その他", "埼玉県", "大阪府", "東京都"}, {f.txtIniKenmei0.Text, f.txtIniKenmei1.Text, f.txtIniKenmei2.Text, f.txtIniKenmei3.Text})
        End Using
    End Sub

    ' Db1: the backup lands on the drive's root as <program folder>_V920.
    Private Shared Function BackupFolder(ByVal host As AppHost) As String
        ' Path.GetFileName takes the last part of the host folder, so a folder named abc gives
        ' /abc_V920.
        Return "/" & Path.GetFileName(host.Folder) & "_V920"
    End Function

    <Fact>
    Public Sub SaveAllDataCopiesTheProgramFolderTheCompetitionsAndThePhotosToTheChosenDrive()
        Using host As New AppHost
            ' Owner data is needed, since on demo data the save is refused (see the next test).
            Dim f = host.StartAsOwner()
            ' A photo file is created so the copy of the Photo folder can be checked by its
            ' content.
            Directory.CreateDirectory(Path.Combine(host.Folder, "Photo"))
            File.WriteAllText(Path.Combine(host.Folder, "Photo", "PH00001_1"), "photo")
            f.tabRalvaNia.SelectedTab = f.tpgDB
            Try
                f.lstDiskDrives.SelectedItem = "/（固定ディスク）"
                ' One OK answers the confirmation and the other answers the completion message.
                host.Answer(DialogResult.OK, DialogResult.OK)
                f.btnIniSaveCurData.PerformClick()
                Dim dest = BackupFolder(host)
                ' The completion message ends the path with a backslash, even on this root.
                Assert.Contains("全データを、" & dest & "\ に保存しました。", host.Messages)
                Assert.Equal(File.ReadAllBytes(Path.Combine(host.Folder, "RalvaNia.mdb")), File.ReadAllBytes(Path.Combine(dest, "RalvaNia.mdb")))
                Assert.True(File.Exists(Path.Combine(dest, "CompeDataFiles", "小原商事-月例コンペ（サンプル）.mdb")))
                Assert.Equal("photo", File.ReadAllText(Path.Combine(dest, "Photo", "PH00001_1")))
            Finally
                ' The backup goes to the file system root, outside the host folder, so Finally
                ' removes it even when an assertion fails.
                If Directory.Exists(BackupFolder(host)) Then Directory.Delete(BackupFolder(host), True)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SaveAllDataIsRefusedOnDemoDataAndWithoutADriveAndCopiesNothingWhenCancelled()
        Using host As New AppHost
            host.Answer(DialogResult.OK)
            Dim f = host.Start()
            f.tabRalvaNia.SelectedTab = f.tpgDB
            ' A drive is selected, so the refusal shown comes from the demo data and not from a
            ' missing drive.
            f.lstDiskDrives.SelectedIndex = 0
            f.btnIniSaveCurData.PerformClick()
            Assert.Contains("サンプルデータでは実行できません。", host.Messages)
            f.Dispose()
            ' Deleting the data file lets the owner start set up its data again from the start.
            File.Delete(Path.Combine(host.Folder, "RalvaNia.mdb"))

            f = host.StartAsOwner()
            f.tabRalvaNia.SelectedTab = f.tpgDB
            ' No drive is selected on this form yet, so the click only asks for one.
            f.btnIniSaveCurData.PerformClick()
            Assert.Contains("保存先のドライブを選択してください。", host.Messages)
            f.lstDiskDrives.SelectedItem = "/（固定ディスク）"
            ' Cancelling the confirmation, which names the drive as "/:", leaves no backup folder
            ' behind.
            host.Answer(DialogResult.Cancel)
            f.btnIniSaveCurData.PerformClick()
            Assert.Contains("RalvaNia の全データを、/:ドライブに保存します。", host.Messages)
            Assert.False(Directory.Exists(BackupFolder(host)))
        End Using
    End Sub

    ' Hp1: the pages the buttons open, as the browser stand-in records them.
    Private Shared Function OpenedPages(ByVal f As frmRalvaNia, ByVal ParamArray buttons() As Button) As String()
        ' Each call gets its own log, so lines from other calls or earlier runs cannot mix in.
        Dim log = Path.Combine(Path.GetTempPath(), "xdg-open-" & Guid.NewGuid().ToString("N") & ".log")
        ' The variable is set in this process, so the programs started by the clicks inherit it.
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", log)
        f.tabRalvaNia.SelectedTab = f.tpgHelp
        Try
            For Each b In buttons
                b.PerformClick()
                ' xdg-open runs on its own; wait for its line before the next click.
                Dim n = If(File.Exists(log), File.ReadAllLines(log).Length, 0)
                ' The wait is capped at ten seconds, so a page that never opens fails on the
                ' returned lines rather than hanging.
                Dim until = Now.AddSeconds(10)
                Do While Now < until AndAlso Not (File.Exists(log) AndAlso File.ReadAllLines(log).Length > n)
                    Threading.Thread.Sleep(50)
                Loop
            Next
            ' The log then holds one line per click, in click order.
            Return File.ReadAllLines(log)
        Finally
            ' The variable is cleared so later starts in the same process write no log.
            Environment.SetEnvironmentVariable("XDG_OPEN_LOG", Nothing)
            File.Delete(log)
        End Try
    End Function

    <Fact>
    Public Sub TheHelpButtonsOpenTheManualAndTheSupportPage()
        Using host As New AppHost
            host.Answer(DialogResult.OK)
            Dim f = host.Start()
            Assert.Equal({"https://support.example/doc/manual.pdf", "https://support.example/"}, OpenedPages(f, f.btnGFHP, f.btnGFToiawase))
        End Using
    End Sub

    <Fact>
    Public Sub InCompetitionModeTheManualButtonOpensTheCompetitionManual()
        Using host As New AppHost
            ' An owner start comes first, so competition mode opens over owner data.
            host.StartAsOwner().Dispose()
            OpenCompeFormFlag = True
            host.Answer(AppHost.PickCompetition("月例会"))
            Dim f = host.Start()
            ' OpenCompeFormFlag is shared state read during Start, so it is reset at once to keep
            ' it out of later tests.
            OpenCompeFormFlag = False
            Assert.Equal({"https://support.example/doc/compe_manual.pdf"}, OpenedPages(f, f.btnGFHP))
        End Using
    End Sub

End Class
