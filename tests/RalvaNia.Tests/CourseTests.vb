Imports System.IO
Imports RalvaNia

' Ci1–Ci6: the course tab, driven through frmRalvaNia's controls on the data files of the build.
Public Class CourseTests

    ' The owner "Yamada" registered at the second start (S2): empty private data.
    Private Shared Function StartAsOwner(ByVal host As AppHost) As frmRalvaNia
        Dim f = host.StartAsOwner()
        ' Every test in this class works on the course tab, so that tab is selected before the
        ' form is returned.
        f.tabRalvaNia.SelectedTab = f.tpgCourse
        Return f
    End Function

    Private Shared Sub MouseUp(ByVal c As Control, Optional ByVal y As Integer = 2, Optional ByVal b As MouseButtons = MouseButtons.Left)
        ' The pointer is placed at x 2 and the given y with one click. Pick passes the top of a
        ' list row plus 2, so the release lands inside that row.
        Raise(c, "OnMouseUp", New MouseEventArgs(b, 1, 2, y, 0))
    End Sub

    ' A box by its Tag: par 0–26 and HDCP 27–53 (HoleBox), yards 0–107, score 0–17.
    Private Shared Function Box(ByVal p As Panel, ByVal tag As Integer) As TextBox
        ' First throws when no TextBox carries the tag, so a wrong tag fails the test at once.
        ' Boxes with no Tag are skipped before CInt can fail on them.
        Return p.Controls.OfType(Of TextBox).First(Function(t) t.Tag IsNot Nothing AndAlso CInt(t.Tag) = tag)
    End Function

    Private Shared Function HoleBox(ByVal f As frmRalvaNia, ByVal tag As Integer) As TextBox
        ' tag Mod 27 folds HDCP tags onto the par tags, and \ 9 picks the nine's panel. For
        ' example, tag 30 gives 3 and panel A, tag 45 gives 18 and panel C, and tag 9 gives panel
        ' B.
        Return Box({f.pnlParHdcpA, f.pnlParHdcpB, f.pnlParHdcpC}((tag Mod 27) \ 9), tag)
    End Function

    ' Types into a box; the key released is the last digit, or the key given.
    Private Shared Sub Key(ByVal t As Control, ByVal text As String, Optional ByVal k As Keys = Keys.None)
        t.Text = text
        ' Keys.D0 plus the value of the last character gives that digit's key: "70.5" ends in 5,
        ' so D5 is released. The text must not be empty, and a last character that is not a digit
        ' gives Val 0 and so D0.
        Raise(t, "OnKeyUp", New KeyEventArgs(If(k = Keys.None, Keys.D0 + Val(text.Substring(text.Length - 1)), k)))
    End Sub

    Private Shared Sub NewCourse(ByVal f As frmRalvaNia, ByVal host As AppHost, ByVal name As String, ByVal furigana As String, ByVal address As String, Optional ByVal pars As String = "", Optional ByVal homePage As String = "")
        f.btnNewCourseInfoData.PerformClick()
        f.txtClubName.Text = name
        f.txtClubFurigana.Text = furigana
        f.txtClubAddress.Text = address
        f.txtClubHomePage.Text = homePage
        ' Each character of pars is one hole's par, typed from par box 0 onward.
        ' "434534435443543534" therefore fills 18 holes, and an empty pars leaves every par box
        ' blank.
        For i = 0 To pars.Length - 1
            Key(HoleBox(f, i), pars(i))
        Next
        ' Queued before the click because the message boxes are modal. Yes answers the first box
        ' the save opens and OK the next; any further box gets AppHost's default OK.
        host.Answer(DialogResult.Yes, DialogResult.OK)
        f.btnCourseInfoUpDate.PerformClick()
    End Sub

    Private Shared Function Names(ByVal f As frmRalvaNia) As String()
        ' GetItemText returns what the list shows for each item, so the names compare as
        ' displayed.
        Return f.lstCiClubNameKensaku.Items.Cast(Of Object).Select(Function(i) f.lstCiClubNameKensaku.GetItemText(i)).ToArray
    End Function

    Private Shared Sub Pick(ByVal f As frmRalvaNia, ByVal index As Integer)
        f.lstCiClubNameKensaku.SelectedIndex = index
        ' Besides setting SelectedIndex, a mouse release is raised 2 pixels below the top of that
        ' row's rectangle, so it falls on the chosen item.
        MouseUp(f.lstCiClubNameKensaku, f.lstCiClubNameKensaku.GetItemRectangle(index).Top + 2)
    End Sub

    ' A round of 5 on each hole at the club at this place of the course picker's 50-sound list.
    Private Shared Sub PlayRound(ByVal f As frmRalvaNia, ByVal host As AppHost, ByVal index As Integer)
        f.tabRalvaNia.SelectedTab = f.tpgScore
        ' The answer is queued before the click because btnNewPlayInfoData opens frmClubNameDia
        ' modally. The action switches the dialog's list to 50-sound order, selects the row and
        ' confirms.
        host.Answer(CType(Sub(d As Form)
                              CType(d, frmClubNameDia).rbtnClubKensakuGojyuu.Checked = True
                              CType(d, frmClubNameDia).lstClubNameDiaList.SelectedIndex = index
                              CType(d, frmClubNameDia).btnClubNameKensakuOK.PerformClick()
                          End Sub, Action(Of Form)))
        f.btnNewPlayInfoData.PerformClick()
        ' The score boxes, tags 0 to 17, get 5 each; Ci1 later reads 5 back from box 17.
        For i = 0 To 17
            Key(Box(f.pnlScPt, i), "5")
        Next
        f.btnPlayDataUpdateMain.PerformClick()
    End Sub

    ' The maker's update files: two courses saved in a developer build (DevelopVer numbers them
    ' with txtNewVerNo, 5) and written by the program's export of all courses (Shift). Made before
    ' a test's own AppHost, which sets the program folder.
    Private Shared UpdateFolder As String

    Private Shared Function UpdateFiles() As String
        ' Built once per test run and kept in the shared field. The maker's folder stays on disk
        ' after its host is disposed, because AppHost.Dispose only stops its timer, disposes forms
        ' and collects garbage.
        If UpdateFolder IsNot Nothing Then Return UpdateFolder
        Using maker As New AppHost
            ' DevelopVer is shared program state. The Finally puts it back to False, so a failure
            ' here cannot leave later tests in developer-build mode.
            DevelopVer = True
            Try
                Dim f = StartAsOwner(maker)
                NewCourse(f, maker, "Alpha Golf Club", "ｱﾙﾌｧ", "神奈川県横浜市", "434534435443543534", "http://www.alpha.example/")
                ' The 70.5 rating goes into the second box of the first rating panel. The second
                ' click of the update button stores it on Alpha, and Ci6 reads it back after the
                ' update.
                Key(f.pnlRateG1C12.Controls(1), "70.5")
                f.btnCourseInfoUpDate.PerformClick()
                NewCourse(f, maker, "Beta Country Club", "ﾍﾞｰﾀ", "東京都千代田区", "", "http://www.beta.example/")
                ' Two OKs are queued for the export's message boxes. The release on the export
                ' button is made with Shift held, which the comment above ties to exporting all
                ' courses.
                maker.Answer(DialogResult.OK, DialogResult.OK)
                Hold(Keys.Shift, Sub() MouseUp(f.btnExportClubData))
            Finally
                DevelopVer = False
            End Try
            ' The export lands in GolfCourseUpdate_V5 under the maker's folder, and Ci6 shows each
            ' file name starting with V005.
            UpdateFolder = Path.Combine(maker.Folder, "GolfCourseUpdate_V5")
        End Using
        Return UpdateFolder
    End Function

    Private Shared Function StartWithUpdateFiles(ByVal host As AppHost, ByVal files As String) As frmRalvaNia
        ' Copies the cached files into this host's own GolfCourseUpdate_V5 before the start. The
        ' update works on copies, so no test can change the shared set; AnUpdateFile... adds its
        ' bad file only here.
        Dim dir = Directory.CreateDirectory(Path.Combine(host.Folder, "GolfCourseUpdate_V5")).FullName
        For Each fn In Directory.GetFiles(files)
            File.Copy(fn, Path.Combine(dir, Path.GetFileName(fn)))
        Next
        Return StartAsOwner(host)
    End Function

    ' コースデータ更新 (Ctrl: the prefecture of cmbClubKensakuKen); returns the closing message.
    Private Shared Function UpdateCourses(ByVal f As frmRalvaNia, ByVal host As AppHost, Optional ByVal ctrl As Boolean = False) As String
        ' Messages are cleared first so that Last is the closing message of this update. Last
        ' throws when the update shows no message box at all.
        host.Messages.Clear()
        host.Answer(DialogResult.OK, DialogResult.OK)
        If ctrl Then Hold(Keys.Control, Sub() MouseUp(f.btnImportAllCourse)) Else MouseUp(f.btnImportAllCourse)
        Return host.Messages.Last
    End Function

    Private Shared Function Course(ByVal f As frmRalvaNia, ByVal name As String) As DataRow
        ' The name is placed inside quotes of a DataTable filter expression, so it must not
        ' contain a single quote. FirstOrDefault gives Nothing when no course has that name, which
        ' Ci5 relies on.
        Return f.DsRalvaNia1.T_CourseInfo.Select("ClubName = '" & name & "'").FirstOrDefault
    End Function

    ''' <summary>
    ''' Two courses are added and only Beta gets a round, so the history view and the 50-sound view
    ''' differ. The test then checks next-club, template and last-card behaviour.
    ''' </summary>
    <Fact>
    Public Sub Ci1_ClubsListedByHistoryAndNameOpenGoNextServeAsTemplateAndShowTheirLastCard()
        Using host As New AppHost
            Dim f = StartAsOwner(host)
            NewCourse(f, host, "Alpha Golf Club", "ｱﾙﾌｧ", "神奈川県横浜市", "434534435443543534")
            NewCourse(f, host, "Beta Country Club", "ﾍﾞｰﾀ", "東京都千代田区")
            ' Index 1 in 50-sound order is Beta Country Club (ﾍﾞｰﾀ after ｱﾙﾌｧ), so only Beta has a
            ' round and only Beta appears in the history list.
            PlayRound(f, host, 1)
            f.tabRalvaNia.SelectedTab = f.tpgCourse
            f.rbtnClubKensakuRireki.Checked = True
            Assert.Equal({"Beta Country Club"}, Names(f))
            f.rbtnClubKensakuGojyuu.Checked = True
            Assert.Equal({"Alpha Golf Club", "Beta Country Club"}, Names(f))
            Pick(f, 0)
            ' 35 is the par sum of Alpha's first nine, 434534435: 4+3+4+5+3+4+4+3+5 = 35.
            Assert.Equal({"Alpha Golf Club", "35"}, {f.txtClubName.Text, f.txtParTotalA.Text})
            ' A release on the label moves to the next club in the list, here from Alpha to Beta.
            MouseUp(f.lblCiClubNameKensaku)
            Assert.Equal("Beta Country Club", f.txtClubName.Text)
            f.btnShowLastScore.PerformClick()
            Assert.Same(f.tpgScore, f.tabRalvaNia.SelectedTab)
            Assert.Equal({"Beta Country Club", "5"}, {f.txtScClubName.Text, Box(f.pnlScPt, 17).Text})
            f.btnReturnOrgPage.PerformClick()
            ' Picking with Shift held uses Alpha as a template: the name is left blank and the
            ' address is copied. The save below then creates a new course whose hole 1 par is
            ' Alpha's 4.
            Hold(Keys.Shift, Sub() Pick(f, 0))
            Assert.Equal({"", "神奈川県横浜市"}, {f.txtClubName.Text, f.txtClubAddress.Text})
            f.txtClubName.Text = "Alpha West"
            f.txtClubFurigana.Text = "ｱﾙﾌｧｳｪｽﾄ"
            host.Answer(DialogResult.Yes, DialogResult.OK)
            f.btnCourseInfoUpDate.PerformClick()
            ' Rows.Find looks up T_ClubPar by its primary key, here the ID of the new course row;
            ' H1 holds the par of hole 1.
            Assert.Equal(4, f.DsRalvaNia1.T_ClubPar.Rows.Find(Course(f, "Alpha West")("ID"))("H1"))
        End Using
    End Sub

    <Fact>
    Public Sub Ci2_ACourseOf27HolesAndOneGreenIsSavedAndSeenAgainAfterARestart()
        Using host As New AppHost
            Dim f = StartAsOwner(host)
            f.btnNewCourseInfoData.PerformClick()
            Raise(f.rbtn27Hall, "OnClick")
            Raise(f.rbtn1Green, "OnClick")
            f.txtClubName.Text = "Gamma Links"
            f.txtClubFurigana.Text = "ｶﾞﾝﾏ"
            f.txtClubAddress.Text = "神奈川県足柄下郡箱根町"
            For i = 0 To 26
                Key(HoleBox(f, i), "4")
            Next
            ' Once the 27th par is typed, focus has moved on to the first HDCP box, tag 27.
            Assert.Same(HoleBox(f, 27), f.ActiveControl)
            For i = 0 To 26
                ' The HDCP of each nine runs 1 to 9 through i Mod 9 + 1, and each value is entered
                ' with Enter instead of a digit key.
                Key(HoleBox(f, 27 + i), CStr(i Mod 9 + 1), Keys.Enter)
            Next
            For i = 0 To 8
                ' Yard tags 27 to 35 form the fourth block of nine in pnlYardG1 and are filled
                ' from 300 to 380 in steps of 10; box 35 (i = 8) holds 380, which is checked after
                ' the restart.
                Key(Box(f.pnlYardG1, 27 + i), CStr(300 + i * 10))
            Next
            Key(f.pnlRateG1C12.Controls(1), "70.5")
            Key(f.pnlSlpG1C12.Controls(1), "125")
            ' A Ctrl mouse-down on the tee label is expected to fill the tee names checked after
            ' the restart: Back for the first and Front2 for the fourth.
            Hold(Keys.Control, Sub() Raise(f.lblTeeName, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0)))
            host.Answer(DialogResult.Yes, DialogResult.OK)
            f.btnCourseInfoUpDate.PerformClick()
            Assert.Contains("新規のゴルフ場 「Gamma Links」 が登録されました。", host.Messages)

            ' Disposing this form and starting a new one on the same folder makes the checks below
            ' read the saved file, not the form's memory.
            f.Dispose()
            f = host.Start()
            f.tabRalvaNia.SelectedTab = f.tpgCourse
            f.rbtnClubKensakuGojyuu.Checked = True
            Pick(f, 0)
            Assert.True(f.txtClubName.Text = "Gamma Links" And f.rbtn27Hall.Checked And f.rbtn1Green.Checked)
            ' Nine holes of 4 give 36 for each nine, and the overall total is expected at 72, two
            ' nines' worth. HDCP box 53 is i = 26, so 26 Mod 9 + 1 = 9.
            Assert.Equal({"36", "36", "36", "72", "9", "380"}, {f.txtParTotalA.Text, f.txtParTotalB.Text, f.txtParTotalC.Text, f.txtParTotal.Text, HoleBox(f, 53).Text, Box(f.pnlYardG1, 35).Text})
            Assert.Equal({"70.5", "125", "Back", "Front2"}, {f.pnlRateG1C12.Controls(1).Text, f.pnlSlpG1C12.Controls(1).Text, f.txtTeeName0.Text, f.txtTeeName3.Text})
        End Using
    End Sub

    <Fact>
    Public Sub Ci3_TheClubNameGivesItsFuriganaAndThePostalCodeItsAddressFromKenAll()
        Using host As New AppHost
            ' KEN_ALL.CSV, the postal-code list held by the build, is copied in for this test
            ' only; the other tests run without it.
            File.Copy(Path.Combine(Path.GetDirectoryName(GetType(CourseTests).Assembly.Location), "../../../../../src/bin/Debug/net48/KEN_ALL.CSV"), Path.Combine(host.Folder, "KEN_ALL.CSV"))
            Dim f = StartAsOwner(host)
            f.btnNewCourseInfoData.PerformClick()
            For Each typed In {"あるふぁ", "あるふぁゴルフ", "あるふぁゴルフ倶楽部"}
                ' The name grows in three steps, each after a raised key-down as typing would give
                ' it, and the furigana expected from them is checked below.
                Raise(f.txtClubName, "OnKeyDown", New KeyEventArgs(Keys.A))
                f.txtClubName.Text = typed
            Next
            Key(f.txtClubYuubin, "2310023")
            ' Seven digits are shown back with a hyphen after the third digit, and the address is
            ' taken from the list.
            Assert.Equal({"ｱﾙﾌｧｺﾞﾙﾌ", "231-0023", "神奈川県横浜市中区山下町"}, {f.txtClubFurigana.Text, f.txtClubYuubin.Text, f.txtClubAddress.Text})
            f.txtClubAddress.Text = ""
            ' A code that is not in the list leaves the address blank and ends with the not-found
            ' message checked below.
            Key(f.txtClubYuubin, "9999999")
            Assert.Equal("", f.txtClubAddress.Text)
            Assert.Equal("一致する郵便番号が見つかりませんでした。", host.Messages.Last)
        End Using
    End Sub

    <Fact>
    Public Sub Ci4_TheJgaSearchAndTheClubsHomePageOpenThroughTheBrowser()
        ' UpdateFiles runs before this test's own AppHost is made, because it makes a host of its
        ' own, and each AppHost resets the current folder, DataDirectory and the program's shared
        ' paths.
        Dim files = UpdateFiles()
        Using host As New AppHost
            Dim log = Path.Combine(host.Folder, "xdg-open.log")
            Environment.SetEnvironmentVariable("XDG_OPEN_LOG", log)
            Dim f = StartWithUpdateFiles(host, files)
            f.btnJGA_HP.PerformClick()
            ' This press comes before the update, so per the comment below it opens the fixed page
            ' rather than a club's own page.
            f.btnCiClubHP.PerformClick()
            UpdateCourses(f, host)
            f.rbtnClubKensakuGojyuu.Checked = True
            Pick(f, 0)
            f.btnCiClubHP.PerformClick()
            f.tabRalvaNia.SelectedTab = f.tpgScore
            host.Answer(CType(Sub(d As Form)
                                  Dim dia = CType(d, frmClubNameDia)
                                  dia.rbtnClubKensakuGojyuu.Checked = True
                                  ' A right-button release on row 1 of the dialog's list is
                                  ' expected to open that club's page, Beta's. The dialog is then
                                  ' closed with its cancel button.
                                  MouseUp(dia.lstClubNameDiaList, dia.lstClubNameDiaList.GetItemRectangle(1).Top + 2, MouseButtons.Right)
                                  dia.btnCancelKensaku.PerformClick()
                              End Sub, Action(Of Form)))
            f.btnNewPlayInfoData.PerformClick()
            ' The variable is cleared right after the presses so that browser starts in later
            ' tests are not logged into this folder.
            Environment.SetEnvironmentVariable("XDG_OPEN_LOG", Nothing)
            ' Below data version 2 the button opens a fixed page; after the update the club's own.
            Dim opened As String() = {}
            ' Polls up to 100 times every 50 ms, about 5 seconds, until four lines appear, because
            ' the browser starts run apart from the test thread.
            For i = 1 To 100
                If File.Exists(log) Then opened = File.ReadAllLines(log)
                If opened.Length = 4 Then Exit For
                Threading.Thread.Sleep(50)
            Next
            ' The browser starts may end in any order.
            Array.Sort(opened, StringComparer.Ordinal)
            Assert.Equal({"http://www.alpha.example/", "http://www.beta.example/", "https://courses.example/course.php", "https://hcp.jga.or.jp/ratings/search"}, opened)
        End Using
    End Sub

    <Fact>
    Public Sub Ci5_ALockedCourseIsKeptOutOfTheUpdate()
        Dim files = UpdateFiles()
        Using host As New AppHost
            Dim f = StartWithUpdateFiles(host, files)
            NewCourse(f, host, "My Course", "ﾏｲｺｰｽ", "神奈川県横浜市")
            ' Clicking the lock box on the new course locks it, and the closing message of the
            ' update counts it as the one locked course.
            Raise(f.chkCourseDataLock, "OnClick")
            Assert.Equal("ロックされた 1 コースをを除く 1 コースのデータを更新しました。", UpdateCourses(f, host))
            ' CourseOpt8 = "Y" is where the lock is stored in the course row.
            Assert.Equal("Y", Course(f, "My Course")("CourseOpt8"))
            f.rbtnClubKensakuGojyuu.Checked = True
            Pick(f, Array.IndexOf(Names(f), "My Course"))
            ' Unlocked again, My Course is removed by the next update, because the files hold only
            ' Alpha and Beta; Alpha, which comes from the files, remains.
            Raise(f.chkCourseDataLock, "OnClick")
            UpdateCourses(f, host)
            Assert.Null(Course(f, "My Course"))
            Assert.NotNull(Course(f, "Alpha Golf Club"))
        End Using
    End Sub

    <Fact>
    Public Sub Ci6_TheUpdateTakesTheCoursesOfTheExportedFilesOfOnePrefectureOrAll()
        Dim files = UpdateFiles()
        Using host As New AppHost
            Dim f = StartWithUpdateFiles(host, files)
            ' Each export file name is V plus a three-digit version, ＃ and a running number, ＄ and
            ' the first two characters of the prefecture (神奈 from 神奈川県), then ＿ and the club name.
            Assert.Equal({"V005＃1＄神奈＿Alpha Golf Club", "V005＃2＄東京＿Beta Country Club"}, Directory.GetFiles(files).Select(Function(n) Path.GetFileName(n)).OrderBy(Function(n) n))
            f.rbtnClubKensakuKenbetu.Checked = True
            f.cmbClubKensakuKen.SelectedItem = "神奈川県"
            ' With Ctrl held, only the file of the prefecture chosen in cmbClubKensakuKen is
            ' taken, so Alpha alone is added and listed.
            Assert.Equal("合計1 コースのデータを更新しました。" & vbCrLf, UpdateCourses(f, host, True))
            Assert.Equal({"Alpha Golf Club"}, Names(f))
            f.rbtnClubKensakuGojyuu.Checked = True
            UpdateCourses(f, host)
            Assert.Equal({"Alpha Golf Club", "Beta Country Club"}, Names(f))
            ' A third update finds nothing newer to take and reports that all courses are up to
            ' date.
            Assert.Equal("全コースが更新済みです。", UpdateCourses(f, host))
            Pick(f, 0)
            ' Every value saved in the maker build comes back, including DataVer5 from the version
            ' the maker saved.
            Assert.Equal({"ｱﾙﾌｧ", "神奈川県横浜市", "http://www.alpha.example/", "35", "70.5", "DataVer5"}, {f.txtClubFurigana.Text, f.txtClubAddress.Text, f.txtClubHomePage.Text, f.txtParTotalA.Text, f.pnlRateG1C12.Controls(1).Text, f.lblCiCourseVerNo.Text})
        End Using
    End Sub

    <Fact>
    Public Sub SavingChecksNameFuriganaHomePageAndAddressAndRefusesANameInUse()
        Using host As New AppHost
            Dim f = StartAsOwner(host)
            NewCourse(f, host, "Alpha Golf Club", "ｱﾙﾌｧ", "神奈川県横浜市")
            ' b is 70 characters long. a & b.Substring(40) has 31, a & b.Substring(20) has 51 and
            ' a & b has 71, each one over the limits of 30, 50 and 70 in the messages.
            Dim a = "a", b = New String("b"c, 70)
            For Each c In {({"", a, "東京都", "", "ゴルフ場名を入力して下さい。"}), ({a & b.Substring(40), a, "東京都", "", "「ゴルフ場名」は３０字以内にして下さい。"}),
                           ({a, "", "東京都", "", "ゴルフ場名の「ﾌﾘｶﾞﾅ」を入力して下さい。"}), ({a, a & b.Substring(20), "東京都", "", "「ﾌﾘｶﾞﾅ」は５０字以内にして下さい。"}),
                           ({a, a, "東京都", a & b, "H.P(ホームページ　アドレス）は７０字以内にしてください。"}),
                           ({a, a, " ", "", "「住所」を入力して下さい。（県名だけでもよい）"}), ({a, a, "東", "", "県名を入力して下さい。"}),
                           ({"Alpha Golf Club", a, "東京都", "", "ゴルフ場名「Alpha Golf Club」 は既に登録済みです。"})}
                f.btnNewCourseInfoData.PerformClick()
                f.txtClubName.Text = c(0)
                f.txtClubFurigana.Text = c(1)
                f.txtClubAddress.Text = c(2)
                f.txtClubHomePage.Text = c(3)
                ' Only Yes is queued; each error box that follows gets AppHost's default OK.
                host.Answer(DialogResult.Yes)
                f.btnCourseInfoUpDate.PerformClick()
                Assert.StartsWith(c(4), host.Messages.Last)
                ' After every refused save the course count stays at 1, Alpha alone.
                Assert.Equal(1, f.DsRalvaNia1.T_CourseInfo.Rows.Count)
            Next
            ' A name in use is cleared from the screen; the limits themselves are allowed.
            Assert.Equal("", f.txtClubName.Text)
            ' Values exactly at the limits of 30, 50 and 70 characters are saved.
            NewCourse(f, host, b.Substring(40), b.Substring(20), "東京都", "", b)
            Assert.Equal(2, f.DsRalvaNia1.T_CourseInfo.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ParHdcpRatingAndSlopeBoxesKeepTheirLimitsAndTheArrowKeysMoveAlongThem()
        Using host As New AppHost
            Dim f = StartAsOwner(host)
            f.btnNewCourseInfoData.PerformClick()
            f.txtClubName.Text = "Draft"
            host.Messages.Clear()
            ' Pars 0 and 1 are cleared without a message box, since the messages asserted below
            ' start with the HDCP ones. 9 is kept, and a single digit moves focus to the next box.
            Key(HoleBox(f, 0), "0")
            Key(HoleBox(f, 1), "1")
            Key(HoleBox(f, 2), "9")
            Assert.Same(HoleBox(f, 3), f.ActiveControl)
            ' HDCP on 18 holes is 1–18; a value used twice is asked about, Cancel clears it.
            Key(HoleBox(f, 27), "19")
            Key(HoleBox(f, 28), "7")
            ' Cancel is queued for the duplicate question raised by the second 7. It clears box 29
            ' and leaves box 28 holding 7.
            host.Answer(DialogResult.Cancel)
            Key(HoleBox(f, 29), "7")
            ' On 27 holes each nine takes 1–9.
            Raise(f.rbtn27Hall, "OnClick")
            ' This Cancel answers the message box for 10, which is outside 1 to 9 for a nine of a
            ' 27-hole course.
            host.Answer(DialogResult.Cancel)
            Key(HoleBox(f, 45), "10")
            ' Rating 56–88 once rounded, slope under 155.
            Dim rate = f.pnlRateG1C12.Controls(0), slope = f.pnlSlpG1C12.Controls(0)
            ' 55.4 rounds to 55 and 88.6 to 89, both outside 56 to 88, and slope 155 is not under
            ' 155. Each is refused and its box cleared.
            Key(rate, "55.4")
            Key(rate, "88.6")
            Key(slope, "155")
            Assert.Equal({"HDCPの値が異常です。", "同じHDCPの値があります。", "HDCPの値が異常です。", "コースレートの値が異常です", "コースレートの値が異常です", "スロープレートの値が異常です"}, host.Messages)
            Assert.Equal({"", "", "9", "", "7", "", "", "", ""}, {0, 1, 2, 27, 28, 29, 45}.Select(Function(t) HoleBox(f, t).Text).Concat({rate.Text, slope.Text}))
            Key(rate, "72.5")
            Key(slope, "154")
            Assert.Equal({"72.5", "154"}, {rate.Text, slope.Text})
            ' Left goes back over the end of a nine.
            For Each pair In {({9, 8}), ({45, 44}), ({18, 17})}
                ' Left from tag 9, the first of the second nine, goes to 8; likewise 45 goes to 44
                ' and 18 to 17, crossing the border of each nine.
                HoleBox(f, pair(0)).Select()
                Raise(HoleBox(f, pair(0)), "OnKeyUp", New KeyEventArgs(Keys.Left))
                Assert.Same(HoleBox(f, pair(1)), f.ActiveControl)
            Next
            ' キャンセル clears the screen.
            host.Answer(DialogResult.Yes)
            MouseUp(f.btnCourseInfoInputCancel)
            Assert.Equal({"", "", ""}, {f.txtClubName.Text, HoleBox(f, 2).Text, rate.Text})
        End Using
    End Sub

    <Fact>
    Public Sub ThePrefectureListShowsTheClubsWhoseAddressStartsWithItAndOthersUnderその他()
        Using host As New AppHost
            Dim f = StartAsOwner(host)
            NewCourse(f, host, "Alpha Golf Club", "ｱﾙﾌｧ", "神奈川県横浜市")
            NewCourse(f, host, "Beta Country Club", "ﾍﾞｰﾀ", "東京都千代田区")
            host.Messages.Clear()
            NewCourse(f, host, "Kona Country Club", "ｺﾅ", "Hawaii")
            ' A non-Japanese address still saves, but the save shows an extra notice as its second
            ' message box.
            Assert.Equal("国内の都道府県名でないため、「県名」での検索は「その他」に分類されます。", host.Messages(1))
            ' A blank prefecture slot of the settings tab is offered as その他.
            f.tabRalvaNia.SelectedTab = f.tpgInit
            ' The settings page is entered and prefecture slot 9 is blanked; the list below then
            ' expects その他 among its choices.
            Raise(f.pnlInitPage, "OnEnter")
            f.txtIniKenmei9.Text = ""
            host.Answer(DialogResult.OK)
            f.tabRalvaNia.SelectedTab = f.tpgCourse
            f.rbtnClubKensakuKenbetu.Checked = True
            For Each c In {({"東京都", "Beta Country Club"}), ({"神奈川県", "Alpha Golf Club"}), ({"その他", "Kona Country Club"})}
                f.cmbClubKensakuKen.SelectedItem = c(0)
                ' Choosing a prefecture both lists its clubs and shows that single club in the
                ' name box.
                Assert.Equal({c(1), c(1)}, Names(f).Concat({f.txtClubName.Text}))
            Next
            f.cmbClubKensakuKen.SelectedItem = "北海道"
            ' No saved club has a Hokkaido address, so the list is empty.
            Assert.Empty(Names(f))
        End Using
    End Sub

    <Fact>
    Public Sub LeavingTheTabSavesTheCourseARenameCarriesIntoItsCardsAndAFailedSaveIsTold()
        Using host As New AppHost
            Dim f = StartAsOwner(host)
            NewCourse(f, host, "Beta Country Club", "ﾍﾞｰﾀ", "東京都千代田区")
            PlayRound(f, host, 0)
            f.tabRalvaNia.SelectedTab = f.tpgCourse
            f.rbtnClubKensakuGojyuu.Checked = True
            host.Answer(DialogResult.OK)
            MouseUp(f.txtClubName)
            f.txtClubName.Text = "Beta CC"
            host.Answer(DialogResult.No)                 ' 入力取消, then No: the edit is kept
            MouseUp(f.btnCourseInfoInputCancel)
            ' Yes and OK answer the save that leaving the tab triggers; the rename then reaches
            ' the round's card in T_PlayInfo.
            host.Answer(DialogResult.Yes, DialogResult.OK)
            f.tabRalvaNia.SelectedTab = f.tpgScore
            Assert.Contains("「Beta Country Club」 は、「Beta CC」 にゴルフ場名が変更されました。", host.Messages)
            Assert.Equal("Beta CC", f.DsRalvaNia1.T_PlayInfo.Rows(0)("ClubName"))
            f.tabRalvaNia.SelectedTab = f.tpgCourse
            ' With the name blanked, leaving the tab fails the save, and two messages say so: the
            ' missing name, then that the entry was not saved.
            f.txtClubName.Text = ""
            MouseUp(f.txtClubName)
            host.Messages.Clear()
            f.tabRalvaNia.SelectedTab = f.tpgScore
            Assert.Equal({"ゴルフ場名を入力して下さい。", "画面で入力中のデータは正常に登録されませんでした。"}, host.Messages.Take(2))
        End Using
    End Sub

    <Fact>
    Public Sub AnUpdateFileNotInTheFormatStopsTheUpdateAndTheDataIsRestored()
        Dim files = UpdateFiles()
        Using host As New AppHost
            Dim f = StartWithUpdateFiles(host, files)
            ' A file that is not in the export format, placed in this host's update folder, stops
            ' the whole update.
            File.WriteAllText(Path.Combine(host.Folder, "GolfCourseUpdate_V5", "notes.txt"), "x")
            UpdateCourses(f, host)
            Assert.Contains("「notes.txt」のデータが異常なため、ゴルフ場データの更新を中止します。", host.Messages)
            f.Dispose()
            ' A fresh start on the same folder finds no course at all, so nothing from the update
            ' files was kept.
            Assert.Equal(0, host.Start().DsRalvaNia1.T_CourseInfo.Rows.Count)
        End Using
    End Sub

End Class
