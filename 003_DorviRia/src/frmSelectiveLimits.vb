''' <summary>
''' The code limits of a selective report line: each box checked limits the line to the codes
''' from its first text box to its second.
''' </summary>
Public Class frmSelectiveLimits

End Class
