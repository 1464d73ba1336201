''' <summary>
''' The shared report window: the main window and the lookup tables put a report in its viewer and
''' show it.
''' </summary>
Public Class frmafdrukform

End Class
