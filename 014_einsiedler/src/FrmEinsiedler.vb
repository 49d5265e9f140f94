''' <summary>
''' Never shown: holds the five pictures the board draws with (peg, target, empty hole, chosen
''' peg, peg that cannot jump), read by IniArrays in this order.
''' </summary>
Public Class FrmEinsiedler

End Class
