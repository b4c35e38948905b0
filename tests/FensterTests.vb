''' <summary>
''' Das Hauptfenster mit seinen Fragen und Farben, und die Fenster, die es öffnet.
''' </summary>
Public Class FensterTests

    ''' <summary>
    ''' Controls(0) of each row is the label, since FrageHinzufuegen adds it first; this yields the
    ''' question texts in display order.
    ''' </summary>
    Private Function Fragen(Karte As Form1) As String()
        Return Karte.PanelFragen.Controls.Cast(Of Control)().Select(Function(Zeile) Zeile.Controls(0).Text).ToArray()
    End Function

    <Fact>
    Public Sub Knoepfe_oeffnen_Suche_Fragen_und_Farben()
        Dim Karte = Neustart()
        Karte.SuchenButton.PerformClick()
        Karte.FragenButton.PerformClick()
        Karte.FarbenButton.PerformClick()
        ' These are the same default instances that the buttons of Form1 show.
        With My.MyProject.Forms
            Assert.True(.Suchfeld.Visible AndAlso .Form3.Visible AndAlso .Form4.Visible)
        End With
    End Sub

    <Fact>
    Public Sub Form3_speichert_die_Fragen_und_nach_dem_Neustart_zeigt_Form1_sie()
        ' The shipped questions are read first and written back in Finally, so later tests and
        ' restarts see the original file even if an assertion fails.
        Dim Mitgeliefert As String = IO.File.ReadAllText(Datei("Fragen.txt"))
        Try
            Dim Karte = Neustart()
            Assert.Equal(Mitgeliefert.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries), Fragen(Karte))
            Karte.FragenButton.PerformClick()
            Dim Editor = My.MyProject.Forms.Form3
            Assert.Equal(Mitgeliefert, Editor.TextBox1.Text)

            Editor.TextBox1.Text = "Frage A" & vbCrLf & vbCrLf & "Frage B"
            ' Antworte is armed before the click, because the click blocks in a modal dialog. The
            ' timer fires inside that dialog's message loop and presses OK.
            Antworte("OK")
            Editor.Button1.PerformClick()
            ' The blank middle line is expected not to reach the file.
            Assert.Equal({"Frage A", "Frage B"}, IO.File.ReadAllLines(Datei("Fragen.txt")))
            ' Neustart runs Form1_Load again, which rebuilds the rows from the new file.
            Assert.Equal({"Frage A", "Frage B"}, Fragen(Neustart()))
        Finally
            IO.File.WriteAllText(Datei("Fragen.txt"), Mitgeliefert)
        End Try
    End Sub

    ' Jeder Knopf von Form4 und die Farbe des Teils von Form1, den er setzt; Ja und Nein vor den
    ' Zeilen, deren Farbe sie sonst erben.
    Private ReadOnly Teile As New Dictionary(Of String, Func(Of Form1, Color)) From {
        {"Button1", Function(K) K.BackColor},
        {"Button2", Function(K) K.BezeichnerBemerkung.ForeColor},
        {"Button3", Function(K) K.TextBoxBemerkung.BackColor},
        {"Button4", Function(K) K.TextBoxBemerkung.ForeColor},
        {"Button5", Function(K) K.Speicherbutton.BackColor},
        {"Button6", Function(K) K.Speicherbutton.ForeColor},
        {"Button8", Function(K) K.Resetbutton.BackColor},
        {"Button7", Function(K) K.Resetbutton.ForeColor},
        {"Button11", Function(K) LetzteFrage(K).Controls(1).BackColor},
        {"Button12", Function(K) LetzteFrage(K).Controls(2).BackColor},
        {"Button9", Function(K) LetzteFrage(K).Controls(0).ForeColor},
        {"Button10", Function(K) LetzteFrage(K).BackColor},
        {"Button13", Function(K) K.UnterschriftLinie.BackColor},
        {"Button14", Function(K) K.PanelFragen.BackColor}}

    ''' <summary>
    ''' The newest row is the last child of PanelFragen. Its Controls(1) and Controls(2) are the Ja
    ''' and Nein panels.
    ''' </summary>
    Private Shared Function LetzteFrage(Karte As Form1) As Control
        Return Karte.PanelFragen.Controls(Karte.PanelFragen.Controls.Count - 1)
    End Function

    <Fact>
    Public Sub Form4_faerbt_das_Hauptfenster_und_die_Farben_bleiben_nach_dem_Neustart()
        ' Black as an ARGB integer, -16777216, the value the colour dialog offers by default.
        Dim Schwarz As Integer = Color.Black.ToArgb()
        ' Without Farben.txt, Form1_Load applies no saved colours, so the test starts from the
        ' designer colours.
        IO.File.Delete(Datei("Farben.txt"))
        Try
            Dim Karte = Neustart()
            Karte.FarbenButton.PerformClick()
            Dim Farbfenster = My.MyProject.Forms.Form4
            Dim Lila As Color = Karte.PanelKunde.BackColor
            ' Cancel must leave the colour unchanged; the test expects Button14 to reach
            ' PanelKunde among the large panels.
            Antworte("Cancel")
            Farbfenster.Button14.PerformClick()
            Assert.Equal(Lila, Karte.PanelKunde.BackColor)

            ' Der Farbdialog schlägt Schwarz vor, was das Fenster und die Textfelder schon haben.
            Karte.BackColor = Color.White
            Karte.TextBoxBemerkung.BackColor = Color.White
            ' For each button, the colour is first checked not to be black, then the dialog is
            ' accepted with its default black, and the part must turn black.
            For Each Teil In Teile
                Assert.NotEqual(Schwarz, Teil.Value(Karte).ToArgb())
                Antworte("OK")
                CType(Farbfenster.Controls(Teil.Key), Button).PerformClick()
                Assert.Equal(Schwarz, Teil.Value(Karte).ToArgb())
            Next

            ' After the restart, every colour must come back from Farben.txt alone.
            Karte = Neustart()
            Assert.All(Teile.Values, Sub(Farbe) Assert.Equal(Schwarz, Farbe(Karte).ToArgb()))
        Finally
            IO.File.Delete(Datei("Farben.txt"))
        End Try
    End Sub
End Class
