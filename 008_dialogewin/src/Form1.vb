' Main window that lists details of each ready drive, starts Notepad and closes itself. Every
' other button passes its click straight to a matching routine in ModDialogeWindows, so the form
' keeps no dialog state of its own. On load it shows strApplicationPath in a label and sets the
' window title.
Imports System.IO
Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LblInstallation.Text = strApplicationPath
        Me.Text = "Dialoge Windows"

    End Sub
    Private Sub CmdLaufwerke_Click(sender As Object, e As EventArgs) Handles CmdLaufwerke.Click

        Dim strLaufwerke As DriveInfo() = DriveInfo.GetDrives()
        ' The list is cleared first so that clicking again replaces the drive list instead of
        ' adding to it.
        LstLaufwerke.Items.Clear()

        For Each str As DriveInfo In strLaufwerke
            ' Drives that are not ready, such as an empty card reader, are skipped because reading
            ' their format or sizes would throw an IOException.
            If str.IsReady Then
                LstLaufwerke.Items.Add("Name:  " & str.Name)
                ' CInt turns the DriveType enum into its number, so a fixed disk appears as "Type:
                ' 3" rather than "Fixed".
                LstLaufwerke.Items.Add("Type: " & CInt(str.DriveType))
                LstLaufwerke.Items.Add("Dateiformat: " & str.DriveFormat)
                ' TotalSize and AvailableFreeSpace are Long byte counts and are shown unformatted,
                ' for example 500107862016 Bytes.
                LstLaufwerke.Items.Add("Gesamtgröße:" & str.TotalSize & " Bytes")
                LstLaufwerke.Items.Add("Verfügbare Größe: " & str.AvailableFreeSpace & " Bytes")
            End If

        Next

    End Sub
    Private Sub CmdDrucker_Click(sender As Object, e As EventArgs) Handles CmdDrucker.Click

        ModDialogeWindows.ZeigeDruckerDialog()

    End Sub
    Private Sub CmdFarbe_Click(sender As Object, e As EventArgs) Handles CmdFarbe.Click

        ModDialogeWindows.ZeigeFarbdialog()

    End Sub
    Private Sub CmdSchrift_Click(sender As Object, e As EventArgs) Handles CmdSchrift.Click

        ModDialogeWindows.ZeigeSchriftDialog()

    End Sub
    Private Sub CmdHintergrund_Click(sender As Object, e As EventArgs) Handles CmdHintergrund.Click
        ModDialogeWindows.HintergrundFarbe()
    End Sub
    Private Sub CmdVorschau_Click(sender As Object, e As EventArgs) Handles CmdVorschau.Click

        ModDialogeWindows.DruckerVorSchau()

    End Sub
    Private Sub CmdSeite_Click(sender As Object, e As EventArgs) Handles CmdSeite.Click
        ModDialogeWindows.Seiteneinrichtung()
    End Sub
    Private Sub CmdExplorer_Click(sender As Object, e As EventArgs) Handles CmdExplorer.Click
        ModDialogeWindows.Explorer()
    End Sub
    Private Sub CmdOpen1_Click(sender As Object, e As EventArgs) Handles CmdOpen1.Click
        ModDialogeWindows.Oeffnen_1()
    End Sub
    Private Sub CmdOpen2_Click(sender As Object, e As EventArgs) Handles CmdOpen2.Click
        ModDialogeWindows.Oeffnen_2()
    End Sub
    Private Sub CmdOpen3_Click(sender As Object, e As EventArgs) Handles CmdOpen3.Click
        ModDialogeWindows.Oeffnen_3()

    End Sub
    Private Sub CmdBild_Click(sender As Object, e As EventArgs) Handles CmdBild.Click
        ModDialogeWindows.OpenBild()

    End Sub
    Private Sub CmdEditor_Click(sender As Object, e As EventArgs) Handles CmdEditor.Click

        ' No path is given, so Windows resolves "notepad" through its normal program search.
        Process.Start("notepad")
    End Sub
    Private Sub CmdSpeichern1_Click(sender As Object, e As EventArgs) Handles CmdSpeichern1.Click
        ModDialogeWindows.Speichern_1()
    End Sub
    Private Sub CmdSpeichern2_Click(sender As Object, e As EventArgs) Handles CmdSpeichern2.Click

        ModDialogeWindows.Speichern_2()
    End Sub
    Private Sub CmdEnde_Click(sender As Object, e As EventArgs) Handles CmdEnde.Click
        ' Closing the main form ends the application under the default Windows Forms shutdown
        ' mode.
        Me.Close()

    End Sub
End Class
