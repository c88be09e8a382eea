''' <summary>
''' Opened by the DataAdjust key of TreeViewEvents. LoadTree adds no node with that key, so the
''' page is never shown, and it holds nothing.
''' </summary>
Public Class Frm_Calibrate_VoltCurrent

End Class
