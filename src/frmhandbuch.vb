''' <summary>
''' A form with no handlers of its own; starting level 1 shows it on top as the manual listing the
''' codes.
''' </summary>
Public Class frmhandbuch
End Class
