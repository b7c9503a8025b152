' Mirrors a list of checkboxes onto one host panel: each new box joins both, and removal works
' from the newest end.
Option Compare Text
Public Class CheckBoxArrayOnPanel
    Inherits CollectionBase

    Private ReadOnly HostPanel As Panel

    Public Sub AddNewCheckBox()

        Dim newCheckBox As New CheckBox
        List.Add(newCheckBox)
        HostPanel.Controls.Add(newCheckBox)

    End Sub

    Sub New(ByVal host As Panel)
        HostPanel = host
    End Sub

    Default Public ReadOnly Property Item(ByVal Index As Integer) As CheckBox
        Get
            Return CType(List.Item(Index), CheckBox)
        End Get
    End Property

    Public Sub Remove()
        If Me.Count > 0 Then
            ' Panel removal comes first, while Me(Count - 1) still indexes the last box; an empty
            ' list is left untouched.
            HostPanel.Controls.Remove(Me(Count - 1))
            List.RemoveAt(Count - 1)
        End If
    End Sub

End Class
