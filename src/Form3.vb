''' <summary>
''' The vapour volume calculator's help, opened by Form4: Form2's window with the picture
''' My.Resources.Inj_Vol_calculator_help.
''' </summary>
Public Class Form3
    Inherits Form2

    Public Sub New()
        PictureBox1.Image = My.Resources.Resources.Inj_Vol_calculator_help
        Me.Name = "Form3"
        Me.Text = "Vapour Volume Calculator help"
    End Sub
End Class
