Module ModDateiZugriff

#Region "strDaten"
    ''' <summary>
    ''' This is set by LeseDatenBesterSpieler and must be set before any file is written.
    ''' </summary>
    Public strDateiBeste As String
#End Region

    Sub ErzeugeNeueDateiBesteSpieler()

        'Diese Prozedure wird genutzt, wenn im Programm die Datei mit den
        'Punktedaten der bisher besten Spieler zerschossen ist oder (nach Löschvorgang eines anderen
        'Programmes oder versehentlich) nicht mehr vorhanden ist.

        'Array beeinhaltet immer 2 x 5 Einträge 
        Dim strStandardDaten(0 To 9) As String
        '1. 5 Namenswerte                        2. 5 Punktewerte
        strStandardDaten(0) = "Mia" : strStandardDaten(1) = "Zenvobex" : strStandardDaten(2) = "Lea" : strStandardDaten(3) = "Jonas" : strStandardDaten(4) = "Finn"
        ' The scores are in descending order, so the last line is the lowest and serves as the
        ' threshold for new entries.
        strStandardDaten(5) = "400" : strStandardDaten(6) = "350" : strStandardDaten(7) = "300" : strStandardDaten(8) = "200" : strStandardDaten(9) = "100"

        'Initialisierungsdaten in die Datei schreiben
        Try

            ' FileMode.Create replaces any existing file. FileShare.None blocks other access while
            ' writing.
            Dim objFilestreamNeu As New System.IO.FileStream(strDateiBeste, IO.FileMode.Create, IO.FileAccess.Write, IO.FileShare.None)
            Dim objTextfileNeu As New System.IO.StreamWriter(objFilestreamNeu)

            Dim intZaehler As Integer
            For intZaehler = 0 To 9
                objTextfileNeu.WriteLine(strStandardDaten(intZaehler))
            Next

            objTextfileNeu.Close()
            Exit Sub

        Catch exp As Exception
            MessageBox.Show(exp.Message)
            Exit Sub
        End Try

    End Sub

End Module
