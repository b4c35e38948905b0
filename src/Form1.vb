''' <summary>
''' Das Hauptfenster: die Kundenkarte, die Fragen und die Unterschrift. Alle Daten liegen im
''' Programmordner: die Fragen, die letzte Datensatznummer, je Kunde eine Datei und die Farben.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Ein Kundendatensatz, wie er in seiner Datei steht.
    ''' </summary>
    Public Class EinDingens
        ''' <summary>
        ''' Set to True on every save by Speicherbutton_Click; no method in this class reads it
        ''' back.
        ''' </summary>
        Public KundenDaten As Boolean
        Public Name As String
        Public Adresse As String
        Public Wohnort As String
        Public Telefon As String
        Public Email As String
        Public Termin As String
        Public Bemerkung As String
    End Class

    ' Die Nummer des gezeigten Datensatzes; leer für einen neuen Kunden.
    Private AktuellGezeigteNummer As String = ""
    ' Die gespeicherten Farben, nach dem Namen der Methode, die sie setzt.
    Private Farben As New Dictionary(Of String, Integer)
    ''' <summary>
    ''' FrageHinzufuegen fills these four lists together, so index i in each list belongs to
    ''' question i. FarbeAnwenden colours every control in a list, so a colour reaches all question
    ''' rows, labels and answer panels at once.
    ''' </summary>
    Private FragenZeilen As New List(Of Control)
    Private FragenLabels As New List(Of Control)
    Private JaPanels As New List(Of Control)
    Private NeinPanels As New List(Of Control)

    ''' <summary>
    ''' Every file the program uses is resolved against the application's base directory, not the
    ''' current working directory.
    ''' </summary>
    Private Function Datei(Name As String) As String
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Name)
    End Function

    Public Function GetSpeicherVerzeichnisFragen() As String
        Return Datei("Fragen.txt")
    End Function

    Private Function Textfelder() As Control()
        Return {TextBoxName, TextBoxAdresse, TextBoxWohnort, TextBoxTelefon, TextBoxEmail, TextBoxTermin, TextBoxBemerkung}
    End Function

    Private Function Bezeichner() As Control()
        Return {BezeichnerName, BezeichnerAdresse, BezeichnerWohnort, BezeichnerTelefon, BezeichnerEmail, BezeichnerTermin, BezeichnerBemerkung}
    End Function

    ''' <summary>
    ''' Questions are read one line per row, in file order.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim MeinStreamReader As New StreamReader(GetSpeicherVerzeichnisFragen())
        Dim Zeile As String = MeinStreamReader.ReadLine()
        Do While Zeile IsNot Nothing
            FrageHinzufuegen(Zeile)
            Zeile = MeinStreamReader.ReadLine()
        Loop
        MeinStreamReader.Close()

        ' Colours are applied only after the question rows exist, because FarbeAnwenden colours
        ' whatever is in FragenZeilen and the other lists at that moment. Read earlier, the saved
        ' colours would miss the rows.
        If File.Exists(Datei("Farben.txt")) Then
            MeinStreamReader = New StreamReader(Datei("Farben.txt"))
            ' Each entry has the form "Key=ARGB". For example, "SetFormBG=-16777216" splits into
            ' the key and the integer ARGB value of black. Entries are kept in Farben so that
            ' FarbeWaehlen later rewrites them together with the new one.
            For Each Eintrag As String In MeinStreamReader.ReadToEnd().Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
                Dim Teile() As String = Eintrag.Split("=")
                Farben(Teile(0)) = CInt(Teile(1))
                FarbeAnwenden(Teile(0), Color.FromArgb(Farben(Teile(0))))
            Next
            MeinStreamReader.Close()
        End If
    End Sub

    ''' <summary>
    ''' Eine Zeile im Fragenpanel: die Frage und je ein Panel "Ja" und "Nein" mit einem Kästchen.
    ''' </summary>
    Private Sub FrageHinzufuegen(Frage As String)
        ' Rows stack downwards: 30 pixels high at a pitch of 35. The first row sits at y=5 and the
        ' third (Count=2) at y=75.
        Dim FragenZeile As New Panel With {.Location = New Point(5, 5 + 35 * FragenZeilen.Count), .Size = New Size(450, 30)}
        Dim FrageLabel As New Label With {.Text = Frage, .Location = New Point(5, 6), .Size = New Size(310, 20)}
        Dim PanelJa As Panel = AntwortPanel("Ja", 320)
        Dim PanelNein As Panel = AntwortPanel("Nein", 385)
        ' The order of the children is label, Ja, Nein, so Controls(0), (1) and (2) of a row are
        ' these three in this order. The tests rely on that order.
        FragenZeile.Controls.AddRange({FrageLabel, PanelJa, PanelNein})
        PanelFragen.Controls.Add(FragenZeile)
        FragenZeilen.Add(FragenZeile)
        FragenLabels.Add(FrageLabel)
        JaPanels.Add(PanelJa)
        NeinPanels.Add(PanelNein)
    End Sub

    ''' <summary>
    ''' The result is returned through the function-name variable. The answer panel is 65 pixels
    ''' wide starting at Links, so Ja (320) ends where Nein (385) begins, and Nein ends at 450, the
    ''' row width.
    ''' </summary>
    Private Function AntwortPanel(Antwort As String, Links As Integer) As Panel
        AntwortPanel = New Panel With {.Location = New Point(Links, 2), .Size = New Size(65, 26)}
        AntwortPanel.Controls.Add(New CheckBox With {.Text = Antwort, .Location = New Point(5, 2), .Size = New Size(58, 22)})
    End Function

    Private Function Datensatzdatei(nummer As String) As String
        Return Datei(nummer & ".xml")
    End Function

    ''' <summary>
    ''' Die zuletzt vergebene Datensatznummer; leer, solange kein Kunde gespeichert wurde.
    ''' </summary>
    Public Function ReadKundenDatensatznummer() As String
        ' An empty string here is what Speicherbutton_Click takes as "no customer saved yet", so
        ' the first number becomes 0.
        If Not File.Exists(Datei("Datensatznummer.txt")) Then Return ""
        Dim MeinStreamReader As New StreamReader(Datei("Datensatznummer.txt"))
        ' Trim removes a trailing line break or spaces around the stored number.
        ReadKundenDatensatznummer = MeinStreamReader.ReadToEnd().Trim()
        MeinStreamReader.Close()
    End Function

    ''' <summary>
    ''' Liest einen Datensatz; einen fehlenden meldet eine Ausnahme.
    ''' </summary>
    Public Function loadItFunction(nummer As String) As EinDingens
        ' The number maps to "<nummer>.xml" in the program folder. A missing file makes the
        ' StreamReader constructor throw, and Using closes the reader even when deserialising
        ' fails.
        Using MeinStreamReader As New StreamReader(Datensatzdatei(nummer))
            Return New XmlSerializer(GetType(EinDingens)).Deserialize(MeinStreamReader)
        End Using
    End Function

    ''' <summary>
    ''' Once set, the next click on Speicherbutton overwrites this record instead of allocating a
    ''' new number.
    ''' </summary>
    Public Sub SetAktuellGezeigteNummer(nummer As String)
        AktuellGezeigteNummer = nummer
    End Sub

    ''' <summary>
    ''' Only fills the text boxes and leaves AktuellGezeigteNummer unchanged. A caller opening a
    ''' record must also call SetAktuellGezeigteNummer, otherwise saving creates a new record.
    ''' </summary>
    Public Sub FillScreen(Kunde As EinDingens)
        TextBoxName.Text = Kunde.Name
        TextBoxAdresse.Text = Kunde.Adresse
        TextBoxWohnort.Text = Kunde.Wohnort
        TextBoxTelefon.Text = Kunde.Telefon
        TextBoxEmail.Text = Kunde.Email
        TextBoxTermin.Text = Kunde.Termin
        TextBoxBemerkung.Text = Kunde.Bemerkung
    End Sub

    Public Sub loescheKunde(nummer As Integer)
        ' Neither the shown number nor Datensatznummer.txt changes. Deleting the highest record
        ' therefore does not free its number for reuse.
        File.Delete(Datensatzdatei(nummer))
    End Sub

    ''' <summary>
    ''' Speichert die Karte: über den gezeigten Datensatz, sonst unter der nächsten Nummer, die dann
    ''' der gezeigte Datensatz ist.
    ''' </summary>
    Private Sub Speicherbutton_Click(sender As Object, e As EventArgs) Handles Speicherbutton.Click
        Dim Kunde As New EinDingens With {.KundenDaten = True, .Name = TextBoxName.Text, .Adresse = TextBoxAdresse.Text,
            .Wohnort = TextBoxWohnort.Text, .Telefon = TextBoxTelefon.Text, .Email = TextBoxEmail.Text,
            .Termin = TextBoxTermin.Text, .Bemerkung = TextBoxBemerkung.Text}
        ' Example: Datensatznummer.txt holds "4", so the new record becomes "5" and 5 is written
        ' back. The counter file is written before the record file.
        If AktuellGezeigteNummer = "" Then
            Dim Letzte As String = ReadKundenDatensatznummer()
            AktuellGezeigteNummer = If(Letzte = "", 0, Val(Letzte) + 1).ToString()
            Dim MeinStreamWriter As New StreamWriter(Datei("Datensatznummer.txt"))
            MeinStreamWriter.Write(AktuellGezeigteNummer)
            MeinStreamWriter.Close()
        End If
        ' The whole record is serialised again, replacing any earlier file with the same number.
        Using MeinStreamWriter As New StreamWriter(Datensatzdatei(AktuellGezeigteNummer))
            Call New XmlSerializer(GetType(EinDingens)).Serialize(MeinStreamWriter, Kunde)
        End Using
    End Sub

    Private Sub Resetbutton_Click(sender As Object, e As EventArgs) Handles Resetbutton.Click
        For Each Feld As Control In Textfelder()
            Feld.Text = ""
        Next
        ' Clearing the number makes the next save allocate a new record; the file of the
        ' previously shown record stays on disk.
        AktuellGezeigteNummer = ""
    End Sub

    Private Sub SuchenButton_Click(sender As Object, e As EventArgs) Handles SuchenButton.Click
        Suchfeld.Show()
        Suchfeld.BringToFront()
    End Sub

    Private Sub FragenButton_Click(sender As Object, e As EventArgs) Handles FragenButton.Click
        Form3.Show()
        Form3.BringToFront()
    End Sub

    Private Sub FarbenButton_Click(sender As Object, e As EventArgs) Handles FarbenButton.Click
        Form4.Show()
        Form4.BringToFront()
    End Sub

    ''' <summary>
    ''' Fragt nach einer Farbe; bei OK bekommt sie der Teil des Fensters, und sie wird gespeichert.
    ''' </summary>
    Private Sub FarbeWaehlen(Teil As String)
        Dim Farbdialog As New ColorDialog()
        ' On Cancel nothing is applied and Farben.txt is not rewritten.
        If Farbdialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        FarbeAnwenden(Teil, Farbdialog.Color)
        Farben(Teil) = Farbdialog.Color.ToArgb()
        ' The file is rewritten from the whole dictionary, one "Key=ARGB" line per part, so
        ' earlier choices are kept.
        Dim MeinStreamWriter As New StreamWriter(Datei("Farben.txt"))
        For Each Eintrag In Farben
            MeinStreamWriter.WriteLine(Eintrag.Key & "=" & Eintrag.Value)
        Next
        MeinStreamWriter.Close()
    End Sub

    Private Sub FarbeAnwenden(Teil As String, Farbe As Color)
        ' Keys match the public setter names below. An unknown key from Farben.txt matches no
        ' case, so it is kept in Farben but colours nothing.
        Select Case Teil
            Case "SetFormBG" : BackColor = Farbe
            Case "BezeichnerSetColor" : Faerben(Bezeichner(), Farbe, True)
            Case "textfeldsethintergrund" : Faerben(Textfelder(), Farbe, False)
            Case "textfeldsetvordergrund" : Faerben(Textfelder(), Farbe, True)
            Case "SpeicherbuttonHintergrund" : Speicherbutton.BackColor = Farbe
            Case "SpeicherbuttonVordergrund" : Speicherbutton.ForeColor = Farbe
            Case "ResetbuttonHintergrund" : Resetbutton.BackColor = Farbe
            Case "ResetbuttonVordergrund" : Resetbutton.ForeColor = Farbe
            Case "FragenPanelHintergrundSet" : Faerben(FragenZeilen, Farbe, False)
            Case "FrageFarbeSet" : Faerben(FragenLabels, Farbe, True)
            Case "PanelJaSet" : Faerben(JaPanels, Farbe, False)
            Case "PanelNeinSet" : Faerben(NeinPanels, Farbe, False)
            Case "SetUnterschriftFarbe" : UnterschriftLinie.BackColor = Farbe
            Case "setGrossePaneelen" : Faerben({PanelKunde, PanelFragen, PanelUnterschrift}, Farbe, False)
        End Select
    End Sub

    ''' <summary>
    ''' Vordergrund chooses ForeColor, for example for label text; otherwise BackColor is set.
    ''' </summary>
    Private Sub Faerben(Teile As IEnumerable(Of Control), Farbe As Color, Vordergrund As Boolean)
        For Each Teil As Control In Teile
            If Vordergrund Then Teil.ForeColor = Farbe Else Teil.BackColor = Farbe
        Next
    End Sub

    ''' <summary>
    ''' Each public setter passes its own name as the key, which FarbeAnwenden maps to a part of the
    ''' window and Farben.txt stores.
    ''' </summary>
    Public Sub SetFormBG()
        FarbeWaehlen("SetFormBG")
    End Sub

    Public Sub BezeichnerSetColor()
        FarbeWaehlen("BezeichnerSetColor")
    End Sub

    Public Sub textfeldsethintergrund()
        FarbeWaehlen("textfeldsethintergrund")
    End Sub

    Public Sub textfeldsetvordergrund()
        FarbeWaehlen("textfeldsetvordergrund")
    End Sub

    Public Sub SpeicherbuttonHintergrund()
        FarbeWaehlen("SpeicherbuttonHintergrund")
    End Sub

    Public Sub SpeicherbuttonVordergrund()
        FarbeWaehlen("SpeicherbuttonVordergrund")
    End Sub

    Public Sub ResetbuttonHintergrund()
        FarbeWaehlen("ResetbuttonHintergrund")
    End Sub

    Public Sub ResetbuttonVordergrund()
        FarbeWaehlen("ResetbuttonVordergrund")
    End Sub

    Public Sub FragenPanelHintergrundSet()
        FarbeWaehlen("FragenPanelHintergrundSet")
    End Sub

    Public Sub FrageFarbeSet()
        FarbeWaehlen("FrageFarbeSet")
    End Sub

    Public Sub PanelJaSet()
        FarbeWaehlen("PanelJaSet")
    End Sub

    Public Sub PanelNeinSet()
        FarbeWaehlen("PanelNeinSet")
    End Sub

    Public Sub SetUnterschriftFarbe()
        FarbeWaehlen("SetUnterschriftFarbe")
    End Sub

    Public Sub setGrossePaneelen()
        FarbeWaehlen("setGrossePaneelen")
    End Sub
End Class
