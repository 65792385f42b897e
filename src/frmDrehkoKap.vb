''' <summary>
''' Computes the capacitance of a multi-plate capacitor on a Windows form from four text boxes:
''' radius, gap, plate count and the value read from txtSpannung. KeyPress handlers limit each box
''' to digits and backspace. The decimal boxes also accept a single comma, and a typed period
''' becomes a comma. btnKapaz_Click checks that the boxes are filled, nonzero and non-negative
''' before it calls Rechnen. Rechnen reads the boxes into the form's fields and writes its results
''' to txtKap and txtAbstand. btnNochmal clears every text box on the form through ResetTextBox.
''' </summary>
Public Class frmDrehkoKap
#Region "Berechnung"
    ''' <summary>
    ''' Rechnen fills these fields on each run and is the only code that reads them, so they keep
    ''' the last inputs between clicks.
    ''' </summary>
    Dim R, S, A, D As Single
    Dim PZ As Byte
    Dim Kap As Single
    Sub Rechnen()
        ' The implicit String-to-Single conversion follows the current culture, so the comma the
        ' key handlers insert is read as the decimal separator where the culture uses it.
        R = txtRRadius.Text     'Radius der Platten
        S = txtSpalt.Text       'Spalt zw. Platten
        ' PZ is a Byte, so a plate count above 255 makes this conversion throw.
        PZ = txtPlatten.Text    'Anzahl der Platten
        D = txtSpannung.Text    'Spannungsfestigkeit in kV
        ' The area is the full circle with pi taken as 3.1415, minus R times S, so a wider gap S
        ' only lowers the area.
        A = (R ^ 2) * 3.1415 - R * S
        ' Kap is rounded to whole pF only when it is shown, after it is multiplied.
        ' Example: R=20, S=2, D=1 gives A = 1256.6 − 40 = 1216.6 and 0.00885 · 1216.6 = 10.77.
        ' With 5 plates that makes 10.77 · 4 = 43.08, shown as 43 pF.
        Kap = (0.00885 * A) / D
        Kap = Kap * (PZ - 1)    'Ein Drehko aus 4 bewegl. und 5 festen Platten hat 4 bewegliche Sektoren.
        txtKap.Text = CInt(Kap)
        ' The divisor D is echoed to txtAbstand unchanged.
        txtAbstand.Text = D
    End Sub
#End Region
#Region "Eingabe üb_TastenKontrolle"
    ''' <summary>
    ''' In the radius box a comma or period is never inserted at the caret. A comma is appended at
    ''' the end instead, preceded by 0 when the box is empty, and the key is ignored once a comma
    ''' exists. Typing 0 while the box holds just "0" gives "0," rather than "00". Digits 1 to 9 and
    ''' backspace pass, and every other key is dropped.
    ''' </summary>
    Private Sub txtRRadius_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRRadius.KeyPress
        With txtRRadius
            Select Case Asc(e.KeyChar)
                Case 44   'Komma
                Case 46   'Punkt
                Case Else
                    GoTo AndereTasten
            End Select

            If .Text.IndexOf(",") > -1 Then
                e.Handled = True
            Else
                If .Text.Length = 0 Then
                    .AppendText("0,")
                    e.Handled = True
                Else
                    .AppendText(",")
                    e.Handled = True
                End If
            End If

            Exit Sub

AndereTasten:
            Select Case Asc(e.KeyChar)
                Case 48   'Null
                    If .Text.IndexOf("0") = 0 And .Text.Length = 1 Then
                        .AppendText(",")
                        e.Handled = True
                    End If
                    Exit Sub

                Case 49 To 57  'Ziffern 1 bis 9
                    Exit Sub

                Case Keys.Back
                    Exit Sub

            End Select
            e.Handled = True
        End With
    End Sub

    ''' <summary>
    ''' A period is turned into a comma. With no comma yet, an empty or fully selected box becomes
    ''' "0,"; otherwise the comma goes in at the caret. A second comma is dropped. Digits and
    ''' backspace pass, and all other keys are suppressed.
    ''' </summary>
    Private Sub txtSpalt_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSpalt.KeyPress
        With txtSpalt
            Select Case Asc(e.KeyChar)
                Case 44   'Komma
                Case 46   'Punkt
                Case Else
                    GoTo AndereTasten
            End Select

            e.KeyChar = ","c   'Punkt wird Komma
            If InStr(.Text, ",") < 1 Then
                If .TextLength = 0 Or .SelectionLength = .TextLength Then
                    If .SelectionLength > 0 Then .Text = ""
                    .AppendText("0,")
                    e.Handled = True
                End If
            Else
                e.Handled = True
            End If

            Exit Sub

AndereTasten:
            Select Case Asc(e.KeyChar)
                Case 48 To 57  'alle Zahlen
                    Exit Sub

                Case Keys.Back
                    Exit Sub

            End Select
            e.Handled = True
        End With

    End Sub

    ''' <summary>
    ''' Same input rules as the gap box: one comma at most, with a period changed to a comma, plus
    ''' digits and backspace.
    ''' </summary>
    Private Sub txtSpannung_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSpannung.KeyPress
        With txtSpannung
            Select Case Asc(e.KeyChar)
                Case 44   'Komma
                Case 46   'Punkt
                Case Else
                    GoTo AndereTasten
            End Select

            e.KeyChar = ","c   'Punkt wird Komma
            If InStr(.Text, ",") < 1 Then
                If .TextLength = 0 Or .SelectionLength = .TextLength Then
                    If .SelectionLength > 0 Then .Text = ""
                    .AppendText("0,")
                    e.Handled = True
                End If
            Else
                e.Handled = True
            End If

            Exit Sub

AndereTasten:
            Select Case Asc(e.KeyChar)
                Case 48 To 57  'alle Zahlen
                    Exit Sub

                Case Keys.Back
                    Exit Sub

            End Select
            e.Handled = True
        End With
    End Sub

    ''' <summary>
    ''' Accepts whole numbers only, so no separator can be typed.
    ''' </summary>
    Private Sub txtPlatten_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPlatten.KeyPress
        With txtPlatten
            Select Case Asc(e.KeyChar)
                Case 48 To 57  'alle Zahlen
                Case Keys.Back
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub
#End Region
#Region "Buttons übereinander"
    ''' <summary>
    ''' Walks the control tree depth first. With bSubContainerAlso set, a control that has children
    ''' is searched rather than cleared itself. A Nothing container returns at once.
    ''' </summary>
    Private Sub ResetTextBox(ByVal oContainer As Object, _
                         Optional ByVal bSubContainerAlso As Boolean = True)

        If IsNothing(oContainer) Then Exit Sub
        For Each oControl As Control In oContainer.Controls
            If bSubContainerAlso AndAlso oControl.Controls.Count > 0 Then
                ResetTextBox(oControl, True)
            Else
                If TypeOf oControl Is TextBox Then _
                  CType(oControl, TextBox).Text = ""
            End If
        Next

    End Sub
    Private Sub btnKapaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKapaz.Click

        ' Emptiness is tested first because the numeric comparisons below cannot convert an empty
        ' string.
        If txtRRadius.Text = "" Or txtSpalt.Text = "" Or txtSpannung.Text = "" Or txtPlatten.Text = "" Then
            MessageBox.Show("Hallo! Ohne Zahlen nix los!")
            Exit Sub
        End If

        ' Each string is compared to 0 numerically. A zero radius, divisor or plate count stops
        ' here, while a gap of 0 is allowed.
        If txtRRadius.Text = 0 Or txtSpannung.Text = 0 Or txtPlatten.Text = 0 Then
            MessageBox.Show("Kein Wert darf Null sein!")
            Exit Sub
        End If

        If CType(txtSpalt.Text, Double) < 0 Then
            MessageBox.Show("Wert darf Null sein!")
            Exit Sub
        End If

        Rechnen()

    End Sub

    Private Sub btnNochmal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNochmal.Click
        ' Clears every text box on the form, including the txtKap and txtAbstand results, then
        ' returns the cursor to the radius box.
        ResetTextBox(Me)
        txtRRadius.Focus()
    End Sub

    Private Sub btnEnde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnde.Click
        Me.Close()
    End Sub
#End Region
End Class
