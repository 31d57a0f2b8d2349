' Filters a liner catalogue held in parallel arrays indexed by slot, lists in ListBox4 the part
' numbers that match the chosen instrument, injection mode and applications, and shows the details
' of the one clicked. Form1_Load loads the data through Initialize_data before setting any filter
' control, because setting those controls can raise the change events that run Find_liners. Every
' change to ComboBox1, the mode buttons or the application boxes reruns Find_liners, which
' rebuilds the list from scratch. Picking an entry stores its slot in liner_index, fills the
' detail labels and reveals Button1, which opens Form4 on that slot; PictureBox2 opens Form2.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Private temp_index1, temp_index2 As Integer

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim tips As New ToolTip
        With tips
            ' Delays are in milliseconds: a tip appears after 1 s, stays 5 s, and reappears 0.5 s
            ' after moving to another control; ShowAlways shows tips even when the form is not
            ' active.
            .AutoPopDelay = 5000
            .InitialDelay = 1000
            .ReshowDelay = 500
            .ShowAlways = True

            .SetToolTip(ComboBox1, "Select the instrument you are using")
            .SetToolTip(RadioButton1, "Analysis is in Split mode only")
            .SetToolTip(RadioButton2, "Analysis is in Splitless mode only")
            .SetToolTip(RadioButton3, "Analysis can be split or splitless mode")
            .SetToolTip(RadioButton4, "Analysis in direct injection mode")
            .SetToolTip(RadioButton5, "Analysis in a mode not listed above")
            .SetToolTip(RadioButton6, "Injection mode is not a criteria for liner listing")
            .SetToolTip(ListBox4, "List of liners fitting the selection. Click on part number to view details")
        End With

        ' The detail area starts empty and Button1 hidden, so the calculator cannot open before a
        ' liner has set liner_index.
        PictureBox1.Image = Nothing
        Label10.Text = ""
        Label11.Text = ""
        Label12.Text = ""
        Label13.Text = ""
        Label14.Text = ""
        Label15.Text = ""
        Label16.Text = ""
        Label17.Text = ""
        Button1.Visible = False

        Initialize_data()

        ' Changing the index here can raise SelectedIndexChanged and so run Find_liners, which is
        ' why the data must already be loaded.
        ComboBox1.SelectedIndex = 0
        CheckBox1.Checked = False
        CheckBox2.Checked = False
        CheckBox3.Checked = False
        CheckBox4.Checked = False
        CheckBox5.Checked = False
        CheckBox6.Checked = False
        CheckBox7.Checked = False
        CheckBox8.Checked = False
        CheckBox9.Checked = False
        CheckBox10.Checked = False
        ListBox4.Items.Clear()
        ' An explicit call ensures the list is built even if none of the assignments above changed
        ' a value and raised an event.
        Find_liners()

    End Sub

    ''' <summary>
    ''' Lists the part number of every catalogue slot that fits the instrument, the injection mode
    ''' and each ticked application. RadioButton6, or no mode chosen, sets no injection criterion.
    ''' </summary>
    Private Sub Find_liners()
        ' Slot 0 is left empty so that CheckBox n lines up with column n of application; the loop
        ' below starts at 1.
        Dim applications() As CheckBox = {Nothing, CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5, CheckBox6, CheckBox7, CheckBox8, CheckBox9, CheckBox10}
        ListBox4.Items.Clear()
        For i As Integer = 0 To UBound(liner)
            ' The combo's item order must match the columns of instrument, since the selected
            ' index is used directly as the column.
            Dim fits As Boolean = instrument(i, ComboBox1.SelectedIndex)
            If RadioButton1.Checked Then fits = fits And injection(i, 0)
            If RadioButton2.Checked Then fits = fits And injection(i, 1)
            ' Both columns must be True here; a liner that supports only split or only splitless
            ' is dropped.
            If RadioButton3.Checked Then fits = fits And injection(i, 0) And injection(i, 1)
            If RadioButton4.Checked Then fits = fits And injection(i, 2)
            If RadioButton5.Checked Then fits = fits And injection(i, 3)
            For n As Integer = 1 To UBound(applications)
                ' Each ticked box narrows the result further. For example, with CheckBox3 ticked
                ' and RadioButton2 chosen, slot i is listed only when instrument(i, sel),
                ' injection(i, 1) and application(i, 3) are all True.
                If applications(n).Checked Then fits = fits And application(i, n)
            Next
            If fits Then ListBox4.Items.Add(liner(i))
        Next
    End Sub

    Private Sub Selection_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged, _
        RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged, RadioButton4.CheckedChanged, RadioButton5.CheckedChanged, RadioButton6.CheckedChanged, _
        CheckBox1.CheckedChanged, CheckBox2.CheckedChanged, CheckBox3.CheckedChanged, CheckBox4.CheckedChanged, CheckBox5.CheckedChanged, _
        CheckBox6.CheckedChanged, CheckBox7.CheckedChanged, CheckBox8.CheckedChanged, CheckBox9.CheckedChanged, CheckBox10.CheckedChanged
        Find_liners()
    End Sub

    ''' <summary>
    ''' Shows the chosen liner's details; liner() is the row's key. Clearing the list selects nothing.
    ''' </summary>
    Private Sub ListBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox4.SelectedIndexChanged
        ' Clearing ListBox4 in Find_liners raises this event with index -1; the guard returns
        ' early, so the labels keep the last liner's text.
        If ListBox4.SelectedIndex < 0 Then Exit Sub
        ' IndexOf returns the first slot holding that part number, so if two slots share a number
        ' the earlier one's details are shown.
        liner_index = Array.IndexOf(liner, ListBox4.SelectedItem)
        Label10.Text = comment(liner_index, 0)
        Label11.Text = comment(liner_index, 1)
        Label12.Text = comment(liner_index, 2)
        Label13.Text = comment(liner_index, 3)
        Label14.Text = comment(liner_index, 4)
        Label15.Text = comment(liner_index, 5)
        Label16.Text = comment(liner_index, 6)
        ' Str puts a leading space before a non-negative number, so a volume of 900 gives "Liner
        ' volume: 900 µL".
        Label17.Text = "Liner volume:" & Str(volume(liner_index)) & " µL"
        PictureBox1.Image = My.Resources.liner_help
        Button1.Visible = True
    End Sub

    ''' <summary>
    ''' Form4 reads liner_index when it loads, so each click opens a new calculator on the liner shown.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim calculator As New Form4
        calculator.Show()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' This uses the form's default instance, so repeated clicks show the same Form2 rather
        ' than opening new ones.
        Form2.Show()
    End Sub

End Class
