' A ListView that paints through an off-screen buffer to reduce flicker.
Imports System.Windows.Forms

Public Class classListView : Inherits ListView

    Public Sub New()
        MyBase.New()
        MyBase.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
    End Sub

End Class
