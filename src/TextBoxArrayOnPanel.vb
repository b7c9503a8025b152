Option Compare Text
''' <summary>
''' Mirrors a list of text boxes onto one host panel: each new box is added to both, and removal
''' takes the newest first.
''' </summary>
Public Class TextBoxArrayOnPanel
    Inherits CollectionBase

    Private ReadOnly HostPanel As Panel

    Public Sub AddNewTextBox()

        Dim newTextBox As New TextBox
        List.Add(newTextBox)
        HostPanel.Controls.Add(newTextBox)

    End Sub

    Sub New(ByVal host As Panel)
        HostPanel = host
    End Sub

    Default Public ReadOnly Property Item(ByVal Index As Integer) As TextBox
        Get
            Return CType(List.Item(Index),TextBox)
        End Get
    End Property

    Public Sub Remove()
        If Me.Count > 0 Then
            ' The box leaves the panel before the list, so Me(Count - 1) still finds it; with no
            ' boxes nothing happens.
            HostPanel.Controls.Remove(Me(Count - 1))
            List.RemoveAt(Count - 1)
        End If
    End Sub

End Class
