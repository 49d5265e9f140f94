''' <summary>
''' Declares FrmWuerfel with an empty body: no fields, methods or event handlers.
''' </summary>
Public Class FrmWuerfel

End Class
