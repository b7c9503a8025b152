Imports System.IO
Imports RalvaNia

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs frmRalvaNia in a program folder of its own, as the start-up does, and answers its
''' message boxes and dialogs in order.
''' </summary>
Public Class AppHost
    Implements IDisposable

    Public ReadOnly Folder As String
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly Answers As New Queue(Of Object)
    Private ReadOnly Seen As New List(Of Form)
    Private WithEvents Ticker As New Timer With {.Interval = 50}

    ''' <summary>A new program folder holding the data files of the build.</summary>
    Public Sub New(Optional ByVal args As String = "")
        Folder = Path.Combine(Path.GetTempPath(), "RalvaNiaTest_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        Dim BuildDir As String = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(GetType(AppHost).Assembly.Location), "../../../../../src/bin/Debug/net48"))
        For Each f As String In Directory.GetFiles(BuildDir, "*.mdb")
            File.Copy(f, Path.Combine(Folder, Path.GetFileName(f)))
        Next
        Directory.SetCurrentDirectory(Folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        RalvaNiaStartUpPath = Folder
        CompeDirPath = Folder & "\CompeDataFiles\"
        OutputStylePath = Folder & "\OutputStyle\"
        OpenCompeFormFlag = (args = "c")
        UserDataMode = 0
        OldCurCompeName = "" : NewCompeInputStr = ""
    End Sub

    ''' <summary>Queues answers: a DialogResult for a message box, or an Action(Of Form) for a dialog.</summary>
    Public Sub Answer(ByVal ParamArray items() As Object)
        For Each i As Object In items
            Answers.Enqueue(i)
        Next
        Ticker.Start()
    End Sub

    ' The topmost modal form gets the next answer. A dialog's action runs after this tick, so
    ' that the message boxes it opens are answered by later ticks.
    Private Sub Ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ticker.Tick
        Dim f As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(x) x.Modal AndAlso x.Visible)
        If f Is Nothing Then Exit Sub
        If Not Seen.Contains(f) Then Seen.Add(f)
        If f.GetType.FullName.Contains("MessageBox") Then
            Messages.Add(GetText(f))
            f.DialogResult = If(Answers.Count > 0 AndAlso TypeOf Answers.Peek Is DialogResult, CType(Answers.Dequeue, DialogResult), DialogResult.OK)
        ElseIf Answers.Count > 0 AndAlso TypeOf Answers.Peek Is Action(Of Form) Then
            f.BeginInvoke(CType(Answers.Dequeue, Action(Of Form)), f)
        End If
    End Sub

    ' Mono draws the message box text itself and keeps it in a private field.
    Private Shared Function GetText(ByVal f As Form) As String
        Dim fi = f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(fi Is Nothing, "", CStr(fi.GetValue(f)))
    End Function

    ''' <summary>Builds and shows the main form; its Load runs the start-up.</summary>
    Public Function Start() As frmRalvaNia
        Dim f As New frmRalvaNia
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    '''<summary>The owner "Yamada" registered at the second start, on the demo data of the first.</summary>
    Public Function StartAsOwner() As frmRalvaNia
        File.Copy(Path.Combine(Folder, "SampleRalvaNia.mdb"), Path.Combine(Folder, "RalvaNia.mdb"))
        Answer(DialogResult.Yes, New Action(Of Form)(Sub(d)
                                                        Dim dia = CType(d, frmUserNameDia)
                                                        dia.txtMunInput1.Text = "Yamada"
                                                        dia.txtMunInput2.Text = "ﾔﾏﾀﾞ"
                                                        dia.btnUserNameGo.PerformClick()
                                                    End Sub), DialogResult.OK)
        Return Start()
    End Function

    '''<summary>The answer to frmCompeName: the competition of this name, opened or made.</summary>
    Public Shared Function PickCompetition(ByVal name As String) As Action(Of Form)
        Return Sub(d)
                   CType(d, frmCompeName).txtNewCompeName.Text = name
                   CType(d, frmCompeName).btnEndCompeSelect.PerformClick()
               End Sub
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Stop()
        ' Closed dialogs are disposed here: Mono's finalizer of a form with an owner fails.
        For Each f As Form In Application.OpenForms.Cast(Of Form).Concat(Seen).ToList
            f.Dispose()
        Next
        ' Mono's finalizers of fonts and drawings may not run beside the next test's drawing.
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub
End Class
