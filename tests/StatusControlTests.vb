''' <summary>
''' Tests ShowItem by reading the control's child controls, looked up by the names statusVar,
''' statusValue and statusValueBar. Shown adds a fresh control to a form and shows that form,
''' because in Windows Forms a control's Visible reads false until its parent is displayed. The
''' first test expects an item without a Value to give empty text, with the text box visible and the
''' bar hidden. The second expects True to put the number on the bar and hide the text box, and a
''' later text call to swap them back.
''' </summary>
Public Class StatusControlTests
    Private Shared Function Shown() As StatusControl
        Dim form As New Form()
        Dim control As New StatusControl()
        form.Controls.Add(control)
        form.Show()
        Return control
    End Function

    <Fact>
    Public Sub ShowsItemAsText()
        Dim control = Shown()
        control.ShowItem(New StatusItem With {.Label = "Signal", .Value = "-70 dBm"})
        Assert.Equal("Signal", control.Controls("statusVar").Text)
        Assert.Equal("-70 dBm", control.Controls("statusValue").Text)
        control.ShowItem(New StatusItem With {.Label = "Signal"})
        Assert.Equal("", control.Controls("statusValue").Text)
        Assert.True(control.Controls("statusValue").Visible)
        Assert.False(control.Controls("statusValueBar").Visible)
    End Sub

    <Fact>
    Public Sub ShowsItemOnBarAndBackInBox()
        Dim control = Shown()
        control.ShowItem(New StatusItem With {.Label = "Load", .Value = "42"}, True)
        Dim bar = CType(control.Controls("statusValueBar"), ProgressBar)
        Assert.Equal(42, bar.Value)
        Assert.True(bar.Visible)
        Assert.False(control.Controls("statusValue").Visible)
        control.ShowItem(New StatusItem With {.Label = "Load", .Value = "idle"})
        Assert.Equal("idle", control.Controls("statusValue").Text)
        Assert.True(control.Controls("statusValue").Visible)
        Assert.False(bar.Visible)
    End Sub
End Class
