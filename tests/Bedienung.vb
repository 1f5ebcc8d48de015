''' <summary>What a user does that the forms offer no public member for.</summary>
Module Bedienung
    Private Const Geschützt As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>A key pressed in a control, raised as its KeyDown event.</summary>
    Sub Drücken(steuerelement As Control, taste As Keys)
        GetType(Control).GetMethod("OnKeyDown", Geschützt).Invoke(steuerelement, {New KeyEventArgs(taste)})
    End Sub

    ''' <summary>A click on a control that has no PerformClick, such as a label.</summary>
    Sub Klicken(steuerelement As Control)
        GetType(Control).GetMethod("OnClick", Geschützt).Invoke(steuerelement, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs the action while a timer answers the modal dialog that it opens: an InputBox gets the
    ''' answer typed and OK (Cancel for Nothing), a message box OK. Returns the dialog's text.
    ''' </summary>
    Function Beantworten(antwort As String, aktion As Action) As String
        Dim gesehen As String = Nothing
        Dim timer As New Timer() With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(form) form.Modal)
                If dialog Is Nothing Then Return
                timer.Stop()
                Dim eingabe As TextBox = dialog.Controls.OfType(Of TextBox)().FirstOrDefault()
                If eingabe Is Nothing Then
                    gesehen = CStr(dialog.GetType().GetField("msgbox_text", Geschützt).GetValue(dialog))
                    dialog.Close()
                Else
                    gesehen = dialog.Controls.OfType(Of Label)().First().Text
                    eingabe.Text = antwort
                    dialog.Controls.OfType(Of Button)().First(Function(knopf) knopf.Text = If(antwort Is Nothing, "Cancel", "OK")).PerformClick()
                End If
            End Sub
        timer.Start()
        aktion()
        timer.Dispose()
        Return gesehen
    End Function
End Module

''' <summary>
''' Form1 shown as at the start, through the program's default instance, on a fresh data file
''' with three contacts; both windows are thrown away after each test.
''' </summary>
Public MustInherit Class Fenster
    Implements IDisposable

    Protected ReadOnly Form1 As Form1

    ''' <summary>An error in a window's event fails the test; Mono would report it and close every window.</summary>
    Shared Sub New()
        AddHandler Application.ThreadException, Sub(sender, e) Throw e.Exception
    End Sub

    Protected Sub New()
        Datei.Anlegen("Max Muster", "Erika Beispiel", "Hans Test")
        Form1 = My.Forms.Form1
        Form1.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        My.Forms.Form2 = Nothing
        My.Forms.Form1 = Nothing
        ' Mono finalizes what the windows leave on a thread of its own; doing it here, between the
        ' tests, keeps it from running beside the next test's window code.
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub
End Class
