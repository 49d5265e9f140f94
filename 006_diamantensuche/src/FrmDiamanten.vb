''' <summary>
''' Declares the form class FrmDiamanten, whose body here is empty.
''' </summary>
Public Class FrmDiamanten

End Class
