' Drives frmDrehkoKap as the program shows it, through its own controls and handlers.
Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for every test, so each test drives a fresh form and Dispose
    ''' closes it afterwards.
    ''' </summary>
    Private ReadOnly f As New frmDrehkoKap

    Public Sub New()
        ' The culture is fixed before the form loads, so any culture-dependent parsing or
        ' formatting behaves alike on every machine; the expected texts use the German comma.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        ' PerformClick raises Click only when the button can be selected, which needs a visible
        ' form.
        f.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        f.Dispose()
    End Sub

    Private Sub Eingabe(r As String, s As String, u As String, p As String)
        ' Controls(name) searches only the form's direct children, so every named control must sit
        ' directly on the form.
        f.Controls("txtRRadius").Text = r
        f.Controls("txtSpalt").Text = s
        f.Controls("txtSpannung").Text = u
        f.Controls("txtPlatten").Text = p
    End Sub

    Private Sub Klick(name As String)
        CType(f.Controls(name), Button).PerformClick()
    End Sub

    ' Clicks the button and closes each message box that it opens; returns how many opened.
    Private Function KlickMitMeldung(name As String) As Integer
        Dim boxen = 0
        ' A Windows Forms timer ticks on the UI thread, and a modal message box pumps messages, so
        ' Tick still fires while the box blocks PerformClick.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each o As Form In Application.OpenForms
                                   ' Exit For is needed because closing a form changes OpenForms
                                   ' during the loop; each tick closes at most one box.
                                   If o IsNot f Then boxen += 1 : o.Close() : Exit For
                               Next
                           End Sub
        t.Start()
        Klick(name)
        ' Disposing stops the timer, so it cannot close forms opened later.
        t.Dispose()
        Return boxen
    End Function

    ' Raises KeyPress as a key stroke does; the text box takes the key unless the handler took it.
    Private Sub Tippe(name As String, tasten As String)
        Dim box As TextBox = f.Controls(name)
        For Each c As Char In tasten
            Dim e As New KeyPressEventArgs(c)
            ' OnKeyPress is protected, so it is reached through reflection; it runs the form's
            ' KeyPress handlers.
            GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {e})
            ' The handler may have changed KeyChar, so the changed character is inserted at the
            ' caret.
            If Not e.Handled Then box.SelectedText = e.KeyChar
        Next
    End Sub

    <Fact>
    Sub Start()
        Assert.Contains("Rotorplatten", f.Controls("lblText").Text)
        For Each name In {"PictureBox1", "PictureBox2", "PictureBox3"}
            Assert.NotNull(CType(f.Controls(name), PictureBox).Image)
        Next
        Using ohneIcon As New Form
            Assert.NotSame(ohneIcon.Icon, f.Icon)
        End Using
        Assert.Same(f.Controls("txtRRadius"), f.ActiveControl)
    End Sub

    <Fact>
    Sub Kapazitaet()
        Eingabe("20", "2", "1", "5")
        Klick("btnKapaz")
        Assert.Equal("43", f.Controls("txtKap").Text)
        Assert.Equal("1", f.Controls("txtAbstand").Text)
    End Sub

    <Fact>
    Sub Eingaberegeln()
        ' In "2.a5,", the dot becomes a comma, the letter is dropped and the second comma is
        ' refused.
        Tippe("txtRRadius", "2.a5,")
        Assert.Equal("2,5", f.Controls("txtRRadius").Text)
        f.Controls("txtRRadius").Text = ""
        Tippe("txtRRadius", "00")
        Assert.Equal("0,", f.Controls("txtRRadius").Text)
        Tippe("txtSpalt", "2.5.")
        Assert.Equal("2,5", f.Controls("txtSpalt").Text)
        Tippe("txtSpannung", ".5,")
        Assert.Equal("0,5", f.Controls("txtSpannung").Text)
        f.Controls("txtSpannung").Text = ""
        Tippe("txtSpannung", "1.5")
        Assert.Equal("1,5", f.Controls("txtSpannung").Text)
        Tippe("txtPlatten", "1,.a2")
        Assert.Equal("12", f.Controls("txtPlatten").Text)
    End Sub

    <Fact>
    Sub Nochmal()
        Eingabe("20", "2", "1", "5")
        Klick("btnKapaz")
        ' Focus is moved away first, so the last assert shows that btnNochmal puts it back.
        f.ActiveControl = f.Controls("txtPlatten")
        Klick("btnNochmal")
        For Each c As Control In f.Controls
            If TypeOf c Is TextBox Then Assert.Equal("", c.Text)
        Next
        Assert.Same(f.Controls("txtRRadius"), f.ActiveControl)
    End Sub

    <Fact>
    Sub Beenden()
        Klick("btnEnde")
        Assert.True(f.IsDisposed)
    End Sub

    ' A field left empty, then a zero value: each shows its message box and nothing is computed.
    <Theory>
    <InlineData("20", "", "1", "5")>
    <InlineData("0", "2", "1", "5")>
    Sub FehlerRechnetNicht(r As String, s As String, u As String, p As String)
        Eingabe(r, s, u, p)
        ' Exactly one box must open.
        Assert.Equal(1, KlickMitMeldung("btnKapaz"))
        Assert.Equal("", f.Controls("txtKap").Text)
    End Sub
End Class
