''' <summary>
''' Only holds the nine pictures laid out in the designer part (0 = green cover, 1 to 8 = flags);
''' the form is never shown.
''' </summary>
Public Class FrmFlaggen

End Class
