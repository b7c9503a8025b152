Imports System.Reflection

''' <summary>
''' The user's mouse and keys on the program's controls, raised as Mono's own input raises them.
''' </summary>
Public Module UserInput

    ' A control's protected On... method (OnClick, OnMouseUp, ...) raises the event; queued work then runs.
    Public Sub Raise(ByVal c As Control, ByVal name As String, Optional ByVal e As EventArgs = Nothing)
        GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {If(e, EventArgs.Empty)})
        Application.DoEvents()
    End Sub

    ' A click on a grid cell: the mouse goes down and up in it.
    Public Sub ClickCell(ByVal g As DataGrid, ByVal row As Integer, Optional ByVal col As Integer = 0, Optional ByVal button As MouseButtons = MouseButtons.Left)
        Dim r = g.GetCellBounds(row, col)
        Dim e As New MouseEventArgs(button, 1, r.Left + 3, r.Top + r.Height \ 2, 0)
        Raise(g, "OnMouseDown", e)
        Raise(g, "OnMouseUp", e)
    End Sub

    ' Holds Shift or Ctrl down in Mono's X11 keyboard state while act runs.
    Public Sub Hold(ByVal k As Keys, ByVal act As Action)
        Dim kb = GetType(Form).Assembly.GetType("System.Windows.Forms.XplatUIX11").GetField("Keyboard", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Dim state = CType(kb.GetType.GetField("key_state_table", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(kb), Byte())
        Dim vk = If(k = Keys.Shift, &H10, &H11)
        state(vk) = &H80
        Try
            act()
        Finally
            state(vk) = 0
        End Try
    End Sub

    Public Function AllControls(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

End Module
