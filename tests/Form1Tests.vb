''' <summary>
''' Exercises Form1 through its named controls: each test shows the form, sets TextBox1 or clicks a
''' menu item, then checks the text the form writes back.
''' </summary>
Public Class Form1Tests
    ''' <summary>
    ''' With 22 as input each button gives its own value and unit, while empty or non-numeric input
    ''' leaves TextBox2 empty and Label2 reading Answer.
    ''' </summary>
    <Theory>
    <InlineData("Button1", "22", "295.15", "K")>
    <InlineData("Button2", "22", "71.6", "F")>
    <InlineData("Button3", "22", "17.6", "R")>
    <InlineData("Button1", "", "", "Answer")>
    <InlineData("Button2", "abc", "", "Answer")>
    <InlineData("Button3", "", "", "Answer")>
    Public Sub ButtonConvertsCelsius(button As String, input As String, answer As String, unit As String)
        Using form As New Form1()
            ' Button.PerformClick raises Click only when the button can be selected, so the form
            ' must be visible first.
            form.Show()
            form.Controls("TextBox1").Text = input
            CType(form.Controls(button), Button).PerformClick()
            Assert.Equal(answer, form.Controls("TextBox2").Text)
            Assert.Equal(unit, form.Controls("Label2").Text)
        End Using
    End Sub

    <Fact>
    Public Sub WriteDigitFills22()
        Using form As New Form1()
            form.Show()
            Dim help = CType(form.MainMenuStrip.Items("PomocToolStripMenuItem"), ToolStripMenuItem)
            help.DropDownItems("WpiszCyfreToolStripMenuItem").PerformClick()
            Assert.Equal("22", form.Controls("TextBox1").Text)
        End Using
    End Sub
End Class
