''' <summary>
''' Lists the fixation tools it is handed; the caller takes the current item once it closes.
''' </summary>
Public Class FrmAvailableFixationTools
End Class
