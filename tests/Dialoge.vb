' Test helper: answers the modal dialogs (MessageBox, file dialogs, FrmBeste ...) that a job opens,
' so a test runs through the program's own code and still ends by itself.
Imports System.Collections.Generic
Imports System.Linq
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Dialoge
    ''' <summary>Each dialog answered so far: its caption, then the texts of its controls.</summary>
    Public Gesehen As New List(Of String)
    Private laufend As Timer

    ''' <summary>
    ''' Answers the next modal dialogs one after another: each action gets the dialog form
    ''' when it is the active modal form. Call it before the job that opens them.
    ''' </summary>
    Public Sub Antworte(ParamArray aktionen() As Action(Of Form))
        Dim offen As New Queue(Of Action(Of Form))(aktionen)
        Dim erledigt As New HashSet(Of Form)
        ' Only the newest call answers: an older one's timer must not take a later job's dialogs.
        If laufend IsNot Nothing Then laufend.Stop()
        Dim t As New Timer With {.Interval = 30}
        laufend = t
        ' The timer keeps ticking after an answer: Mono's modal loop ends only on its next message.
        AddHandler t.Tick, Sub()
                               If offen.Count = 0 AndAlso erledigt.Count > 0 AndAlso Not erledigt.Any(Function(x) x.Visible) Then
                                   t.Stop()
                                   Return
                               End If
                               Dim f As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal AndAlso x.Visible AndAlso Not erledigt.Contains(x))
                               If f Is Nothing Then Return
                               erledigt.Add(f)
                               Gesehen.Add(f.Text & ": " & String.Join(" ", Alle(f).Select(Function(c) c.Text)))
                               ' A dialog that the test did not expect is closed, so the test still ends.
                               If offen.Count = 0 Then Mit(DialogResult.Cancel)(f) : Mit(DialogResult.OK)(f) : Return
                               offen.Dequeue()(f)
                           End Sub
        t.Start()
    End Sub

    ''' <summary>
    ''' Closes the dialog with the given result: presses the button of that name (the buttons of
    ''' Mono's MessageBox carry no DialogResult), else sets the result and closes the form.
    ''' </summary>
    Public Function Mit(ergebnis As DialogResult) As Action(Of Form)
        Return Sub(f)
                   Dim knopf = Alle(f).OfType(Of Button)().FirstOrDefault(Function(b) b.Visible AndAlso (b.DialogResult = ergebnis OrElse b.Text.Replace("&", "") = ergebnis.ToString()))
                   If knopf IsNot Nothing Then
                       knopf.PerformClick()
                   Else
                       f.DialogResult = ergebnis
                       f.Close()
                   End If
               End Sub
    End Function

    ''' <summary>Answers a file dialog: types the path into its name box and presses its OK button.</summary>
    Public Function Datei(pfad As String) As Action(Of Form)
        Return Sub(f)
                   Dim box = Alle(f).OfType(Of ComboBox)().First(Function(c) c.Visible AndAlso c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown)
                   box.Text = pfad
                   Dim ok = Alle(f).OfType(Of Button)().First(Function(b) b.Visible AndAlso (b.Text.Contains("Open") OrElse b.Text.Contains("Save") OrElse b.Text.Contains("OK")))
                   ok.PerformClick()
               End Sub
    End Function

    ''' <summary>Raises a control's Click as a mouse click does (a PictureBox or Label has no PerformClick).</summary>
    Public Sub Klick(c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Types into a text box through its own message handling (WM_CHAR, then WM_KEYUP), as a key press would.</summary>
    Public Sub Tippe(box As TextBox, text As String)
        Dim wndProc = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
        For Each c As Char In text
            wndProc.Invoke(box, {Message.Create(box.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero)})
            wndProc.Invoke(box, {Message.Create(box.Handle, &H101, New IntPtr(AscW(Char.ToUpper(c))), IntPtr.Zero)})
        Next
    End Sub

    ''' <summary>The text of a message box: Mono's draws it itself, so no control holds it.</summary>
    Public Function MeldungsText(m As Form) As String
        Return CStr(m.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(m))
    End Function

    Public Function Alle(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(k) {k}.Concat(Alle(k)))
    End Function
End Module
