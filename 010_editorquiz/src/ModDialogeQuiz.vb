''' <summary>
''' Loads and saves a quiz catalogue, a plain text file with one list entry per line, to and from
''' Form1's LstAlleFragen. IniArray stores Form1's answer text boxes and radio buttons in two
''' index-ordered lists, which ModQuizEdit later reads by position. Choosing a file in the open
''' dialog passes its path to LeseDatenAusKatalog, which replaces the list contents line by line.
''' The save dialog writes every list item back as one line. Both dialogs start in strPfadMitOrdner,
''' so ProbeExistiertOrdner has to run before either dialog opens.
''' </summary>
Module ModDialogeQuiz

    ''' <summary>
    ''' Position matters here: index 0 to 5 holds TxtA0 to TxtA5, and BearbeitenAktivieren uses
    ''' those indexes, so IniArray has to run before it.
    ''' </summary>
    Public Antworten As New ArrayList()
    Public Auswahl As New ArrayList()

    ''' <summary>
    ''' ModQuizEdit uses this path to find the drive letter for the catalogue folder and to locate
    ''' fragen.qui.
    ''' </summary>
    Public strApplicationPath As String = Application.StartupPath

    ''' <summary>
    ''' Add never clears the lists, so each further call appends another set of the same controls
    ''' after the first six and five entries.
    ''' </summary>
    Public Sub IniArray()
        ' Label Elemente hinzufügen
        With Form1
            Antworten.Add(.TxtA0)
            Antworten.Add(.TxtA1)
            Antworten.Add(.TxtA2)
            Antworten.Add(.TxtA3)
            Antworten.Add(.TxtA4)
            Antworten.Add(.TxtA5)
            ' Radiobuttons hinzufügen
            Auswahl.Add(.RadioButton0)
            Auswahl.Add(.RadioButton1)
            Auswahl.Add(.RadioButton2)
            Auswahl.Add(.RadioButton3)
            Auswahl.Add(.RadioButton4)
            'Antworten eingraued
            For nr As Integer = 0 To 5
                Antworten(nr).Text = ""
                Antworten(nr).Enabled = False
            Next nr
        End With
    End Sub

    Public Sub OeffneFragenKatalog()
        Using QuizKatalogDialoge As New OpenFileDialog
            QuizKatalogDialoge.Title = "Datei auswählen"
            QuizKatalogDialoge.Filter = "Begriffe-Katalog (*.qui)|*.qui"
            ' This is Nothing until ProbeExistiertOrdner has run.
            QuizKatalogDialoge.InitialDirectory = strPfadMitOrdner
            QuizKatalogDialoge.Multiselect = False

            Dim ergebnis As DialogResult = QuizKatalogDialoge.ShowDialog()
            If ergebnis = DialogResult.OK Then
                Try
                    LeseDatenAusKatalog(QuizKatalogDialoge.FileName)
                Catch ex As IO.IOException
                    MessageBox.Show("Fehler beim Lesen der Datei")
                End Try
            ElseIf ergebnis = DialogResult.Cancel Then
                MessageBox.Show("Die Suche wurde abgebrochen!")
            End If

        End Using
    End Sub

    Public Sub LeseDatenAusKatalog(strPfadKatalog As String)
        MsgBox("Daten lesen aus Pfad  " + strPfadKatalog)
        Dim streamReader As IO.StreamReader, strLine As String
        Dim stream As New IO.FileStream(strPfadKatalog, IO.FileMode.Open, IO.FileAccess.Read)
        streamReader = New IO.StreamReader(stream)

        With Form1
            ' The list is emptied before reading starts, so an error partway through leaves only
            ' the lines read so far.
            .LstAlleFragen.Items.Clear()

            Try
                ' Peek returns -1 at the end of the stream, so an empty file leaves the list
                ' empty.
                Do Until streamReader.Peek() = -1
                    strLine = streamReader.ReadLine()
                    .LstAlleFragen.Items.Add(strLine)
                Loop

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                ' Closing the reader also closes the FileStream it wraps.
                streamReader.Close()
            End Try
        End With

    End Sub

    Public Sub SpeichereFragenKatalog()
        Using QuizKatalogDialoge As New SaveFileDialog

            QuizKatalogDialoge.Title = "Datei speichern"
            QuizKatalogDialoge.Filter = "Fragen-Katalog (*.qui)|*.qui"
            QuizKatalogDialoge.InitialDirectory = strPfadMitOrdner

            Dim ergebnis As DialogResult = QuizKatalogDialoge.ShowDialog()
            If ergebnis = DialogResult.OK Then
                Try
                    ' FileMode.Create truncates an existing file instead of appending to it.
                    Dim stream As New IO.FileStream(QuizKatalogDialoge.FileName, IO.FileMode.Create)
                    ' Disposing the writer flushes its buffer and closes the stream.
                    Using streamWriter As New IO.StreamWriter(stream)
                        For i As Integer = 0 To Form1.LstAlleFragen.Items.Count - 1
                            ' Each item is written as its string form on its own line, which is
                            ' the format LeseDatenAusKatalog reads back.
                            streamWriter.WriteLine(Form1.LstAlleFragen.Items(i))
                        Next
                    End Using
                Catch ex As IO.IOException
                    MessageBox.Show("Fehler beim Speichern der Datei")
                Catch ex As UnauthorizedAccessException
                    MessageBox.Show("Zugriff verweigert: " & ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Catch ex As Exception

                End Try
            ElseIf ergebnis = DialogResult.Cancel Then
                MessageBox.Show("Das Spiechern der Datei wurde abgebrochen!")
            End If

        End Using
    End Sub

End Module
