''' <summary>
''' Declares the info form, with no code of its own.
''' </summary>
Public Class FrmInfo

End Class
