''' <summary>
''' Form whose twelve picture boxes supply the images ModPuzzle copies onto Form1's six boxes.
''' </summary>
Public Class FrmPuzzle

End Class
