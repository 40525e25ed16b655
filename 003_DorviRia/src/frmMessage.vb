''' <summary>
''' Shows the progress of a long operation: Show_Status opens it and Update_Status moves the bar.
''' </summary>
Public Class frmMessage

End Class
