Imports System.Drawing

''' <summary>
''' Each test drives Form4 only through its input boxes, combo boxes and help icon, then reads back
''' the computed texts; the base class's Dispose closes every open form between tests.
''' </summary>
Public Class CalculatorTests
    Inherits WindowTests

    ''' <summary>Form4 as the program opens it: from the main window, on liner 092001 (930 µL).</summary>
    Private Shared Function OpenCalculator() As Form4
        Dim window As Form1 = OpenMainWindow()
        ' Button1 stays hidden until a liner is selected, so the selection must come before the
        ' click.
        window.ListBox4.SelectedItem = "092001"
        window.Button1.PerformClick()
        ' Opened fails unless exactly one Form4 is open.
        Return Opened(Of Form4)()
    End Function

    <Fact>
    Public Sub VapourVolumeAndLinerStatus()
        Dim calculator As Form4 = OpenCalculator()
        ' The expected texts carry a leading space, so the comparisons are exact strings.
        Assert.Equal(" 208.2µL", calculator.TextBox4.Text)
        Assert.Equal(" 22.3%", calculator.TextBox5.Text)
        Assert.Equal("SAFE", calculator.TextBox6.Text)
        Assert.Equal(Color.ForestGreen, calculator.TextBox6.BackColor)

        ' Setting Text alone recalculates: no button is pressed between the change and the checks.
        calculator.TextBox1.Text = "4"
        Assert.Equal("CAUTION", calculator.TextBox6.Text)
        Assert.Equal(Color.Gold, calculator.TextBox6.BackColor)

        calculator.TextBox1.Text = "5"
        Assert.Equal("OVERLOADED", calculator.TextBox6.Text)
        Assert.Equal(Color.Red, calculator.TextBox6.BackColor)
        ' An overloaded liner reads above 100 percent once the trailing percent sign is stripped.
        Assert.True(CSng(calculator.TextBox5.Text.TrimEnd("%"c)) > 100)

        calculator.TextBox1.Text = "1"
        ' TextBox1 is reset to 1 first, so only the solvent change moves the volume.
        calculator.ComboBox2.SelectedItem = "Cyclopentane"
        Assert.Equal(" 162.6µL", calculator.TextBox4.Text)

        calculator.TextBox2.Text = "50"
        Assert.Equal("ineff. evaporation", calculator.TextBox6.Text)
    End Sub

    <Fact>
    Public Sub SwitchingTheUnitRewritesThePressure()
        Dim calculator As Form4 = OpenCalculator()
        calculator.ComboBox1.SelectedItem = "bar"
        ' A unit change rewrites the pressure box's text.
        Assert.Equal("1", calculator.TextBox3.Text)
    End Sub

    <Fact>
    Public Sub InputBoxesTakeOnlyDigitsAndBackspace()
        Dim calculator As Form4 = OpenCalculator()
        ' The same keys are tried in all three boxes: a period and a letter are refused, while
        ' top-row and keypad digits and Backspace pass.
        For Each box As TextBox In {calculator.TextBox1, calculator.TextBox2, calculator.TextBox3}
            Assert.False(Typed(box, Keys.OemPeriod, "."c))
            Assert.False(Typed(box, Keys.A, "a"c))
            Assert.True(Typed(box, Keys.D7, "7"c))
            Assert.True(Typed(box, Keys.NumPad7, "7"c))
            Assert.True(Typed(box, Keys.Back, ChrW(8)))
        Next
    End Sub

    ''' <summary>Presses a key in the box; True when the character would go in.</summary>
    Private Shared Function Typed(ByVal box As TextBox, ByVal key As Keys, ByVal character As Char) As Boolean
        ' KeyDown is raised before KeyPress, as a real keystroke does.
        Raise(box, "OnKeyDown", New KeyEventArgs(key))
        Dim press As New KeyPressEventArgs(character)
        Raise(box, "OnKeyPress", press)
        ' A handler that sets Handled has rejected the character.
        Return Not press.Handled
    End Function

    <Fact>
    Public Sub HelpIconOpensTheCalculatorHelp()
        Dim calculator As Form4 = OpenCalculator()
        Raise(calculator.PictureBox1, "OnClick", EventArgs.Empty)
        Assert.NotNull(Opened(Of Form3)().PictureBox1.Image)
    End Sub
End Class
