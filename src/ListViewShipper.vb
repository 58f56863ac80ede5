''' <summary>
''' The title bar, print-quote menu and read-only grid are built in the designer part.
''' </summary>
Public Class ListViewShipper

End Class
