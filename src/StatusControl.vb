Imports System.Windows.Forms

''' <summary>
''' Both properties stay Nothing until assigned.
''' </summary>
Public Class StatusItem
    Property Label As String
    Property Value As String
End Class

''' <summary>
''' The designer half places a hidden progress bar over the value box.
''' </summary>
Public Class StatusControl
    ''' <summary>
    ''' Shows item.Label, and item.Value in the value box or, with asBar, on the progress bar in its place.
    ''' </summary>
    Public Sub ShowItem(item As StatusItem, Optional asBar As Boolean = False)
        statusVar.Text = item.Label
        If asBar Then statusValueBar.Value = item.Value Else statusValue.Text = item.Value
        statusValueBar.Visible = asBar
        statusValue.Visible = Not asBar
    End Sub
End Class
