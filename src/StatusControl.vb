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
End Class
