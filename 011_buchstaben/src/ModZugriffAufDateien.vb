' Loads the game's terms into Form1.LstAlle, one per line, from a fixed catalogue file in the
' current directory. If that file is missing or reading it fails, the player is asked whether to
' search. Yes leads through DateiSuchen, which makes sure the game folder exists at the drive
' root, to a file dialog opened there; No closes Form1. LeseDatenAusKatalog empties the list
' before loading the chosen file.
Imports System.IO


Module ModZugriffAufDateien



    Public strApplicationPath As String = Application.StartupPath
    ''' <summary>
    ''' Set by DateiSuchen and used as the dialog's starting folder.
    ''' </summary>
    Public strPfadMitOrdner As String

    Public Sub LeseDatenAusDatei()
        Dim strPath As String
        Dim strWort As String
        ' The current directory is used here, which need not equal the startup path.
        strPath = System.IO.Directory.GetCurrentDirectory() & "\begriffe_1.beg"

        If File.Exists(strPath) = False Then
            DateiNichtGefunden()
            Exit Sub
        End If

        Dim fs As New FileStream(strPath, FileMode.Open, FileAccess.Read)
        Dim sr As New StreamReader(fs)

        With Form1
            Try
                ' Lines are appended without clearing, so a second call would duplicate terms.
                While sr.Peek <> -1
                    strWort = sr.ReadLine()
                    .LstAlle.Items.Add(strWort)
                End While

            Catch ex As Exception
                ' After a partial read, the lines already loaded stay in the list while the search
                ' prompt is shown.
                DateiNichtGefunden()
            Finally
                sr.Close()
            End Try

        End With
    End Sub 'LeseDatenAusDatei

    Private Sub DateiNichtGefunden()
        Dim Ergebnis As DialogResult

        Ergebnis = MessageBox.Show("Der Katalog konnte nicht geladen werden." & vbCrLf &
                                    "Er wurde gelöscht oder verschoben." & vbCrLf & vbCrLf &
                                    "Wöchtest Du selbst danach suchen?.", "Katalog suchen",
                                    MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

        If Ergebnis = DialogResult.Yes Then
            MsgBox("Ja    gewählt")
            DateiSuchen()
        Else
            Form1.Close()
        End If

    End Sub

    Public Sub DateiSuchen()
        Dim strArbeitsDatei As String
        Dim strOrdner As String

        strArbeitsDatei = IO.Directory.GetCurrentDirectory()
        ' For example, "C:\Spiel" gives "C:\", under which the game folder is created if it is
        ' missing.
        strOrdner = Left(strArbeitsDatei, 1) & ":\"
        strPfadMitOrdner = strOrdner & "klausspiele"

        If IO.Directory.Exists(strPfadMitOrdner) = False Then
            System.IO.Directory.CreateDirectory(strPfadMitOrdner)
        End If

        OeffneKatalogBegriffe()
    End Sub 'DateiSuchen

    Public Sub OeffneKatalogBegriffe()
        'Open a file chooser
        Using OpenFile As New OpenFileDialog
            OpenFile.Title = "Datei auswählen"
            OpenFile.Filter = "Begriffe-Katalog (*.beg)|*.beg"
            OpenFile.InitialDirectory = strPfadMitOrdner
            OpenFile.Multiselect = False
            'open dialog and ensure the dialog result.
            Dim Ergebnis As DialogResult = OpenFile.ShowDialog
            If Ergebnis = DialogResult.OK Then

                Try
                    ' Only IO and access errors are caught here; the reader handles its own loop
                    ' errors, so these come mainly from opening the file.
                    LeseDatenAusKatalog(OpenFile.FileName)
                Catch ex As IO.IOException
                    MessageBox.Show("Fehler beim Lesen der Datei")
                Catch ex As UnauthorizedAccessException
                    MessageBox.Show("Fehler beim Lesen der Datei")
                End Try

            ElseIf Ergebnis = DialogResult.Cancel Then
                ' Results other than OK and Cancel show no message.
                MessageBox.Show("Die Suche wurde abgebrochen!")
            End If
        End Using
    End Sub 'OeffneKatalogBegriffe

    Public Sub LeseDatenAusKatalog(strPfadKatalog As String)
        MsgBox("Daten lesen aus Pfad  " & strPfadKatalog)
        Dim strWort As String
        ' The stream is opened outside the Try, so a failure to open reaches the caller's Catch.
        Dim fs As New FileStream(strPfadKatalog, FileMode.Open, FileAccess.Read)
        Dim sr As New StreamReader(fs)

        With Form1
            ' Clearing first makes the chosen catalogue replace the current terms instead of being
            ' added to them.
            .LstAlle.Items.Clear()
            Try
                While sr.Peek <> -1
                    strWort = sr.ReadLine()
                    .LstAlle.Items.Add(strWort)
                End While

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                sr.Close()
            End Try
        End With
    End Sub 'LeseDatenAusKatalog

End Module
