''' <summary>
''' An empty form class that adds no code of its own.
''' </summary>
Public Class FrmBilder

End Class
