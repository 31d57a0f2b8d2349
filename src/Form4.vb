Public Class Form4


    Dim solvent(0 To 37) As String
    Dim inlet_pressure, inlet_temperature, vapour_volume, saturation, injection_volume, mol As Single
    Dim solvent_index, PU_index As Integer
    ''' <summary>
    ''' Index i in solvent, Boiling_point (°C), Density (g/mL) and Mw (g/mol) describes one solvent
    ''' and must follow ComboBox2's item order; bounds 0–37 hold the 38 listed items.
    ''' </summary>
    Dim Boiling_point(0 To 37) As Single
    Dim Density(0 To 37) As Single
    Dim Mw(0 To 37) As Single


    ''' <summary>
    ''' Shared by all three KeyDown/KeyPress pairs. Each KeyDown resets it first, so it reflects
    ''' only the latest key.
    ''' </summary>
    Private nonNumberEntered As Boolean


    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        solvent(0) = Chr(9) & "Acetone" & Chr(9)
        Boiling_point(0) = 56
        Density(0) = 0.79
        Mw(0) = 58.08
        solvent(1) = Chr(9) & "Acetonitrile" & Chr(9)
        Boiling_point(1) = 81.6
        Density(1) = 0.782
        Mw(1) = 41.05
        solvent(2) = Chr(9) & "n-Butyl Acetate" & Chr(9)
        Boiling_point(2) = 126.11
        Density(2) = 0.88
        Mw(2) = 116.16
        solvent(3) = Chr(9) & "n-Butyl Alcohol" & Chr(9)
        Boiling_point(3) = 117.5
        Density(3) = 0.81
        Mw(3) = 74.12
        solvent(4) = Chr(9) & "n-Butyl Chloride" & Chr(9)
        Boiling_point(4) = 78.4
        Density(4) = 0.886
        Mw(4) = 92.57
        solvent(5) = Chr(9) & "Carbon Tetrachloride" & Chr(9)
        Boiling_point(5) = 76.6
        Density(5) = 1.594
        Mw(5) = 153.82
        solvent(6) = Chr(9) & "Chlorobenzene" & Chr(9)
        Boiling_point(6) = 131.7
        Density(6) = 1.106
        Mw(6) = 112.6
        solvent(7) = Chr(9) & "Chloroform" & Chr(9)
        Boiling_point(7) = 61.1
        Density(7) = 1.489
        Mw(7) = 119.38
        solvent(8) = Chr(9) & "Cyclohexane" & Chr(9)
        Boiling_point(8) = 80.72
        Density(8) = 0.778
        Mw(8) = 84.16
        solvent(9) = Chr(9) & "Cyclopentane" & Chr(9)
        Boiling_point(9) = 49.3
        Density(9) = 0.745
        Mw(9) = 70.13
        solvent(10) = Chr(9) & "Decahydronaphthalene" & Chr(9)
        Boiling_point(10) = 191.7
        Density(10) = 0.886
        Mw(10) = 138.26
        solvent(11) = Chr(9) & "o-Dichlorobenzene" & Chr(9)
        Boiling_point(11) = 180.5
        Density(11) = 1.306
        Mw(11) = 147
        solvent(12) = Chr(9) & "Dimethyl Formamide" & Chr(9)
        Boiling_point(12) = 153
        Density(12) = 0.949
        Mw(12) = 73.1
        solvent(13) = Chr(9) & "1,4-Dioxane" & Chr(9)
        Boiling_point(13) = 101.3
        Density(13) = 1.034
        Mw(13) = 88.11
        solvent(14) = Chr(9) & "Ethyl Acetate" & Chr(9)
        Boiling_point(14) = 77.1
        Density(14) = 0.901
        Mw(14) = 88.11
        solvent(15) = Chr(9) & "Ethyl Ether" & Chr(9)
        Boiling_point(15) = 34.6
        Density(15) = 0.713
        Mw(15) = 74.12
        solvent(16) = Chr(9) & "Ethylene Dichloride" & Chr(9)
        Boiling_point(16) = 83.5
        Density(16) = 1.253
        Mw(16) = 99
        solvent(17) = Chr(9) & "Heptane" & Chr(9)
        Boiling_point(17) = 98.4
        Density(17) = 0.684
        Mw(17) = 100.2
        solvent(18) = Chr(9) & "Hexadecane" & Chr(9)
        Boiling_point(18) = 287
        Density(18) = 0.773
        Mw(18) = 226.45
        solvent(19) = Chr(9) & "Hexane" & Chr(9)
        Boiling_point(19) = 68.7
        Density(19) = 0.659
        Mw(19) = 86.2
        solvent(20) = Chr(9) & "Iso-Octane" & Chr(9)
        Boiling_point(20) = 99.2
        Density(20) = 0.692
        Mw(20) = 114.2
        solvent(21) = Chr(9) & "Isobutyl Alcohol" & Chr(9)
        Boiling_point(21) = 107.7
        Density(21) = 0.802
        Mw(21) = 74.1
        solvent(22) = Chr(9) & "Isopropyl Alcohol" & Chr(9)
        Boiling_point(22) = 82.3
        Density(22) = 0.785
        Mw(22) = 60.1
        solvent(23) = Chr(9) & "Methanol" & Chr(9)
        Boiling_point(23) = 64.7
        Density(23) = 0.791
        Mw(23) = 32
        solvent(24) = Chr(9) & "2-Methoxyethanol" & Chr(9)
        Boiling_point(24) = 124.6
        Density(24) = 0.965
        Mw(24) = 76.1
        solvent(25) = Chr(9) & "Methyl-t-Butyl Ether" & Chr(9)
        Boiling_point(25) = 55.2
        Density(25) = 0.741
        Mw(25) = 88.1
        solvent(26) = Chr(9) & "Methyl Ethyl Ketone" & Chr(9)
        Boiling_point(26) = 79.6
        Density(26) = 0.805
        Mw(26) = 72.11
        solvent(27) = Chr(9) & "Methyl Isoamyl Ketone" & Chr(9)
        Boiling_point(27) = 144.9
        Density(27) = 0.888
        Mw(27) = 114.19
        solvent(28) = Chr(9) & "Methyl n-Propyl Ketone" & Chr(9)
        Boiling_point(28) = 102.4
        Density(28) = 0.808
        Mw(28) = 86.13
        solvent(29) = Chr(9) & "Methylene chloride" & Chr(9)
        Boiling_point(29) = 39.7
        Density(29) = 1.326
        Mw(29) = 84.93
        solvent(30) = Chr(9) & "Pentane" & Chr(9)
        Boiling_point(30) = 36.1
        Density(30) = 0.626
        Mw(30) = 72.15
        solvent(31) = Chr(9) & "n-Propyl Alcohol" & Chr(9)
        Boiling_point(31) = 97.2
        Density(31) = 0.804
        Mw(31) = 60.1
        solvent(32) = Chr(9) & "Pyridine" & Chr(9)
        Boiling_point(32) = 115.25
        Density(32) = 0.983
        Mw(32) = 79.1
        solvent(33) = Chr(9) & "Tetrahydorfuran" & Chr(9)
        Boiling_point(33) = 66
        Density(33) = 0.888
        Mw(33) = 72.11
        solvent(34) = Chr(9) & "Toluene" & Chr(9)
        Boiling_point(34) = 110.6
        Density(34) = 0.87
        Mw(34) = 92.14
        solvent(35) = Chr(9) & "1,2,4-Trichlorobenzene" & Chr(9)
        Boiling_point(35) = 213.5
        Density(35) = 1.454
        Mw(35) = 181.46
        solvent(36) = Chr(9) & "Water" & Chr(9)
        Boiling_point(36) = 100
        Density(36) = 0.998
        Mw(36) = 18.02
        solvent(37) = Chr(9) & "o-Xylene" & Chr(9)
        Boiling_point(37) = 144.4
        Density(37) = 0.88
        Mw(37) = 106.2


        Label1.Text = liner(liner_index)
        Label2.Text = comment(liner_index, 0)
        Label3.Text = "Liner volume:" & Str(volume(liner_index)) & " µL"

        ' The property arrays above must be filled before these assignments, because each one
        ' raises a handler that reads Boiling_point, Density and Mw and runs
        ' Calculate_vapourvolume. Setting ComboBox1 first writes 0 into TextBox3 while
        ' inlet_pressure is still 0; the "1" set below then gives 101325 Pa.
        PU_index = 0
        ComboBox1.SelectedIndex = PU_index
        solvent_index = 0
        ComboBox2.SelectedIndex = solvent_index
        inlet_temperature = 373.15
        TextBox2.Text = "100"
        TextBox3.Text = "1"
        inlet_pressure = 101325
        TextBox1.Text = 1
        mol = Val(TextBox1.Text) / 1000 * Density(solvent_index) / Mw(solvent_index)


        Label9.Text = ("Boiling point:         " & Str(Boiling_point(solvent_index)) & "°C")
        Label10.Text = ("Density:                 " & Str(Density(solvent_index)) & "g/mL")
        Label11.Text = ("Molecular weight:  " & Str(Mw(solvent_index)))

        Calculate_vapourvolume()
    End Sub

    ''' <summary>
    ''' KeyDown runs before KeyPress for the same key, so the flag set here decides whether KeyPress
    ''' drops the character. Only top-row digits, keypad digits and Backspace pass, so a decimal
    ''' point or minus sign is blocked.
    ''' </summary>
    Private Sub textBox1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TextBox1.KeyDown
        nonNumberEntered = False

        ' Determine whether the keystroke is a number from the top of the keyboard.
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            ' Determine whether the keystroke is a number from the keypad.
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                ' Determine whether the keystroke is a backspace.
                If e.KeyCode <> Keys.Back Then
                    'A non-numerical keystroke was pressed.
                    'Set the flag to true and evaluate in KeyPress event.
                    nonNumberEntered = True
                End If
            End If
        End If

    End Sub

    Private Sub textBox1_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Check for the flag being set in the KeyDown event.
        If nonNumberEntered = True Then
            'Stop the character from being entered into the control
            e.Handled = True
        End If

    End Sub

    Private Sub textBox2_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TextBox2.KeyDown
        nonNumberEntered = False

        ' Determine whether the keystroke is a number from the top of the keyboard.
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            ' Determine whether the keystroke is a number from the keypad.
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                ' Determine whether the keystroke is a backspace.
                If e.KeyCode <> Keys.Back Then
                    'A non-numerical keystroke was pressed.
                    'Set the flag to true and evaluate in KeyPress event.
                    nonNumberEntered = True
                End If
            End If
        End If

    End Sub

    Private Sub textBox2_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox2.KeyPress
        ' Check for the flag being set in the KeyDown event.
        If nonNumberEntered = True Then
            'Stop the character from being entered into the control
            e.Handled = True
        End If

    End Sub

    Private Sub textBox3_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TextBox3.KeyDown
        nonNumberEntered = False

        ' Determine whether the keystroke is a number from the top of the keyboard.
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            ' Determine whether the keystroke is a number from the keypad.
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                ' Determine whether the keystroke is a backspace.
                If e.KeyCode <> Keys.Back Then
                    'A non-numerical keystroke was pressed.
                    'Set the flag to true and evaluate in KeyPress event.
                    nonNumberEntered = True
                End If
            End If
        End If

    End Sub

    Private Sub textBox3_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox3.KeyPress
        ' Check for the flag being set in the KeyDown event.
        If nonNumberEntered = True Then
            'Stop the character from being entered into the control
            e.Handled = True
        End If

    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged

        ' Each branch converts the entered value to Pa. The index order must match ComboBox1's
        ' items: atm, bar, kPa, Pa, psi, torr. Any other index leaves inlet_pressure unchanged.
        If ComboBox1.SelectedIndex = 0 Then
            'atm
            inlet_pressure = Val(TextBox3.Text) * 101325
        End If
        If ComboBox1.SelectedIndex = 1 Then
            'bar
            inlet_pressure = Val(TextBox3.Text) * 100000
        End If
        If ComboBox1.SelectedIndex = 2 Then
            'kPa
            inlet_pressure = Val(TextBox3.Text) * 1000
        End If
        If ComboBox1.SelectedIndex = 3 Then
            'Pa
            inlet_pressure = Val(TextBox3.Text)
        End If
        If ComboBox1.SelectedIndex = 4 Then
            'psi
            inlet_pressure = Val(TextBox3.Text) * 6894
        End If
        If ComboBox1.SelectedIndex = 5 Then
            'torr
            inlet_pressure = Val(TextBox3.Text) * 133.322
        End If
        Calculate_vapourvolume()
    End Sub

    ''' <summary>
    ''' Recomputes everything from the text boxes on each call. Temperature is °C + 273.15, and mol
    ''' = µL / 1000 × g/mL ÷ g/mol. Results are only produced when the inlet is hotter than boiling
    ''' point + 293 K, about 20 °C above boiling: acetone (56 °C) needs more than 349 K, about 76
    ''' °C. The volume is V = nRT / p with 101325 Pa added to the entered pressure. Multiplying m³
    ''' by 1e9 gives µL, and Int(10x)/10 truncates to one decimal. Example: 1 µL acetone at 100 °C
    ''' and 1 atm gives n = 1.36e-5 mol and V = 1.36e-5 × 8.314 × 373.15 / 202650 m³ ≈ 208.2 µL.
    ''' </summary>
    Private Sub Calculate_vapourvolume()

        ' Amount of substance in gas [n in pV=nRT]
        mol = Val(TextBox1.Text) / 1000 * Density(solvent_index) / Mw(solvent_index)
        'Inlet Temperature (converted to Kelvin) [T in pV = nRT]
        inlet_temperature = Val(TextBox2.Text) + 273.15
        'Calculate the vapour volume and % saturation from the inlet parameters only if the temperature is at least 20 degrees above the boiling point of the solvent. (Do not allow unrealistic calculations).

        If inlet_temperature > (Boiling_point(solvent_index) + 293) Then 'Inlet temperature > than the B.P. of the solvent + 20°

            'Calculate Vapour volume of the liquid [V in pV=nRT], with a temporary adjustment to acommodate differences in your measure of current Pressure.
            vapour_volume = Int((10 * mol * 8.314472 * (inlet_temperature) / (inlet_pressure + 101325)) * 1000000000) / 10


            'Calculate % saturation of the liner and update liner status.
            saturation = Int((vapour_volume / volume(liner_index)) * 1000) / 10

            'Liner Status description (Warns if overloaded).
            If saturation < 75 Then
                ' The three tests split the range: below 75 is SAFE, 75 up to but not including
                ' 100 is CAUTION, and 100 and above is OVERLOADED.
                PictureBox2.BackColor = Color.ForestGreen
                TextBox6.BackColor = Color.ForestGreen
                TextBox6.Text = "SAFE"
            End If
            If saturation >= 75 And saturation < 100 Then
                PictureBox2.BackColor = Color.Gold
                TextBox6.BackColor = Color.Gold
                TextBox6.Text = "CAUTION"
            End If
            If saturation >= 100 Then
                PictureBox2.BackColor = Color.Red
                TextBox6.BackColor = Color.Red
                TextBox6.Text = "OVERLOADED"

            End If


            'Transfer saturation data to the screen with appropriate units.
            TextBox4.Text = Str(vapour_volume) & "µL"
            ' Str puts a leading space before non-negative numbers, so the boxes show text such as
            ' " 208.2µL".
            TextBox5.Text = Str(saturation) & "%"

            ' The bar is 2.5 px per percent, so 40 % gives 100 px and 100 % gives 250 px. Anything
            ' above 100 % is capped at 250.
            If saturation <= 100 Then
                PictureBox2.Height = Int(2.5 * saturation)
            Else
                PictureBox2.Height = 250
            End If

        Else

            ' Below the temperature limit only the bar height and status box change. TextBox4,
            ' TextBox5 and PictureBox2's colour keep the values from the last calculation that
            ' passed.
            PictureBox2.Height = 0
            TextBox6.BackColor = Color.Gold
            TextBox6.Text = "ineff. evaporation"

        End If

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

        Calculate_vapourvolume()

    End Sub

    ''' <summary>
    ''' Rewrites TextBox3 in the newly chosen unit, truncated to one decimal. That raises
    ''' TextBox3_TextChanged, which converts the shown value back, so the stored pressure loses
    ''' precision. Switching 1 atm to bar shows 1, and inlet_pressure becomes 100000 Pa instead of
    ''' 101325.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        If ComboBox1.SelectedIndex = 0 Then
            'atm
            TextBox3.Text = Int(10 * inlet_pressure / 101325) / 10
        End If
        If ComboBox1.SelectedIndex = 1 Then
            'bar
            TextBox3.Text = Int(10 * inlet_pressure / 100000) / 10
        End If
        If ComboBox1.SelectedIndex = 2 Then
            'kPa
            TextBox3.Text = Int(10 * inlet_pressure / 1000) / 10
        End If
        If ComboBox1.SelectedIndex = 3 Then
            'Pa
            TextBox3.Text = Int(10 * inlet_pressure) / 10
        End If
        If ComboBox1.SelectedIndex = 4 Then
            'psi
            TextBox3.Text = Int(10 * inlet_pressure / 6894) / 10
        End If
        If ComboBox1.SelectedIndex = 5 Then
            'torr
            TextBox3.Text = Int(10 * inlet_pressure / 133.322) / 10
        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Calculate_vapourvolume()
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged

        ' The arrays accept only 0–37; an index of -1 (no list item selected) would make the reads
        ' below throw.
        solvent_index = ComboBox2.SelectedIndex

        Label9.Text = ("Boiling point:         " & Str(Boiling_point(solvent_index)) & "°C")
        Label10.Text = ("Density:                 " & Str(Density(solvent_index)) & "g/mL")
        Label11.Text = ("Molecular weight:  " & Str(Mw(solvent_index)))
        Calculate_vapourvolume()

    End Sub

    ''' <summary>
    ''' Shows the default instance of Form3, so repeated clicks reuse one window while it stays
    ''' open.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Form3.Show()
    End Sub
End Class
