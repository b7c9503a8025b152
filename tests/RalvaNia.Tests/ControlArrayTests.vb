Imports RalvaNia

Public Class ControlArrayTests

    <Fact>
    Public Sub TextBoxArrayAddsToPanelAndRemovesTheLast()
        Dim host As New Panel
        Dim boxes As New TextBoxArrayOnPanel(host)
        ' Removing from an empty array must be a no-op: the count stays 0 and nothing throws.
        boxes.Remove()
        Assert.Equal(0, boxes.Count)
        boxes.AddNewTextBox()
        boxes.AddNewTextBox()
        Dim first As TextBox = boxes(0)
        Assert.Equal(2, host.Controls.Count)
        boxes.Remove()
        Assert.Equal(1, boxes.Count)
        Assert.Equal(1, host.Controls.Count)
        ' Remove takes the last added box off the panel as well, so the first box is what remains
        ' at index 0.
        Assert.Same(first, host.Controls(0))
    End Sub

    <Fact>
    Public Sub CheckBoxArrayAddsToPanelAndRemovesTheLast()
        Dim host As New Panel
        Dim boxes As New CheckBoxArrayOnPanel(host)
        boxes.Remove()
        ' The same empty-remove check as for text boxes, here made through the panel's control
        ' count.
        Assert.Equal(0, host.Controls.Count)
        boxes.AddNewCheckBox()
        boxes.AddNewCheckBox()
        Dim first As CheckBox = boxes(0)
        boxes.Remove()
        Assert.Equal(1, boxes.Count)
        Assert.Equal(1, host.Controls.Count)
        Assert.Same(first, host.Controls(0))
    End Sub

End Class
