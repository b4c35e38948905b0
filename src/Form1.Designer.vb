<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelKunde = New System.Windows.Forms.Panel()
        Me.PanelFragen = New System.Windows.Forms.Panel()
        Me.PanelUnterschrift = New System.Windows.Forms.Panel()
        Me.BezeichnerName = New System.Windows.Forms.Label()
        Me.BezeichnerAdresse = New System.Windows.Forms.Label()
        Me.BezeichnerWohnort = New System.Windows.Forms.Label()
        Me.BezeichnerTelefon = New System.Windows.Forms.Label()
        Me.BezeichnerEmail = New System.Windows.Forms.Label()
        Me.BezeichnerTermin = New System.Windows.Forms.Label()
        Me.BezeichnerBemerkung = New System.Windows.Forms.Label()
        Me.TextBoxName = New System.Windows.Forms.TextBox()
        Me.TextBoxAdresse = New System.Windows.Forms.TextBox()
        Me.TextBoxWohnort = New System.Windows.Forms.TextBox()
        Me.TextBoxTelefon = New System.Windows.Forms.TextBox()
        Me.TextBoxEmail = New System.Windows.Forms.TextBox()
        Me.TextBoxTermin = New System.Windows.Forms.TextBox()
        Me.TextBoxBemerkung = New System.Windows.Forms.TextBox()
        Me.Speicherbutton = New System.Windows.Forms.Button()
        Me.Resetbutton = New System.Windows.Forms.Button()
        Me.SuchenButton = New System.Windows.Forms.Button()
        Me.FragenButton = New System.Windows.Forms.Button()
        Me.FarbenButton = New System.Windows.Forms.Button()
        Me.UnterschriftLinie = New System.Windows.Forms.Panel()
        Me.LabelUnterschrift = New System.Windows.Forms.Label()
        Me.PanelKunde.SuspendLayout()
        Me.PanelFragen.SuspendLayout()
        Me.PanelUnterschrift.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelKunde
        '
        Me.PanelKunde.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanelKunde.Controls.Add(Me.BezeichnerName)
        Me.PanelKunde.Controls.Add(Me.BezeichnerAdresse)
        Me.PanelKunde.Controls.Add(Me.BezeichnerWohnort)
        Me.PanelKunde.Controls.Add(Me.BezeichnerTelefon)
        Me.PanelKunde.Controls.Add(Me.BezeichnerEmail)
        Me.PanelKunde.Controls.Add(Me.BezeichnerTermin)
        Me.PanelKunde.Controls.Add(Me.BezeichnerBemerkung)
        Me.PanelKunde.Controls.Add(Me.TextBoxName)
        Me.PanelKunde.Controls.Add(Me.TextBoxAdresse)
        Me.PanelKunde.Controls.Add(Me.TextBoxWohnort)
        Me.PanelKunde.Controls.Add(Me.TextBoxTelefon)
        Me.PanelKunde.Controls.Add(Me.TextBoxEmail)
        Me.PanelKunde.Controls.Add(Me.TextBoxTermin)
        Me.PanelKunde.Controls.Add(Me.TextBoxBemerkung)
        Me.PanelKunde.Controls.Add(Me.Speicherbutton)
        Me.PanelKunde.Controls.Add(Me.Resetbutton)
        Me.PanelKunde.Location = New System.Drawing.Point(12, 12)
        Me.PanelKunde.Name = "PanelKunde"
        Me.PanelKunde.Size = New System.Drawing.Size(480, 430)
        Me.PanelKunde.TabIndex = 0
        '
        'PanelFragen
        '
        Me.PanelFragen.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanelFragen.AutoScroll = True
        Me.PanelFragen.Location = New System.Drawing.Point(505, 12)
        Me.PanelFragen.Name = "PanelFragen"
        Me.PanelFragen.Size = New System.Drawing.Size(480, 430)
        Me.PanelFragen.TabIndex = 1
        '
        'PanelUnterschrift
        '
        Me.PanelUnterschrift.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanelUnterschrift.Controls.Add(Me.UnterschriftLinie)
        Me.PanelUnterschrift.Controls.Add(Me.LabelUnterschrift)
        Me.PanelUnterschrift.Location = New System.Drawing.Point(12, 455)
        Me.PanelUnterschrift.Name = "PanelUnterschrift"
        Me.PanelUnterschrift.Size = New System.Drawing.Size(973, 80)
        Me.PanelUnterschrift.TabIndex = 2
        '
        'BezeichnerName
        '
        Me.BezeichnerName.Location = New System.Drawing.Point(10, 15)
        Me.BezeichnerName.Name = "BezeichnerName"
        Me.BezeichnerName.Size = New System.Drawing.Size(100, 20)
        Me.BezeichnerName.TabIndex = 10
        Me.BezeichnerName.Text = "Name"
        '
        'TextBoxName
        '
        Me.TextBoxName.BackColor = System.Drawing.Color.Black
        Me.TextBoxName.ForeColor = System.Drawing.Color.White
        Me.TextBoxName.Location = New System.Drawing.Point(115, 12)
        Me.TextBoxName.Name = "TextBoxName"
        Me.TextBoxName.Size = New System.Drawing.Size(350, 22)
        Me.TextBoxName.TabIndex = 11
        '
        'BezeichnerAdresse
        '
        Me.BezeichnerAdresse.Location = New System.Drawing.Point(10, 55)
        Me.BezeichnerAdresse.Name = "BezeichnerAdresse"
        Me.BezeichnerAdresse.Size = New System.Drawing.Size(100, 20)
        Me.BezeichnerAdresse.TabIndex = 12
        Me.BezeichnerAdresse.Text = "Adresse"
        '
        'TextBoxAdresse
        '
        Me.TextBoxAdresse.BackColor = System.Drawing.Color.Black
        Me.TextBoxAdresse.ForeColor = System.Drawing.Color.White
        Me.TextBoxAdresse.Location = New System.Drawing.Point(115, 52)
        Me.TextBoxAdresse.Name = "TextBoxAdresse"
        Me.TextBoxAdresse.Size = New System.Drawing.Size(350, 22)
        Me.TextBoxAdresse.TabIndex = 13
        '
        'BezeichnerWohnort
        '
        Me.BezeichnerWohnort.Location = New System.Drawing.Point(10, 95)
        Me.BezeichnerWohnort.Name = "BezeichnerWohnort"
        Me.BezeichnerWohnort.Size = New System.Drawing.Size(100, 20)
        Me.BezeichnerWohnort.TabIndex = 14
        Me.BezeichnerWohnort.Text = "Wohnort"
        '
        'TextBoxWohnort
        '
        Me.TextBoxWohnort.BackColor = System.Drawing.Color.Black
        Me.TextBoxWohnort.ForeColor = System.Drawing.Color.White
        Me.TextBoxWohnort.Location = New System.Drawing.Point(115, 92)
        Me.TextBoxWohnort.Name = "TextBoxWohnort"
        Me.TextBoxWohnort.Size = New System.Drawing.Size(350, 22)
        Me.TextBoxWohnort.TabIndex = 15
        '
        'BezeichnerTelefon
        '
        Me.BezeichnerTelefon.Location = New System.Drawing.Point(10, 135)
        Me.BezeichnerTelefon.Name = "BezeichnerTelefon"
        Me.BezeichnerTelefon.Size = New System.Drawing.Size(100, 20)
        Me.BezeichnerTelefon.TabIndex = 16
        Me.BezeichnerTelefon.Text = "Telefon"
        '
        'TextBoxTelefon
        '
        Me.TextBoxTelefon.BackColor = System.Drawing.Color.Black
        Me.TextBoxTelefon.ForeColor = System.Drawing.Color.White
        Me.TextBoxTelefon.Location = New System.Drawing.Point(115, 132)
        Me.TextBoxTelefon.Name = "TextBoxTelefon"
        Me.TextBoxTelefon.Size = New System.Drawing.Size(350, 22)
        Me.TextBoxTelefon.TabIndex = 17
        '
        'BezeichnerEmail
        '
        Me.BezeichnerEmail.Location = New System.Drawing.Point(10, 175)
        Me.BezeichnerEmail.Name = "BezeichnerEmail"
        Me.BezeichnerEmail.Size = New System.Drawing.Size(100, 20)
        Me.BezeichnerEmail.TabIndex = 18
        Me.BezeichnerEmail.Text = "Email"
        '
        'TextBoxEmail
        '
        Me.TextBoxEmail.BackColor = System.Drawing.Color.Black
        Me.TextBoxEmail.ForeColor = System.Drawing.Color.White
        Me.TextBoxEmail.Location = New System.Drawing.Point(115, 172)
        Me.TextBoxEmail.Name = "TextBoxEmail"
        Me.TextBoxEmail.Size = New System.Drawing.Size(350, 22)
        Me.TextBoxEmail.TabIndex = 19
        '
        'BezeichnerTermin
        '
        Me.BezeichnerTermin.Location = New System.Drawing.Point(10, 215)
        Me.BezeichnerTermin.Name = "BezeichnerTermin"
        Me.BezeichnerTermin.Size = New System.Drawing.Size(100, 20)
        Me.BezeichnerTermin.TabIndex = 20
        Me.BezeichnerTermin.Text = "Termin"
        '
        'TextBoxTermin
        '
        Me.TextBoxTermin.BackColor = System.Drawing.Color.Black
        Me.TextBoxTermin.ForeColor = System.Drawing.Color.White
        Me.TextBoxTermin.Location = New System.Drawing.Point(115, 212)
        Me.TextBoxTermin.Name = "TextBoxTermin"
        Me.TextBoxTermin.Size = New System.Drawing.Size(350, 22)
        Me.TextBoxTermin.TabIndex = 21
        '
        'BezeichnerBemerkung
        '
        Me.BezeichnerBemerkung.Location = New System.Drawing.Point(10, 255)
        Me.BezeichnerBemerkung.Name = "BezeichnerBemerkung"
        Me.BezeichnerBemerkung.Size = New System.Drawing.Size(100, 20)
        Me.BezeichnerBemerkung.TabIndex = 22
        Me.BezeichnerBemerkung.Text = "Bemerkung"
        '
        'TextBoxBemerkung
        '
        Me.TextBoxBemerkung.BackColor = System.Drawing.Color.Black
        Me.TextBoxBemerkung.ForeColor = System.Drawing.Color.White
        Me.TextBoxBemerkung.Location = New System.Drawing.Point(115, 252)
        Me.TextBoxBemerkung.Multiline = True
        Me.TextBoxBemerkung.Name = "TextBoxBemerkung"
        Me.TextBoxBemerkung.Size = New System.Drawing.Size(350, 100)
        Me.TextBoxBemerkung.TabIndex = 23
        '
        'Speicherbutton
        '
        Me.Speicherbutton.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Speicherbutton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Speicherbutton.ForeColor = System.Drawing.Color.White
        Me.Speicherbutton.Location = New System.Drawing.Point(115, 365)
        Me.Speicherbutton.Name = "Speicherbutton"
        Me.Speicherbutton.Size = New System.Drawing.Size(155, 50)
        Me.Speicherbutton.TabIndex = 30
        Me.Speicherbutton.Text = "Speichern"
        Me.Speicherbutton.UseVisualStyleBackColor = False
        '
        'Resetbutton
        '
        Me.Resetbutton.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Resetbutton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Resetbutton.ForeColor = System.Drawing.Color.White
        Me.Resetbutton.Location = New System.Drawing.Point(310, 365)
        Me.Resetbutton.Name = "Resetbutton"
        Me.Resetbutton.Size = New System.Drawing.Size(155, 50)
        Me.Resetbutton.TabIndex = 31
        Me.Resetbutton.Text = "Neuer Kunde"
        Me.Resetbutton.UseVisualStyleBackColor = False
        '
        'SuchenButton
        '
        Me.SuchenButton.BackColor = System.Drawing.Color.Indigo
        Me.SuchenButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuchenButton.ForeColor = System.Drawing.Color.White
        Me.SuchenButton.Location = New System.Drawing.Point(12, 548)
        Me.SuchenButton.Name = "SuchenButton"
        Me.SuchenButton.Size = New System.Drawing.Size(155, 40)
        Me.SuchenButton.TabIndex = 32
        Me.SuchenButton.Text = "Kunden suchen"
        Me.SuchenButton.UseVisualStyleBackColor = False
        '
        'FragenButton
        '
        Me.FragenButton.BackColor = System.Drawing.Color.Indigo
        Me.FragenButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FragenButton.ForeColor = System.Drawing.Color.White
        Me.FragenButton.Location = New System.Drawing.Point(180, 548)
        Me.FragenButton.Name = "FragenButton"
        Me.FragenButton.Size = New System.Drawing.Size(155, 40)
        Me.FragenButton.TabIndex = 33
        Me.FragenButton.Text = "Fragen bearbeiten"
        Me.FragenButton.UseVisualStyleBackColor = False
        '
        'FarbenButton
        '
        Me.FarbenButton.BackColor = System.Drawing.Color.Indigo
        Me.FarbenButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FarbenButton.ForeColor = System.Drawing.Color.White
        Me.FarbenButton.Location = New System.Drawing.Point(348, 548)
        Me.FarbenButton.Name = "FarbenButton"
        Me.FarbenButton.Size = New System.Drawing.Size(155, 40)
        Me.FarbenButton.TabIndex = 34
        Me.FarbenButton.Text = "Farben anpassen"
        Me.FarbenButton.UseVisualStyleBackColor = False
        '
        'UnterschriftLinie
        '
        Me.UnterschriftLinie.BackColor = System.Drawing.Color.White
        Me.UnterschriftLinie.Location = New System.Drawing.Point(20, 40)
        Me.UnterschriftLinie.Name = "UnterschriftLinie"
        Me.UnterschriftLinie.Size = New System.Drawing.Size(450, 2)
        Me.UnterschriftLinie.TabIndex = 40
        '
        'LabelUnterschrift
        '
        Me.LabelUnterschrift.Location = New System.Drawing.Point(20, 47)
        Me.LabelUnterschrift.Name = "LabelUnterschrift"
        Me.LabelUnterschrift.Size = New System.Drawing.Size(200, 20)
        Me.LabelUnterschrift.TabIndex = 41
        Me.LabelUnterschrift.Text = "Unterschrift"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(997, 600)
        Me.Controls.Add(Me.FarbenButton)
        Me.Controls.Add(Me.FragenButton)
        Me.Controls.Add(Me.SuchenButton)
        Me.Controls.Add(Me.PanelUnterschrift)
        Me.Controls.Add(Me.PanelFragen)
        Me.Controls.Add(Me.PanelKunde)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.Name = "Form1"
        Me.Text = "Kundenkartei"
        Me.PanelKunde.ResumeLayout(False)
        Me.PanelKunde.PerformLayout()
        Me.PanelFragen.ResumeLayout(False)
        Me.PanelUnterschrift.ResumeLayout(False)
        Me.PanelUnterschrift.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelKunde As Panel
    Friend WithEvents PanelFragen As Panel
    Friend WithEvents PanelUnterschrift As Panel
    Friend WithEvents BezeichnerName As Label
    Friend WithEvents BezeichnerAdresse As Label
    Friend WithEvents BezeichnerWohnort As Label
    Friend WithEvents BezeichnerTelefon As Label
    Friend WithEvents BezeichnerEmail As Label
    Friend WithEvents BezeichnerTermin As Label
    Friend WithEvents BezeichnerBemerkung As Label
    Friend WithEvents TextBoxName As TextBox
    Friend WithEvents TextBoxAdresse As TextBox
    Friend WithEvents TextBoxWohnort As TextBox
    Friend WithEvents TextBoxTelefon As TextBox
    Friend WithEvents TextBoxEmail As TextBox
    Friend WithEvents TextBoxTermin As TextBox
    Friend WithEvents TextBoxBemerkung As TextBox
    Friend WithEvents Speicherbutton As Button
    Friend WithEvents Resetbutton As Button
    Friend WithEvents SuchenButton As Button
    Friend WithEvents FragenButton As Button
    Friend WithEvents FarbenButton As Button
    Friend WithEvents UnterschriftLinie As Panel
    Friend WithEvents LabelUnterschrift As Label
End Class
