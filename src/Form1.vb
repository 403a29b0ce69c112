''' <summary>
''' Converts a number typed into TextBox1 from Celsius to Fahrenheit, Réaumur or Kelvin, with one
''' button per scale, writing the result to TextBox2 and the unit letter to Label2; every handler
''' overwrites both shared fields before reading them.
''' </summary>
Public Class Form1
    Dim stopien, wynik
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        stopien = TextBox1.Text
        ' Non-numeric input returns silently, so TextBox2 and Label2 keep the previous result.
        If Not IsNumeric(stopien) Then Return
        ' For example, 100 gives 900 / 5 + 32 = 212.
        wynik = (stopien * 9) / 5 + 32
        TextBox2.Text = CStr(wynik)
        Label2.Text = "F"
        Beep()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        stopien = TextBox1.Text
        If Not IsNumeric(stopien) Then Return
        ' For example, 25 × 0.8 gives 20.
        wynik = stopien * 0.8
        TextBox2.Text = CStr(wynik)
        Label2.Text = "R"
        Beep()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        stopien = TextBox1.Text
        If Not IsNumeric(stopien) Then Return
        wynik = stopien + 273.15
        TextBox2.Text = CStr(wynik)
        Label2.Text = "K"
        Beep()
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    Private Sub WpiszCyfreToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WpiszCyfreToolStripMenuItem.Click
        ' Only fills in the input; the user must still press a conversion button.
        TextBox1.Text = "22"
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
