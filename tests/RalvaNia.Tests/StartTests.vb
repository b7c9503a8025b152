Imports System.IO
Imports RalvaNia

' S1–S5: start, owner, competition mode, end and window layout, through frmRalvaNia's Load.
Public Class StartTests

    Private Shared Function MainMemberName(ByVal f As frmRalvaNia) As String
        ' The main member is the T_Meibo row with MainUser set; (0) needs at least one such row.
        Return CStr(f.DsRalvaNia1.T_Meibo.Select("MainUser = True")(0)("Name"))
    End Function

    <Fact>
    Public Sub FirstStartInstallsTheDemoData()
        Using host As New AppHost
            host.Answer(DialogResult.OK)
            Dim f = host.Start()
            ' UserDataMode is 1 on demo data, 2 on owner data and 3 in competition mode, as these
            ' tests check.
            Assert.Equal(1, UserDataMode)
            Assert.True(File.Exists(Path.Combine(host.Folder, "RalvaNia.mdb")))
            Assert.Contains("＜小原庄助＞", f.Text)
            Assert.Contains("デモ用のサンプルデータ", Assert.Single(host.Messages))
            ' The demo rounds are listed and the newest one is on the card.
            Assert.Equal(10, f.dvPlayInfo.Count)
            Assert.Equal(CStr(f.dvPlayInfo(0)("ClubName")), f.txtScClubName.Text)
        End Using
    End Sub

    ' The owner "Yamada" registered at the second start, on the demo data of the first.
    Private Shared Function StartAsOwner(ByVal host As AppHost) As frmRalvaNia
        ' Copying the sample file acts as the data left by a first start; File.Copy without
        ' overwrite throws if RalvaNia.mdb already exists, so this needs a fresh host folder.
        File.Copy(Path.Combine(host.Folder, "SampleRalvaNia.mdb"), Path.Combine(host.Folder, "RalvaNia.mdb"))
        Dim nameDialog As Action(Of Form) =
            Sub(d)
                Dim dia = CType(d, frmUserNameDia)
                dia.btnUserNameGo.PerformClick()          ' empty name: refused
                dia.txtMunInput1.Text = "Yamada"
                dia.txtMunInput2.Text = "ﾔﾏﾀﾞ"
                dia.btnUserNameGo.PerformClick()
            End Sub
        ' The answers are used in order: Yes, then the name dialog action, then two OKs; the
        ' refusal raised by the empty-name click inside the action is shown while the action runs.
        host.Answer(DialogResult.Yes, nameDialog, DialogResult.OK, DialogResult.OK)
        Return host.Start()
    End Function

    <Fact>
    Public Sub TheOwnerIsRegisteredAtTheNextStartAndAnEmptyNameIsRefused()
        Using host As New AppHost
            Dim f = StartAsOwner(host)
            Assert.Contains(host.Messages, Function(m) m.Contains("ユーザー名を入力して下さい"))
            Assert.Equal(2, UserDataMode)
            Assert.Equal("Yamada", MainMemberName(f))
            Assert.Contains("Yamada", f.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CompetitionModeOpensANewCompetitionAndAStartWithoutCGoesBack()
        Using host As New AppHost
            StartAsOwner(host).Dispose()
            OpenCompeFormFlag = True
            host.Answer(AppHost.PickCompetition("月例会"))
            Dim f = host.Start()
            Assert.Equal(3, UserDataMode)
            Assert.Equal("[COMPE]", MainMemberName(f))
            ' Competition mode creates the chosen competition's file next to the sample
            ' competition file.
            Assert.True(File.Exists(Path.Combine(host.Folder, "CompeDataFiles", "月例会.mdb")))
            Assert.True(File.Exists(Path.Combine(host.Folder, "CompeDataFiles", "小原商事-月例コンペ（サンプル）.mdb")))
            Assert.Contains("月例会", f.Text)
            f.Dispose()

            OpenCompeFormFlag = False
            ' Without the flag, the next start goes back to the owner's data and main member.
            Dim g = host.Start()
            Assert.Equal(2, UserDataMode)
            Assert.Equal("Yamada", MainMemberName(g))
        End Using
    End Sub

    <Fact>
    Public Sub EndingKeepsABackupAndClosingTheWindowAsksFirst()
        Using host As New AppHost
            host.Answer(DialogResult.OK)
            Dim f = host.Start()
            ' Cancel answers the question that Close raises; the form stays open, and the message
            ' points to the end tab.
            host.Answer(DialogResult.Cancel)
            f.Close()
            Assert.False(f.IsDisposed)
            Assert.Contains(host.Messages, Function(m) m.Contains("タブの「終了」ボタンで終了して下さい"))
            f.tabRalvaNia.SelectedTab = f.tpgEnd
            f.btnSaveAndEnd.PerformClick()
            Application.DoEvents()
            ' The end button hides the form and leaves exactly one end-time backup in TmpBkUpFile.
            Assert.False(f.Visible)
            Assert.Single(Directory.GetFiles(Path.Combine(host.Folder, "TmpBkUpFile"), "終了時データ_*"))
        End Using
    End Sub

    <Fact>
    Public Sub TabsSetTheWindowAndThePageMovesRightAndBack()
        Using host As New AppHost
            host.Answer(DialogResult.OK)
            Dim f = host.Start()
            f.btnMovePageRight.PerformClick()
            ' Each right step shifts the page 100 pixels left, and a left step shifts it back.
            Assert.Equal(-100, f.pnlScorePage.Left)
            f.btnMovePageLeft.PerformClick()
            Assert.Equal(0, f.pnlScorePage.Left)
            f.tabRalvaNia.SelectedTab = f.tpgMeibo
            ' The member tab widens the window to 1050, limited to the work area to the right of
            ' the form's left edge.
            Assert.Equal(Math.Min(1050, Screen.PrimaryScreen.WorkingArea.Width - f.Left), f.Width)
            f.tabRalvaNia.SelectedTab = f.tpgCourse
            f.btnMovePageRight.PerformClick()
            Assert.Equal(-100, f.pnlCourcePage.Left)
        End Using
    End Sub

    <Fact>
    Public Sub PagingUpDownAndRightLeftGivesTheScoreListItsSizeBack()
        Using host As New AppHost
            host.Answer(DialogResult.OK)
            Dim f = host.Start()
            Dim sizes = Function() {f.pnlScorePage.Size, f.pnlScDgrdCtrl.Size, f.dgrdPlayName.Size}
            Dim before = sizes()
            ' After two downs, two ups, two rights and three lefts, the extra left starts at the
            ' origin, and the page must stay at 0.
            For Each b In {f.btnMovePageDown, f.btnMovePageDown, f.btnMovePageUp, f.btnMovePageUp, f.btnMovePageRight, f.btnMovePageRight, f.btnMovePageLeft, f.btnMovePageLeft, f.btnMovePageLeft}
                b.PerformClick()
            Next
            Assert.Equal(Drawing.Point.Empty, f.pnlScorePage.Location)
            Assert.Equal(before, sizes())
        End Using
    End Sub

End Class
