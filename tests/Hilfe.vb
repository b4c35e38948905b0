<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Was die Tests teilen: ein Neustart des Programms, ein Ordner ohne Kunden und Antworten auf
''' modale Dialoge, damit kein Test an einem MsgBox oder ColorDialog hängen bleibt.
''' </summary>
Module Hilfe

    Function Datei(Name As String) As String
        Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Name)
    End Function

    ''' <summary>
    ''' Verwirft alle Fenster, wie ein Neustart, und zeigt das Hauptfenster neu.
    ''' </summary>
    Function Neustart() As Form1
        With My.MyProject.Forms
            .Form1 = Nothing
            .Form3 = Nothing
            .Form4 = Nothing
            .Suchfeld = Nothing
            .Form1.Show()
            Return .Form1
        End With
    End Function

    Sub KundenLoeschen()
        IO.File.Delete(Datei("Datensatznummer.txt"))
        For Each Datensatz In IO.Directory.GetFiles(Datei(""), "*.xml")
            If IsNumeric(IO.Path.GetFileNameWithoutExtension(Datensatz)) Then IO.File.Delete(Datensatz)
        Next
    End Sub

    ''' <summary>
    ''' Drückt im nächsten modalen Dialog den Knopf mit dieser Aufschrift.
    ''' </summary>
    Sub Antworte(Knopf As String)
        Dim Uhr As New Timer With {.Interval = 50}
        AddHandler Uhr.Tick,
            Sub()
                Dim Dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                If Dialog Is Nothing Then Return
                Uhr.Stop()
                Dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = Knopf).PerformClick()
            End Sub
        Uhr.Start()
    End Sub
End Module
