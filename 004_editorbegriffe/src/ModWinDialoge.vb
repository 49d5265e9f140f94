' Opens and saves word catalogs (.beg files) through file dialogs and loads a catalog into
' Form1.ListBox1, one line per entry. Both dialogs start in the data folder that
' ProbeExistiertOrdner stores in strPfadMitOrdner. Saving and reading use the same
' one-entry-per-line format, so a saved list reads back unchanged. After a load,
' KatalogWurdeGeladen unlocks the input controls.
Imports System.IO
Imports editor_begriffe.ModEditor
Module ModWinDialoge


    ''' <summary>
    ''' DatenLesen builds the default catalog path from this folder.
    ''' </summary>
    Public strApplicationPath As String = Application.StartupPath

    Public Sub OeffneKatalogBegriffe()
        Using dlg As New OpenFileDialog
            With dlg
                .Title = "Datei auswählen"
                .Filter = "Begriffe-Katalog (*.beg)|*.beg"
                .InitialDirectory = strPfadMitOrdner
                .Multiselect = False

                Dim result As DialogResult = dlg.ShowDialog()

                If result = DialogResult.OK Then
                    Try
                        LeseDatenAusKatalog(dlg.FileName)
                    Catch ex As IOException
                        MessageBox.Show("Fehler beim Lesen der Datei")
                    Catch ex As UnauthorizedAccessException
                        MessageBox.Show("Zugriff verweigert: " & ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                ElseIf result = DialogResult.Cancel Then
                    MessageBox.Show("Die Suche wurde abgebrochen!")
                End If

            End With
        End Using

        ' This runs on OK and on Cancel; it changes the form only when the list holds entries.
        KatalogWurdeGeladen()

    End Sub

    Public Sub SpeichereBegriffeKatalog()

        Using dlg As New SaveFileDialog
            With dlg
                .Title = "Datei speichern"
                .Filter = "Begriffe-Katalog (*.beg)|*.beg"
                .InitialDirectory = strPfadMitOrdner


                Dim result As DialogResult = dlg.ShowDialog()

                If result = DialogResult.OK Then
                    Try
                        ' FileMode.Create overwrites an existing file, and disposing the writer
                        ' also closes this stream.
                        Dim filStream As New FileStream(dlg.FileName, FileMode.Create)
                        Using writer As New StreamWriter(filStream)

                            ' Each list item becomes one line, in list order, which is the format
                            ' LeseDatenAusKatalog reads back.
                            For i As Integer = 0 To Form1.ListBox1.Items.Count - 1
                                writer.WriteLine(Form1.ListBox1.Items.Item(i))
                            Next

                        End Using

                    Catch ex As IOException
                        MessageBox.Show("Fehler beim Speichern der Datei")

                    Catch ex As UnauthorizedAccessException
                        MessageBox.Show("Zugriff verweigert: " & ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Catch ex As Exception
                    End Try

                ElseIf result = DialogResult.Cancel Then
                    MessageBox.Show("Das Spiechern der Datei wurde abgebrochen!")
                End If
            End With
        End Using
    End Sub

    Public Sub LeseDatenAusKatalog(strPfadKatalog As String)

        MsgBox("Daten lesen aus Pfad  " & strPfadKatalog)
        Dim txtZeile As String
        ' The file is opened outside the Try, so a missing or locked file throws to the caller.
        ' OeffneKatalogBegriffe catches that, and DatenLesen checks File.Exists first.
        Dim filStream As New FileStream(strPfadKatalog, FileMode.Open, FileAccess.Read)
        Dim reader As New StreamReader(filStream)

        With Form1
            ' The catalog replaces the list rather than appending to it. A read error part way
            ' through leaves the lines read so far.
            .ListBox1.Items.Clear()

            Try
                ' Peek returns -1 at the end of the stream, so every line is read, including an
                ' empty last one.
                While Not reader.Peek() = -1
                    txtZeile = reader.ReadLine()
                    .ListBox1.Items.Add(txtZeile)
                End While
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                reader.Close()
            End Try
        End With

        KatalogWurdeGeladen()

    End Sub


End Module
