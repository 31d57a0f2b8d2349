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

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim d As New ToolTip
        ' Delays are in milliseconds: a tip shows after 1 s, stays 5 s, and moving to another
        ' control reshows after 0.5 s. ShowAlways shows tips even when the form is not active.
        With d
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

        ' The detail area starts blank and Button1 starts hidden.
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

        ' This runs before the instrument is selected and the liners are listed, since both steps
        ' below come after it.
        Initialize_data()

        ' Setting index 0 needs ComboBox1 to hold at least one item by now, or WinForms throws
        ' ArgumentOutOfRangeException; a change of index also raises SelectedIndexChanged.
        ComboBox1.SelectedIndex = 0
        ' Setting Checked to False raises CheckedChanged only for boxes that were checked.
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
        ' The list starts empty before Find_liners runs.
        ListBox4.Items.Clear()
        Find_liners()

    End Sub

End Class
