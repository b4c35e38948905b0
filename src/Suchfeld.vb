''' <summary>
''' Searches stored customer records for a text and lets the user open or delete a hit. Button1
''' walks record numbers from 0 up to the value read from Form1 and loads each one through
''' Form1.loadItFunction. It lists records flagged KundenDaten whose Name, Adresse, Bemerkung,
''' Telefon, Wohnort, Termin or Email contains the text. Each list entry ends in its record number,
''' which opening and deleting parse back out and hand to Form1.
''' </summary>
Public Class Suchfeld

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' An empty search box does nothing and leaves the previous results in the list.
        If Me.Sucheingabefeld.Text <> "" Then
            ListBox1.Items.Clear()
            Dim i As Integer
            ' Val turns non-numeric text into 0, and the loop bound is inclusive, so a value of 3
            ' tries records 0, 1, 2 and 3.
            i = Val(Form1.ReadKundenDatensatznummer())
            Dim tmp As Form1.EinDingens
            tmp = New Form1.EinDingens()
            For ix = 0 To i
                ' A record that fails to load or throws while being tested is skipped by the empty
                ' Catch, so one bad entry does not stop the search.
                Try
                    tmp = Form1.loadItFunction(ix.ToString)
                    If tmp.KundenDaten = True Then
                        ' String.Contains is case-sensitive, and the ElseIf chain adds a record at
                        ' most once even when several fields match.
                        If tmp.Name.Contains(Sucheingabefeld.Text) And Not ListBox1.Items.Contains(ix.ToString) Then
                            ' The entry reads like "N - A - W - 7"; EintragÖffnen and Button2 take
                            ' the last space-separated piece, here 7, as the record number.
                            ListBox1.Items.Add(tmp.Name + " - " + tmp.Adresse + " - " + tmp.Wohnort + " - " + ix.ToString)
                        ElseIf tmp.Adresse.Contains(Sucheingabefeld.Text) And Not ListBox1.Items.Contains(ix.ToString) Then
                            ListBox1.Items.Add(tmp.Name + " - " + tmp.Adresse + " - " + tmp.Wohnort + " - " + ix.ToString)
                        ElseIf tmp.Bemerkung.Contains(Sucheingabefeld.Text) And Not ListBox1.Items.Contains(ix.ToString) Then
                            ListBox1.Items.Add(tmp.Name + " - " + tmp.Adresse + " - " + tmp.Wohnort + " - " + ix.ToString)
                        ElseIf tmp.Telefon.Contains(Sucheingabefeld.Text) And Not ListBox1.Items.Contains(ix.ToString) Then
                            ListBox1.Items.Add(tmp.Name + " - " + tmp.Adresse + " - " + tmp.Wohnort + " - " + ix.ToString)
                        ElseIf tmp.Wohnort.Contains(Sucheingabefeld.Text) And Not ListBox1.Items.Contains(ix.ToString) Then
                            ListBox1.Items.Add(tmp.Name + " - " + tmp.Adresse + " - " + tmp.Wohnort + " - " + ix.ToString)
                        ElseIf tmp.Termin.Contains(Sucheingabefeld.Text) And Not ListBox1.Items.Contains(ix.ToString) Then
                            ListBox1.Items.Add(tmp.Name + " - " + tmp.Adresse + " - " + tmp.Wohnort + " - " + ix.ToString)
                        ElseIf tmp.Email.Contains(Sucheingabefeld.Text) And Not ListBox1.Items.Contains(ix.ToString) Then
                            ListBox1.Items.Add(tmp.Name + " - " + tmp.Adresse + " - " + tmp.Wohnort + " - " + ix.ToString)
                        End If
                    End If
                Catch ex As Exception

                End Try

            Next
        End If

    End Sub

    Private Sub ListBox1_DoubleClick(sender As Object, e As EventArgs) Handles ListBox1.DoubleClick

        If ListBox1.SelectedIndex >= 0 Then

            ' Double-click and Button3 behave the same way: they load the record into Form1 and
            ' then hide this form.
            EintragÖffnen()

            Me.Hide()
            Form1.BringToFront()
        End If
    End Sub

    Sub EintragÖffnen()

        If ListBox1.SelectedIndex >= 0 Then
            Try
                Dim nummer As String
                nummer = ListBox1.SelectedItem

                ' Only the final space-separated piece is used, so spaces inside the fields do not
                ' matter; for example, "N - A - W - 7" gives "7".
                Dim A() As String = nummer.Split(" ")
                nummer = A(A.Count - 1)

                If nummer = "" Then
                    Exit Sub
                End If

                Dim stmp As Form1.EinDingens
                stmp = Form1.loadItFunction(nummer)
                ' Form1 is told which record is now current before FillScreen shows the loaded
                ' data.
                Form1.SetAktuellGezeigteNummer(nummer) 'aktuell gezeigte nummer festlegen

                Form1.FillScreen(stmp)

            Catch ex As Exception
                ' After a failure the caller still hides this form once the message is closed.
                Fehlermeldung("Kundeneintrag öffnen fehlgeschlagen" + ex.Message)
            End Try

        End If

    End Sub
    Sub Fehlermeldung(t As String)
        MsgBox(t)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        'eintrag löschen
        If ListBox1.SelectedIndex >= 0 Then
            Try

                Dim nummer As String
                nummer = ListBox1.SelectedItem
                If nummer = "" Then
                    Exit Sub
                End If

                Dim A() As String = nummer.Split(" ")
                nummer = A(A.Count - 1)

                ' CInt throws on a non-numeric tail, which lands in the Catch; the list entry is
                ' removed only after loescheKunde returns without an error.
                Form1.loescheKunde(CInt(nummer))

                ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)


            Catch ex As Exception
                Fehlermeldung("Kundeneintrag löschen fehlgeschlagen" + ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        'eintrag öffnen

        If ListBox1.SelectedIndex >= 0 Then

            EintragÖffnen()
            Me.Hide()
            Form1.BringToFront()
        End If
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub
End Class
