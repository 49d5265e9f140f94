' Wraps the standard Windows Forms dialogs for printing, page setup, print preview, font, colour,
' folder, open and save, and writes each choice into controls on the default Form1 instance. The
' three print methods share the one module-level PrintDocument, so margins and orientation set in
' Seiteneinrichtung stay in effect for later previews and prints until it is called again. Every
' page that document produces comes from PrintDoc_PrintPage, whichever dialog starts the job. The
' methods need no particular call order: each builds its own dialog, except page setup, whose
' dialog is kept and reused.
Imports Microsoft.VisualBasic.ApplicationServices

Module ModDialogeWindows
    ''' <summary>
    ''' Read once when the module is first used and kept for the session; OpenBild uses it as the
    ''' image dialog's start folder.
    ''' </summary>
    Public strApplicationPath As String = Application.StartupPath

    ''' <summary>
    ''' WithEvents is what lets PrintDoc_PrintPage receive this document's PrintPage event, both for
    ''' real printing and for preview rendering.
    ''' </summary>
    Private WithEvents printDoc As New System.Drawing.Printing.PrintDocument()
    Dim pageSetupDlg As New PageSetupDialog()
    Public Sub ZeigeDruckerDialog()
        Try
            Using printDialog As New PrintDialog()
                printDialog.Document = printDoc
                ' The chosen range is passed to the document, but the page handler always draws a
                ' single page.
                printDialog.AllowSomePages = True

                If printDialog.ShowDialog() = DialogResult.OK Then
                    ' Printing runs through PrintDoc_PrintPage; an error while printing is caught
                    ' below and shown in a message box.
                    printDoc.Print()
                End If
            End Using
        Catch ex As Exception
            MessageBox.Show("Drucker Fehler: " & ex.Message)
        End Try
    End Sub

    Public Sub ZeigeSchriftDialog()
        Dim font_dialog As New FontDialog()
        font_dialog.ShowColor = True
        ' MinSize and MaxSize limit the sizes the user can pick to 8 through 20 points.
        font_dialog.MinSize = 8
        font_dialog.MaxSize = 20

        If (font_dialog.ShowDialog() = DialogResult.OK) Then
            ' Only the colour label changes; the font's colour choice from ShowColor is not
            ' applied here.
            Form1.LblFarbe.Font = font_dialog.Font

        Else
            MessageBox.Show("Der Dialog wurde abgedrochen!", "Abbruch")

        End If

    End Sub

    Public Sub ZeigeFarbdialog()
        Dim colorDialog As New ColorDialog

        If colorDialog.ShowDialog = DialogResult.OK Then
            Form1.LblFarbe.ForeColor = colorDialog.Color

        Else
            MessageBox.Show("Der Dialog wurde abgedrochen!", "Abbruch")

        End If

    End Sub

    Public Sub HintergrundFarbe()
        ' The Using block disposes the dialog as soon as the choice is read, unlike the font and
        ' text-colour methods.
        Using colorDialog As New ColorDialog()
            If colorDialog.ShowDialog() = DialogResult.OK Then
                ' This colours the whole form's background, not a single label.
                Form1.BackColor = colorDialog.Color
            Else
                MessageBox.Show("Abbrechen gewählt", "Abbruch")

            End If
        End Using
    End Sub

    Public Sub DruckerVorSchau()
        Try
            Using printPrev As New PrintPreviewDialog()
                printPrev.Document = printDoc
                printPrev.WindowState = FormWindowState.Maximized
                ' A Zoom of 1 shows the page at 100 percent in the maximised window.
                printPrev.PrintPreviewControl.Zoom = 1
                printPrev.ShowDialog()
            End Using
        Catch Ex As Exception
            MessageBox.Show("Fehler bei der Vorschau: " & Ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Each page of printDoc, for both preview and print, is drawn here; the coordinates 100,100
    ''' are measured from the page's top-left corner.
    ''' </summary>
    Private Sub PrintDoc_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles printDoc.PrintPage
        Dim font As New Font("Arial", 14, FontStyle.Regular)
        Dim brush As New SolidBrush(Color.Black)
        e.Graphics.DrawString("Dies ist ein Test für die Druckervorschau!", font, brush, 100, 100)
        ' The font and brush are disposed on each call, because a new pair is created for every
        ' page.
        font.Dispose()
        brush.Dispose()
        ' False ends the job after this page, so preview and print always show exactly one page.
        e.HasMorePages = False
    End Sub

    Public Sub Seiteneinrichtung()
        ' Margins are in hundredths of an inch, so 50 is half an inch on each side; they and
        ' portrait orientation are reset on every call, overwriting what the user chose before.
        printDoc.DefaultPageSettings.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        printDoc.DefaultPageSettings.Landscape = False
        ' The dialog edits printDoc.DefaultPageSettings directly, so an OK choice applies to the
        ' next preview or print.
        pageSetupDlg.Document = printDoc
        Try
            If pageSetupDlg.ShowDialog() = DialogResult.OK Then
                MessageBox.Show("Seiteneinrichtung war erfolgreich.", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Else
                MessageBox.Show("Seiteneinrichtung abgebrochen.", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If
        Catch ex As Exception
            MessageBox.Show("Fehler: " & ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    Public Sub Explorer()
        Dim fileDialog As New FolderBrowserDialog()
        fileDialog.Description = "Einen Ordner auswählen"
        fileDialog.ShowNewFolderButton = True
        If fileDialog.ShowDialog() = DialogResult.OK Then
            Form1.LblPfad.Text = fileDialog.SelectedPath

        Else
            ' The label is written on cancel as well, so it always reflects the last dialog
            ' result.
            Form1.LblPfad.Text = "Keinen Ordner gewählt."

        End If
    End Sub

    Public Sub Oeffnen_1()
        Dim openFile As New System.Windows.Forms.OpenFileDialog()
        openFile.Title = "Datei auswählen"
        ' Filter entries alternate as description|pattern, and the first pair (text files) is
        ' preselected because FilterIndex defaults to 1.
        openFile.Filter = "Text Dateien (*.txt)|*.txt|Bilddateien (*.jpg;*.png;*.gif)|*.jpg;*.png;*.gif|Webseite (*.htm;*.html)|*.htm;*.html|Word-Dokument(*.doc;*.docx)|*.doc;*.docx|Alle Dateien (*.*)|*.*"
        openFile.InitialDirectory = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments)
        openFile.Multiselect = False

        Dim dialogResult As DialogResult = openFile.ShowDialog()
        ' Any result other than OK or Cancel leaves the form unchanged and shows nothing.
        If dialogResult = Windows.Forms.DialogResult.OK Then
            Try
                ' Every file is read as text, including images and Word files. When the file
                ' cannot be read, the text box and label keep their old values.
                Form1.TxtInhalt.Text = System.IO.File.ReadAllText(openFile.FileName)
                Form1.LblName.Text = openFile.FileName
            Catch ex As Exception
                MessageBox.Show("Fehler beim Lesen der Datei")
            End Try

        ElseIf dialogResult = Windows.Forms.DialogResult.Cancel Then
            MessageBox.Show("Abrechen gewählt")
        End If

    End Sub

    Public Sub Oeffnen_2()
        Dim myStream As System.IO.Stream = Nothing
        Dim openDialog As New OpenFileDialog()
        openDialog.InitialDirectory = "c:\"
        openDialog.Filter = "Text Dateien (*.txt)|*.txt|Bilddateien (*.jpg;*.png;*.gif)|*.jpg;*.png;*.gif|Webseite (*.htm;*.html)|*.htm;*.html|Word-Dokument (*.doc;*.docx)|*.doc;*.docx|Alle Dateien (*.*)|*.*"
        openDialog.RestoreDirectory = True
        openDialog.Multiselect = False
        If openDialog.ShowDialog() = DialogResult.OK Then
            Try
                ' OpenFile opens the chosen file read-only; a null stream leaves the label
                ' untouched.
                myStream = openDialog.OpenFile()
                If (myStream IsNot Nothing) Then
                    Form1.LblName.Text = openDialog.FileName
                    MsgBox("Daten lesen")
                End If

            Catch Ex As Exception
                MessageBox.Show("Fehler: " & Ex.Message)
            Finally
                If (myStream IsNot Nothing) Then
                    ' Closing in Finally releases the file handle whether or not an exception was
                    ' raised above.
                    myStream.Close()
                End If

            End Try
        End If
    End Sub

    Public Sub Oeffnen_3()
        Dim openFile As New OpenFileDialog()
        ' Here "Alle Dateien" comes first, so every file type is shown by default; the leading
        ' spaces become part of the descriptions shown in the list.
        openFile.Filter = "Alle Dateien (*.*)|*.*| Textdateien (*.txt)|*.txt| Bilddateien (*.jpg;*.png)|*.jpg;*.png"
        openFile.Title = "Datei auswählen"
        openFile.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        openFile.Multiselect = False

        If openFile.ShowDialog() = DialogResult.OK Then
            Try
                ' The text box receives the path, not the file's content as in Oeffnen_1.
                Form1.TxtInhalt.Text = openFile.FileName
                Form1.LblName.Text = openFile.FileName

                Dim fileInfo As New IO.FileInfo(openFile.FileName)
                ' FileInfo reads size and creation time from disk here, so a file deleted after
                ' selection throws and is reported by the catch.
                MessageBox.Show($"Dateiname: {fileInfo.Name}" & vbCrLf &
                                $"Größe: {fileInfo.Length} Bytes" & vbCrLf &
                                $"Erstellt am: {fileInfo.CreationTime}",
                                "Datei-Informationen", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As Exception
                MessageBox.Show("Fehler beim Verarbeiten der Datei: " + ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End If
    End Sub

    Public Sub Speichern_1()
        Try
            Using saveFileDialog As New SaveFileDialog()
                saveFileDialog.Title = "Datei speichern unter"
                saveFileDialog.Filter = "Textdateien (*.txt)|*.txt|Alle Dateien (*.*)|*.*"
                saveFileDialog.DefaultExt = "txt"
                ' With AddExtension, a name typed without extension, for example bericht, is saved
                ' as bericht.txt when the text filter is active.
                saveFileDialog.AddExtension = True
                ' OverwritePrompt makes the dialog ask before an existing file is chosen.
                saveFileDialog.OverwritePrompt = True
                If saveFileDialog.ShowDialog() = DialogResult.OK Then
                    Form1.LblName.Text = saveFileDialog.FileName
                    MessageBox.Show("Datei erfolgreich gespeichert.", "Erfolg", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            End Using

        Catch ex As UnauthorizedAccessException
            MessageBox.Show("Zugriff verweigert: " & ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As System.IO.IOException
            MessageBox.Show("Fehler beim Speichern: " & ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            MessageBox.Show("Unerwarteter Fehler: " & ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Sub Speichern_2()
        Dim saveFileDialog As New SaveFileDialog()
        saveFileDialog.Title = "Datei speichern"
        saveFileDialog.Filter = "Textdateien (*.txt)|*.txt|Bilddateien (*.png)|*.png|Alle Dateien (*.*)|*.*"
        saveFileDialog.DefaultExt = "txt"
        saveFileDialog.AddExtension = True
        saveFileDialog.OverwritePrompt = True

        If saveFileDialog.ShowDialog() = DialogResult.OK Then
            Try
                ' WriteAllText creates the file or replaces an existing one completely with the
                ' fixed test sentence.
                System.IO.File.WriteAllText(saveFileDialog.FileName, "Test des Datei Speichern Dialog.")
                MessageBox.Show("Datei gespeichert!", "Erfolg", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Form1.LblName.Text = saveFileDialog.FileName
            Catch ex As Exception
                MessageBox.Show("Fehler beim Speichern: " & ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' The label shows the failure text so it never shows a path that was not written.
                Form1.LblName.Text = "Speichern ist fehlgeschlagen"
            End Try

        End If
    End Sub

    Public Sub OpenBild()
        Dim openFileDialog As New OpenFileDialog

        openFileDialog.Title = "Bilddatei auswählen"
        ' Only one filter entry exists, so the dialog lists nothing but jpg, png and gif files.
        openFileDialog.Filter = "Bilddateien (*.jpg;*.png;*.gif)|*.jpg;*.png;*.gif"
        openFileDialog.InitialDirectory = strApplicationPath
        openFileDialog.Multiselect = False
        Dim dialogResult As DialogResult = openFileDialog.ShowDialog()
        If dialogResult = Windows.Forms.DialogResult.OK Then
            Try
                ' Image.FromFile keeps the file open for as long as the image is in use, so the
                ' previous picture is released once the new one is shown.
                Dim oldImage As Image = Form1.BackgroundImage
                ' If FromFile throws, the assignment and the Dispose below are skipped, so the old
                ' background stays in place.
                Form1.BackgroundImage = Image.FromFile(openFileDialog.FileName)
                If oldImage IsNot Nothing Then oldImage.Dispose()

            Catch Ex As Exception
                MessageBox.Show("Das Bild konnte nicht angezeigt werden.")

            End Try

        ElseIf dialogResult = Windows.Forms.DialogResult.Cancel Then
            MessageBox.Show("Abrechen gewählt")

        End If

    End Sub

End Module
