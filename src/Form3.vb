' Lets the user edit the text file at the path given by Form1.GetSpeicherVerzeichnisFragen.
' Loading fills TextBox1 with the file's whole content, and Button1 writes the lines back, then
' switches to Form1 and asks for a restart.
Imports System.IO

Public Class Form3
    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim MeinStreamReader As New StreamReader(Form1.GetSpeicherVerzeichnisFragen())
        TextBox1.Text = MeinStreamReader.ReadToEnd()
        'zum TextBox aufklappen einfach textbox definieren und auf multiline stellen
        MeinStreamReader.Close()
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim MeinStreamWriter As New StreamWriter(Form1.GetSpeicherVerzeichnisFragen())
        For Each Zeile As String In TextBox1.Lines
            ' Blank lines are dropped, so saving also removes empty lines from the file.
            If Zeile <> "" Then MeinStreamWriter.WriteLine(Zeile)
        Next Zeile
        MeinStreamWriter.Close()
        Me.Hide()
        Form1.Show()
        Form1.BringToFront()
        MsgBox("Gespeichert. Bitte starten Sie das Programm jetzt neu!")
    End Sub
End Class
