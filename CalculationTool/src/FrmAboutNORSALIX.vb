''' <summary>
''' Tells about the partner named below the logo.
''' </summary>
Public Class FrmAboutNORSALIX
End Class
