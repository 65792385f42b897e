<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDrehkoKap
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDrehkoKap))
        Me.lblTitel = New System.Windows.Forms.Label
        Me.lblText = New System.Windows.Forms.Label
        Me.lblRRadius = New System.Windows.Forms.Label
        Me.txtRRadius = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblSpalt = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtSpalt = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtSpannung = New System.Windows.Forms.TextBox
        Me.lblSpannung = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtPlatten = New System.Windows.Forms.TextBox
        Me.lblPlatten = New System.Windows.Forms.Label
        Me.btnKapaz = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtKap = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.btnNochmal = New System.Windows.Forms.Button
        Me.btnEnde = New System.Windows.Forms.Button
        Me.txtAbstand = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitel
        '
        Me.lblTitel.AutoSize = True
        Me.lblTitel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitel.Location = New System.Drawing.Point(156, 9)
        Me.lblTitel.Name = "lblTitel"
        Me.lblTitel.Size = New System.Drawing.Size(363, 16)
        Me.lblTitel.TabIndex = 8
        Me.lblTitel.Text = "Welche Kapazität bekommt mein Drehkondensator?"
        '
        'lblText
        '
        Me.lblText.AutoSize = True
        Me.lblText.BackColor = System.Drawing.Color.LightSalmon
        Me.lblText.Location = New System.Drawing.Point(136, 39)
        Me.lblText.Name = "lblText"
        Me.lblText.Size = New System.Drawing.Size(389, 65)
        Me.lblText.TabIndex = 24
        Me.lblText.Text = resources.GetString("lblText.Text")
        '
        'lblRRadius
        '
        Me.lblRRadius.AutoSize = True
        Me.lblRRadius.Location = New System.Drawing.Point(18, 307)
        Me.lblRRadius.MinimumSize = New System.Drawing.Size(130, 13)
        Me.lblRRadius.Name = "lblRRadius"
        Me.lblRRadius.Size = New System.Drawing.Size(130, 13)
        Me.lblRRadius.TabIndex = 44
        Me.lblRRadius.Text = "Radius Rotorplatte R:"
        Me.lblRRadius.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRRadius
        '
        Me.txtRRadius.Location = New System.Drawing.Point(149, 304)
        Me.txtRRadius.Name = "txtRRadius"
        Me.txtRRadius.Size = New System.Drawing.Size(40, 20)
        Me.txtRRadius.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(195, 307)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(23, 13)
        Me.Label8.TabIndex = 46
        Me.Label8.Text = "mm"
        '
        'lblSpalt
        '
        Me.lblSpalt.AutoSize = True
        Me.lblSpalt.Location = New System.Drawing.Point(18, 333)
        Me.lblSpalt.MinimumSize = New System.Drawing.Size(130, 13)
        Me.lblSpalt.Name = "lblSpalt"
        Me.lblSpalt.Size = New System.Drawing.Size(130, 13)
        Me.lblSpalt.TabIndex = 47
        Me.lblSpalt.Text = "Spalt S:"
        Me.lblSpalt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(195, 333)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 49
        Me.Label2.Text = "mm"
        '
        'txtSpalt
        '
        Me.txtSpalt.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.txtSpalt.Location = New System.Drawing.Point(149, 330)
        Me.txtSpalt.Name = "txtSpalt"
        Me.txtSpalt.Size = New System.Drawing.Size(40, 20)
        Me.txtSpalt.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(195, 359)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 13)
        Me.Label5.TabIndex = 52
        Me.Label5.Text = "kV"
        '
        'txtSpannung
        '
        Me.txtSpannung.Location = New System.Drawing.Point(149, 356)
        Me.txtSpannung.Name = "txtSpannung"
        Me.txtSpannung.Size = New System.Drawing.Size(40, 20)
        Me.txtSpannung.TabIndex = 2
        '
        'lblSpannung
        '
        Me.lblSpannung.AutoSize = True
        Me.lblSpannung.Location = New System.Drawing.Point(18, 359)
        Me.lblSpannung.MinimumSize = New System.Drawing.Size(130, 13)
        Me.lblSpannung.Name = "lblSpannung"
        Me.lblSpannung.Size = New System.Drawing.Size(130, 13)
        Me.lblSpannung.TabIndex = 51
        Me.lblSpannung.Text = "Spannungsfestigkeit:"
        Me.lblSpannung.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(291, 333)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(156, 13)
        Me.Label4.TabIndex = 54
        Me.Label4.Text = "erforderlicher Plattenabstand D:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPlatten
        '
        Me.txtPlatten.Location = New System.Drawing.Point(149, 382)
        Me.txtPlatten.Name = "txtPlatten"
        Me.txtPlatten.Size = New System.Drawing.Size(40, 20)
        Me.txtPlatten.TabIndex = 3
        '
        'lblPlatten
        '
        Me.lblPlatten.AutoSize = True
        Me.lblPlatten.Location = New System.Drawing.Point(18, 385)
        Me.lblPlatten.MinimumSize = New System.Drawing.Size(130, 13)
        Me.lblPlatten.Name = "lblPlatten"
        Me.lblPlatten.Size = New System.Drawing.Size(130, 13)
        Me.lblPlatten.TabIndex = 58
        Me.lblPlatten.Text = "Anzahl der Rotorplatten:"
        Me.lblPlatten.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnKapaz
        '
        Me.btnKapaz.Location = New System.Drawing.Point(90, 418)
        Me.btnKapaz.Name = "btnKapaz"
        Me.btnKapaz.Size = New System.Drawing.Size(75, 23)
        Me.btnKapaz.TabIndex = 4
        Me.btnKapaz.Text = "Kapazität"
        Me.btnKapaz.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(499, 307)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(21, 13)
        Me.Label10.TabIndex = 62
        Me.Label10.Text = "pF"
        '
        'txtKap
        '
        Me.txtKap.Location = New System.Drawing.Point(453, 304)
        Me.txtKap.Name = "txtKap"
        Me.txtKap.Size = New System.Drawing.Size(40, 20)
        Me.txtKap.TabIndex = 61
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(302, 307)
        Me.Label7.MinimumSize = New System.Drawing.Size(145, 13)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(145, 13)
        Me.Label7.TabIndex = 60
        Me.Label7.Text = "Die Kapazität beträgt rund:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnNochmal
        '
        Me.btnNochmal.Location = New System.Drawing.Point(300, 418)
        Me.btnNochmal.Name = "btnNochmal"
        Me.btnNochmal.Size = New System.Drawing.Size(75, 23)
        Me.btnNochmal.TabIndex = 5
        Me.btnNochmal.Text = "Nochmal"
        Me.btnNochmal.UseVisualStyleBackColor = True
        '
        'btnEnde
        '
        Me.btnEnde.Location = New System.Drawing.Point(519, 418)
        Me.btnEnde.Name = "btnEnde"
        Me.btnEnde.Size = New System.Drawing.Size(75, 23)
        Me.btnEnde.TabIndex = 6
        Me.btnEnde.Text = "Beenden"
        Me.btnEnde.UseVisualStyleBackColor = True
        '
        'txtAbstand
        '
        Me.txtAbstand.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.txtAbstand.BackColor = System.Drawing.SystemColors.Window
        Me.txtAbstand.Location = New System.Drawing.Point(453, 330)
        Me.txtAbstand.Name = "txtAbstand"
        Me.txtAbstand.ReadOnly = True
        Me.txtAbstand.Size = New System.Drawing.Size(40, 20)
        Me.txtAbstand.TabIndex = 65
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(499, 333)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(25, 13)
        Me.Label9.TabIndex = 66
        Me.Label9.Text = "mm"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(21, 115)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(200, 170)
        Me.PictureBox1.TabIndex = 67
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(249, 115)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(200, 170)
        Me.PictureBox2.TabIndex = 68
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(453, 115)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(200, 170)
        Me.PictureBox3.TabIndex = 69
        Me.PictureBox3.TabStop = False
        '
        'frmDrehkoKap
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(674, 458)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtAbstand)
        Me.Controls.Add(Me.btnNochmal)
        Me.Controls.Add(Me.btnEnde)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtKap)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.btnKapaz)
        Me.Controls.Add(Me.txtPlatten)
        Me.Controls.Add(Me.lblPlatten)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtSpannung)
        Me.Controls.Add(Me.lblSpannung)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtSpalt)
        Me.Controls.Add(Me.lblSpalt)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtRRadius)
        Me.Controls.Add(Me.lblRRadius)
        Me.Controls.Add(Me.lblText)
        Me.Controls.Add(Me.lblTitel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmDrehkoKap"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DrehkoKap - Drehkoberechnung von GARREDOR"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitel As System.Windows.Forms.Label
    Friend WithEvents lblText As System.Windows.Forms.Label
    Friend WithEvents lblRRadius As System.Windows.Forms.Label
    Friend WithEvents txtRRadius As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblSpalt As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSpalt As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtSpannung As System.Windows.Forms.TextBox
    Friend WithEvents lblSpannung As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtPlatten As System.Windows.Forms.TextBox
    Friend WithEvents lblPlatten As System.Windows.Forms.Label
    Friend WithEvents btnKapaz As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtKap As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnNochmal As System.Windows.Forms.Button
    Friend WithEvents btnEnde As System.Windows.Forms.Button
    Friend WithEvents txtAbstand As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox

End Class
