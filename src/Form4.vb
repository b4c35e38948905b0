''' <summary>
''' Turns each button click into a call to one parameterless method on Form1 and does no work of its
''' own. Form1 is reached through its Visual Basic default instance, so every call acts on that
''' single shared instance, not on a new form.
''' </summary>
Public Class Form4
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Like every handler here, this ignores sender and e, so a click raised in code through
        ' PerformClick has the same effect as a user click.
        Form1.SetFormBG()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form1.BezeichnerSetColor()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form1.textfeldsethintergrund()

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Form1.textfeldsetvordergrund()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Form1.SpeicherbuttonHintergrund()

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Form1.SpeicherbuttonVordergrund()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' Button8 calls the Hintergrund reset and Button7 the Vordergrund one, so the handler
        ' order and method pairing do not follow the button numbers.
        Form1.ResetbuttonHintergrund()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Form1.ResetbuttonVordergrund()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' Button10 is handled before Button9, so match buttons by the Handles clause, not by their
        ' numbers.
        Form1.FragenPanelHintergrundSet()

    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Form1.FrageFarbeSet()

    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Form1.PanelJaSet()

    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Form1.PanelNeinSet()

    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        Form1.SetUnterschriftFarbe()
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Form1.setGrossePaneelen()

    End Sub
End Class
