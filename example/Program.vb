''' <summary>
''' Builds a form with two status controls, the second placed directly below the first by setting
''' its Top to the first's Bottom, then shows one item as text and one on a bar before running the
''' form.
''' </summary>
Module Program
    Sub Main()
        Dim form As New Form With {.Text = "WM2NetStatus example", .AutoSize = True}
        Dim text As New StatusControl()
        Dim bar As New StatusControl With {.Top = text.Bottom}
        form.Controls.AddRange({text, bar})
        text.ShowItem(New StatusItem With {.Label = "Connection", .Value = "Online"})
        bar.ShowItem(New StatusItem With {.Label = "Signal", .Value = "73"}, True)
        Application.Run(form)
    End Sub
End Module
