''' <summary>Form1 as the program shows it at the start, on the test run's data file.</summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly Form1 As Form1

    Public Sub New()
        Datei.Anlegen("Max Muster", "Erika Beispiel", "Hans Test")
        Form1 = My.Forms.Form1
        Form1.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        My.Forms.Form2 = Nothing
        My.Forms.Form1 = Nothing
    End Sub

    <Fact>
    Public Sub StartZeigtDenErstenKontaktUndFokussiertDieSuche()
        Assert.Equal("SDatenbank-Kontakte v.1.03", Form1.Text)
        Assert.Equal("Max Muster", Form1.NameTextBox.Text)
        Assert.Equal("Ort Max Muster", Form1.OrtTextBox.Text)
        Assert.Same(Form1.NameToolStripTextBox.Control, Form1.ActiveControl)
    End Sub
End Class
