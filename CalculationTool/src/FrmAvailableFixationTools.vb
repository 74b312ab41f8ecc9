''' <summary>
''' Lists the fixation tools it is handed; the caller takes the current item when the button
''' closes it.
''' </summary>
Public Class FrmAvailableFixationTools
End Class
