' Loads the question list from fragen.qui into Form1.LstAlleFragen, one line per question, and
' closes Form1 if the file is missing or cannot be read.
Imports System.IO

Module ModTextDateiEinlesen
    Dim strDateiname As String = "fragen.qui"

    Public Sub LeseDatenAusDatei()
        '---------------------------
        Dim str As String
        ' Exit Sub keeps the read from running after the form has been asked to close.
        If File.Exists(strDateiname) = False Then FehlerHinweis() : Exit Sub
        Try
            Dim fstr As New FileStream(strDateiname, FileMode.Open, FileAccess.Read)
            Dim strr As New StreamReader(fstr)
            ' Peek gives -1 at the end of the stream, which equals True, so every line is read.
            Do Until strr.Peek = True
                str = strr.ReadLine
                Form1.LstAlleFragen.Items.Add(str)
            Loop
            strr.Close()
        Catch exp As Exception
            FehlerHinweis()
        End Try
        '---------------------------
    End Sub

    '----------------------------------
    Private Sub FehlerHinweis()
        '----------------------------------
        MessageBox.Show("Die für das Spiel erforderliche Datei" & vbNewLine & strDateiname & " wurde nicht gefunden!", "Quiz", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Form1.Close()
    End Sub
End Module
