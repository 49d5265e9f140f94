''' <summary>
''' Prepares the catalogue folder, loads the default question file and switches the answer boxes
''' into edit mode. The folder path it builds in strPfadMitOrdner is shared with the open and save
''' dialogs in ModDialogeQuiz.
''' </summary>
Module ModQuizEdit

    ''' <summary>
    ''' Only ProbeExistiertOrdner assigns this field.
    ''' </summary>
    Public strPfadMitOrdner As String

    Public Sub ProbeExistiertOrdner()
        ' Ordner zum Speichern der Frage-Kataloge festlegen
        Dim strPfadEXE As String, strPfadLW As String
        strPfadEXE = strApplicationPath
        ' For a program started from C:\Apps\Quiz, the first character is "C", which gives
        ' "C:\quizkataloge".
        strPfadLW = Left(strPfadEXE, 1) + ":\"
        strPfadMitOrdner = strPfadLW + "quizkataloge"

        If Not System.IO.Directory.Exists(strPfadMitOrdner) Then
            '.. ordner anlegen, wenn noch nicht vorhanden
            System.IO.Directory.CreateDirectory(strPfadMitOrdner)
        End If
    End Sub

    Public Sub LeseDatenAusDatei()
        Dim strPfadDateiMitVollemNamen As String, streamReader As IO.StreamReader = Nothing, strLine As String
        ' Reads from the program folder, not the catalogue folder, and replaces the list.
        strPfadDateiMitVollemNamen = IO.Path.Combine(strApplicationPath, "fragen.qui")

        Try
            Dim stream As New IO.FileStream(strPfadDateiMitVollemNamen, IO.FileMode.Open, IO.FileAccess.Read)
            streamReader = New IO.StreamReader(stream)
            ' The list is cleared only after the file has opened, so a missing file leaves the
            ' current entries in place.
            Form1.LstAlleFragen.Items.Clear()

            Do Until streamReader.Peek() = -1
                strLine = streamReader.ReadLine()
                Form1.LstAlleFragen.Items.Add(strLine)
            Loop
        Catch ex As Exception
            MessageBox.Show("Fehler beim Lesen der Datei", "Quiz-Editor")
        Finally
            ' streamReader stays Nothing when opening the file fails, so this check is needed.
            If streamReader IsNot Nothing Then streamReader.Close()
        End Try
    End Sub

    Public Sub BearbeitenAktivieren()
        ' Only indexes 0 to 4, TxtA0 to TxtA4, are reset and enabled here, and TxtA5 stays as
        ' IniArray left it.
        For nr As Integer = 0 To 4
            Antworten(nr).Text = ""
            Antworten(nr).BackColor = Color.LightGreen
            Antworten(nr).Enabled = True
        Next
        Form1.LblInfo.Text = "Beginnen Sie mit der Eingabe der Frage" & vbCrLf & "und der vier möglichen Antworten."

    End Sub


End Module
