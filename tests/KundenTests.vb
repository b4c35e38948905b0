''' <summary>
''' Speichern, neuer Kunde, Suchen, Öffnen und Löschen, über die Knöpfe von Form1 und Suchfeld.
''' </summary>
Public Class KundenTests

    ''' <summary>
    ''' xUnit creates a new instance for each test, so every test starts without a counter file or
    ''' numbered records, and numbering begins at 0.
    ''' </summary>
    Public Sub New()
        KundenLoeschen()
    End Sub

    Private Sub Speichere(Karte As Form1, Name As String, Wohnort As String)
        ' Reset first clears the shown number, so each call saves a new record instead of
        ' overwriting the previous one.
        Karte.Resetbutton.PerformClick()
        Karte.TextBoxName.Text = Name
        Karte.TextBoxWohnort.Text = Wohnort
        Karte.TextBoxTelefon.Text = "0228 123"
        Karte.Speicherbutton.PerformClick()
    End Sub

    ''' <summary>
    ''' Meier is saved as record 0 and Schulz as record 1.
    ''' </summary>
    Private Function ZweiKunden() As Form1
        ZweiKunden = Neustart()
        Speichere(ZweiKunden, "Meier", "Bonn")
        Speichere(ZweiKunden, "Schulz", "Köln")
    End Function

    Private Function Suche(Karte As Form1, Text As String) As Suchfeld
        Karte.SuchenButton.PerformClick()
        Suche = My.MyProject.Forms.Suchfeld
        Suche.Sucheingabefeld.Text = Text
        Suche.Button1.PerformClick()
    End Function

    <Fact>
    Public Sub Speichern_legt_den_ersten_Kunden_unter_Nummer_0_an()
        Dim Karte = Neustart()
        ' The constructor removed the counter file, so no number has been issued yet.
        Assert.Equal("", Karte.ReadKundenDatensatznummer())
        Karte.TextBoxName.Text = "Meier"
        Karte.TextBoxBemerkung.Text = "Stammkunde"
        Karte.Speicherbutton.PerformClick()

        ' The first save writes "0" to the counter and creates 0.xml.
        Assert.Equal("0", Karte.ReadKundenDatensatznummer())
        Dim Kunde = Karte.loadItFunction("0")
        Assert.True(Kunde.KundenDaten)
        Assert.Equal("Meier", Kunde.Name)
        Assert.Equal("Stammkunde", Kunde.Bemerkung)
    End Sub

    <Fact>
    Public Sub Neuer_Kunde_leert_die_Karte_und_speichert_unter_neuer_Nummer()
        Dim Karte = Neustart()
        Speichere(Karte, "Meier", "Bonn")
        Karte.Resetbutton.PerformClick()
        Assert.All({Karte.TextBoxName, Karte.TextBoxWohnort, Karte.TextBoxTelefon}, Sub(Feld) Assert.Equal("", Feld.Text))

        Karte.TextBoxName.Text = "Schulz"
        Karte.Speicherbutton.PerformClick()
        ' Reset cleared the number, so the second save took the next one and left record 0
        ' unchanged.
        Assert.Equal("1", Karte.ReadKundenDatensatznummer())
        Assert.Equal("Meier", Karte.loadItFunction("0").Name)
        Assert.Equal("Schulz", Karte.loadItFunction("1").Name)
    End Sub

    <Fact>
    Public Sub Suche_listet_die_passenden_Kunden_und_leerer_Text_laesst_die_Liste()
        Dim Karte = ZweiKunden()

        Dim Suchen = Suche(Karte, "Kö")
        ' Only Schulz lives in Köln. The empty part between the dashes is a field that Speichere
        ' leaves blank, and the record number comes last.
        Assert.Equal({"Schulz -  - Köln - 1"}, Suchen.ListBox1.Items.Cast(Of String)())
        Suchen.Sucheingabefeld.Text = ""
        Suchen.Button1.PerformClick()
        ' An empty search text is expected to keep the previous list rather than clear it or list
        ' everyone.
        Assert.Equal({"Schulz -  - Köln - 1"}, Suchen.ListBox1.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub Geoeffneter_Kunde_wird_beim_Speichern_ueberschrieben()
        Dim Karte = ZweiKunden()
        ' Reset empties the shown number, so the later save overwrites record 0 only if opening
        ' via Button3 sets the number again.
        Karte.Resetbutton.PerformClick()

        Dim Suchen = Suche(Karte, "Meier")
        Suchen.ListBox1.SelectedIndex = 0
        Suchen.Button3.PerformClick()
        Assert.Equal("Bonn", Karte.TextBoxWohnort.Text)
        Karte.TextBoxTelefon.Text = "0228 999"
        Karte.Speicherbutton.PerformClick()

        ' The counter stays at 1, proving the save overwrote the record instead of allocating a
        ' new one.
        Assert.Equal("1", Karte.ReadKundenDatensatznummer())
        Assert.Equal("0228 999", Karte.loadItFunction("0").Telefon)
    End Sub

    <Fact>
    Public Sub Geloeschter_Kunde_verschwindet_aus_Liste_und_Suche()
        Dim Karte = ZweiKunden()

        ' Both customers share the phone prefix "0228", so both are listed.
        Dim Suchen = Suche(Karte, "0228")
        Assert.Equal(2, Suchen.ListBox1.Items.Count)
        Suchen.ListBox1.SelectedIndex = 0
        Suchen.Button2.PerformClick()
        Assert.Equal({"Schulz -  - Köln - 1"}, Suchen.ListBox1.Items.Cast(Of String)())
        ' The file of record 0 is gone, so loading it throws.
        Assert.ThrowsAny(Of Exception)(Function() Karte.loadItFunction("0"))

        ' Searching again with the same text must not bring the deleted record back.
        Suchen.Button1.PerformClick()
        Assert.Equal({"Schulz -  - Köln - 1"}, Suchen.ListBox1.Items.Cast(Of String)())
    End Sub
End Class
