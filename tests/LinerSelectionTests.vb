''' <summary>
''' Checks how Form1 fills ListBox4 as the instrument combo, the injection-mode radio buttons and
''' the application check boxes change, and what picking a liner shows. Each test starts from a
''' fresh main window, which lists 17 liners. Listed joins the items with spaces, so a whole list
''' compares as one string. The filters combine: an instrument and a mode apply together, and every
''' ticked application must fit. Picking a liner fills the detail labels and reveals Button1, which
''' opens Form4 on that liner.
''' </summary>
Public Class LinerSelectionTests
    Inherits WindowTests

    <Fact>
    Public Sub InstrumentListsItsOwnLiners()
        Dim window As Form1 = OpenMainWindow()
        window.ComboBox1.SelectedItem = "Shimadzu GC-2010"
        ' Switching instruments replaces the list.
        Assert.Equal(15, window.ListBox4.Items.Count)
        window.ComboBox1.SelectedItem = "Thermo TRACE"
        window.RadioButton5.Checked = True
        ' Thermo TRACE plus RadioButton5 leaves three liners.
        Assert.Equal("092142 092148 092155", Listed(window))
    End Sub

    <Fact>
    Public Sub InjectionModeNarrowsTheList()
        Dim window As Form1 = OpenMainWindow()
        window.RadioButton1.Checked = True
        Assert.Equal("092001 092002 092004 092005 092007 092010 092016", Listed(window))
        window.RadioButton4.Checked = True
        Assert.Equal("092324 092325 092326", Listed(window))
        window.RadioButton6.Checked = True
        ' RadioButton6 lists all 17 default liners again.
        Assert.Equal(17, window.ListBox4.Items.Count)
    End Sub

    <Fact>
    Public Sub SplitOrSplitlessNeedsBothModes()
        Dim window As Form1 = OpenMainWindow()
        window.RadioButton3.Checked = True
        ' Both remaining liners also appear in RadioButton1's list.
        Assert.Equal("092004 092010", Listed(window))
    End Sub

    <Fact>
    Public Sub EveryTickedApplicationMustFit()
        Dim window As Form1 = OpenMainWindow()
        window.CheckBox3.Checked = True
        window.CheckBox8.Checked = True
        ' Two ticks leave only liners fitting both.
        Assert.Equal("092002 092003 092005 092111", Listed(window))
    End Sub

    <Fact>
    Public Sub ClickingALinerShowsItsDetails()
        Dim window As Form1 = OpenMainWindow()
        Assert.False(window.Button1.Visible)
        window.ListBox4.SelectedItem = "092001"
        ' Eight labels in order: three part numbers for packs of 1, 5 and 25, then the volume.
        Assert.Equal({"Split with Quartz Wool", "ID = 4.0 mm", "OD = 6.3 mm", "Length = 78.5 mm", "Part-No. 09200101 for pack of 1", "Part-No. 092001 for pack of 5", "Part-No. 092220 for pack of 25", "Liner volume: 930 µL"},
                     {window.Label10.Text, window.Label11.Text, window.Label12.Text, window.Label13.Text, window.Label14.Text, window.Label15.Text, window.Label16.Text, window.Label17.Text})
        Assert.NotNull(window.PictureBox1.Image)
        Assert.True(window.Button1.Visible)
    End Sub

    <Fact>
    Public Sub CalculatorOpensOnTheChosenLiner()
        Dim window As Form1 = OpenMainWindow()
        window.ListBox4.SelectedItem = "092001"
        window.Button1.PerformClick()
        Dim calculator As Form4 = Opened(Of Form4)()
        Assert.Equal("092001", calculator.Label1.Text)
        Assert.Equal("Split with Quartz Wool", calculator.Label2.Text)
        calculator.Close()
        window.ListBox4.SelectedItem = "092002"
        window.Button1.PerformClick()
        ' After Close, the second click opens one fresh Form4.
        Assert.Equal("092002", Opened(Of Form4)().Label1.Text)
    End Sub

    <Fact>
    Public Sub HelpIconOpensTheHelpWindow()
        Dim window As Form1 = OpenMainWindow()
        Raise(window.PictureBox2, "OnClick", EventArgs.Empty)
        Assert.True(Opened(Of Form2)().Visible)
    End Sub
End Class
