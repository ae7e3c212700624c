' Calculates the skin depth of a conductor from a frequency typed in MHz and a material picked
' from a list, showing the result in metres and in micrometres. Picking a material loads its
' resistivity and relative permeability into the class fields and text boxes, and editing the
' frequency stores it; both paths then call CalculateSkin, which reads those three fields. The two
' handlers share the fields, so a result is only meaningful once both a material and a numeric
' frequency are set. The menu handlers open a browser form, close the form or toggle
' always-on-top, and the load handler chooses between a two-material list and a thirteen-material
' list.
Option Compare Text

Public Class Clc_Skindepth

    ''' <summary>
    ''' Entered in MHz; CalculateSkin multiplies it by 1,000,000 to get Hz.
    ''' </summary>
    Dim Frequency As Double = 0
    ''' <summary>
    ''' Stored in ohm-metres; the table inside the material handler lists µΩ·cm, and 1 µΩ·cm equals
    ''' 1E-8 Ω·m.
    ''' </summary>
    Dim Resistivity As Double = 0
    Dim RelPermeability As Double = 0
    ''' <summary>
    ''' Permeability of free space (4π × 10⁻⁷ H/m), scaled by the material's relative permeability
    ''' in the skin depth formula.
    ''' </summary>
    Dim Uo As Double = 1.2566370614359172953850573533118E-6
    Dim TT As New TextTools

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

    Public Sub SetIcon()
        ' Builds the controls first if the designer layout has not been created yet, so the icon
        ' is set on a constructed form.
        If Me.Controls.Count = 0 Then InitializeComponent()
        Icon = Icon.ExtractAssociatedIcon(System.Reflection.Assembly.GetExecutingAssembly().Location)
    End Sub

    Private Sub SkinDepth_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        pict_TopBar.BackColor = TopBarColor
        Icon = New Icon(IconFile)

        ' The reduced branch offers only Copper and Aluminium, which match cases 0 and 1 of the
        ' material handler, and disables the frequency box and the on-top menu.
        If ProVersion = False Then                                    ' Free version
            OnTopToolStripMenuItem.Enabled = False
            cbo_Material.DataSource = New String() {"Copper", "Aluminium"}
            ToolStripStatusLabel2.Text = StatusText2
            txt_frequency.Enabled = False
        Else                                                        ' PRO version
            ' The order of this list must match the Case indices in
            ' cbo_Material_SelectedIndexChanged, because that handler keys on SelectedIndex, not
            ' on the text.
            cbo_Material.DataSource = New String() {"Copper", "Aluminium", "Gold", "Silver", "Nickel", "Zinc", "Brass", "Iron", "Tin", "Mild Steel",
                                             "Lead", "Stainless Steel 316", "Stainless Steel 17-7 PH"}
            ToolStripStatusLabel2.Text = ""
        End If

        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "

        ' Web database query
        WebReply = TT.DataToElravo("[OF]", MyRandomNumber.ToString, Name, WebReplyMsg, InternetIsOn)

    End Sub

    ''' <summary>
    ''' Loads the constants for the chosen material into the fields and text boxes, then
    ''' recalculates if a frequency has been entered.
    ''' </summary>
    Private Sub cbo_Material_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_Material.SelectedIndexChanged
    ' Temperature - 16 °C
    'Tungsten        5.25E-08
    'Platinum        1.06E-07
    '
    '                Maximum relative permeability
    '                Whithurst 75
    'Annealed Carbon 90 – 200
    'Iron            <5000
    'Supermalloy     >1000000
    'Mild steel      200
    'Hy-mu 80        >200000
    'Permalloy       8000
    'Ni-Fe-Mo alloy  >100000
    'Mu-metal        20000 - 50000
    '
    '                Relative permeability
    '                Whithurst 75
    'Cast iron       0.996
    'Cobalt          1 - 250
    'Nickel          1.000 7
    '
    'There are non-magnetic grades of stainless steel, but all 400-series and many 200-series 
    'stainless steels are magnetic with a relative permeability of ~1.5
    '
    '    Metal                        Resistivity (µOhm-cm)
    '                    									
    'Aluminium                               2.6548
    'Brass                     			     6.4
    'Copper                      				    1.678
    'Gold                               		 2.24
    'Iron                       		          10
    'Lead                    				      22
    'Nickel	                                      6.84
    'Silver                                       1.586
    'Tin                      	 	            11
    '
    ' Metals Brass is 6.4; Carbon Steel that is mostly iron is ~43
    '

        Select Case cbo_Material.SelectedIndex

            Case 0  ' Copper
                ' Copper: the table's 1.678 µΩ·cm times 1E-8 gives 1.678E-8 Ω·m.
                Resistivity = 1.678E-8
                RelPermeability = 0.999991
                ' The Double is converted to text implicitly, so the box shows the default number
                ' format, e.g. "1.678E-08".
                txt_Resistivity.Text = Resistivity
                txt_relpermeability.Text = RelPermeability

            Case 1  ' "Aluminium"
                Resistivity = 2.6548E-8
                RelPermeability = 1.0002
                txt_Resistivity.Text = Resistivity
                txt_relpermeability.Text = RelPermeability

            Case 2  ' "Gold"
                Resistivity = 2.24E-8
                RelPermeability = 1
                txt_Resistivity.Text = Resistivity
                txt_relpermeability.Text = RelPermeability

            Case 3  ' Silver
                Resistivity = 1.586E-8
                RelPermeability = 0.99998
                txt_Resistivity.Text = Resistivity
                txt_relpermeability.Text = RelPermeability

            Case 4  ' Nickel
                Resistivity = 6.84E-8
                RelPermeability = 1240
                txt_Resistivity.Text = Resistivity
                txt_relpermeability.Text = RelPermeability

            Case 5  ' Zinc
                Resistivity = 5.9E-8
                RelPermeability = 1
                txt_Resistivity.Text = Resistivity
                txt_relpermeability.Text = RelPermeability

            Case 6  ' Brass
                Resistivity = 6.4E-8
                RelPermeability = 1
                txt_Resistivity.Text = Resistivity
                txt_relpermeability.Text = RelPermeability

            Case 7  ' Iron
                Resistivity = 1.0E-7
                RelPermeability = 200
                txt_Resistivity.Text = Resistivity
                txt_relpermeability.Text = RelPermeability

            Case 8  ' Tin
                Resistivity = 1.09E-7
                RelPermeability = 1
                txt_Resistivity.Text = Resistivity
                txt_relpermeability.Text = RelPermeability

            Case 9  '"Mild Steel"
                Resistivity = 2.0E-7
                RelPermeability = 800
                txt_Resistivity.Text = Resistivity
                txt_relpermeability.Text = RelPermeability

            Case 10 ' Lead
                Resistivity = 2.2E-7
                RelPermeability = 1
                txt_Resistivity.Text = Resistivity
                txt_relpermeability.Text = RelPermeability

            Case 11 ' Stainless Steel 316
                Resistivity = 7.4E-7
                RelPermeability = 1
                txt_Resistivity.Text = Resistivity
                txt_relpermeability.Text = RelPermeability

            Case 12 ' Stainless Steel 17-7 PH
                Resistivity = 8.20E-7
                RelPermeability = 120
                txt_Resistivity.Text = Resistivity
                txt_relpermeability.Text = RelPermeability
        End Select

        ' With no frequency the material constants are still shown, but no depth is calculated and
        ' a warning appears instead.
        If txt_frequency.Text = "" Then
            ' We need to complain. 
            Dim msg_reply1 As DialogResult = MessageBox.Show("Missing the frequency", "Data entry error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            ' Implicit text-to-Double conversion; the frequency TextChanged handler removes
            ' non-numeric characters as they are typed.
            Frequency = txt_frequency.Text
            CalculateSkin()
        End If
    End Sub

    ''' <summary>
    ''' Recalculates on every keystroke that leaves a numeric frequency, and enables the material
    ''' list once a number is present.
    ''' </summary>
    Private Sub txt_frequency_TextChanged_1(sender As Object, e As EventArgs) Handles txt_frequency.TextChanged

        ' Enable/Disable selection lists
        If IsNumeric(txt_frequency.Text) Then
            cbo_Material.Enabled = True
            Frequency = txt_frequency.Text
            CalculateSkin()
        Else
            If Len(txt_frequency.Text) <> 0 Then
                ' Complain about presenting a non-numerical value
                Dim msg_reply As DialogResult = MessageBox.Show("Only numbers please", "Entry error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Drops the last character, assuming it is the one just typed; setting Text raises
                ' this handler again, so it re-runs on the shortened text and stops once the text
                ' is numeric or empty.
                txt_frequency.Text = Mid(txt_frequency.Text, 1, Len(txt_frequency.Text) - 1)
            End If
        End If
    End Sub

    Private Sub CalculateSkin()
        ' Skin depth δ = √(2ρ / (ωμ)) with ω = 2πf and μ = μr·Uo. Copper at 1 MHz: 2 × 1.678E-8 /
        ' (6.2832E6 × 0.999991 × 1.2566E-6) ≈ 4.25E-9, and its square root is ≈ 6.52E-5 m. A
        ' frequency of 0 makes the Double division infinite rather than raising an exception.
        Dim Skind_as_double As Double = Math.Sqrt(2 * Resistivity / (2 * Math.PI * Frequency * 1000000 * RelPermeability * Uo))

        ' Metres in scientific notation, e.g. "6.52E-05" for copper at 1 MHz.
        txt_skindepth.Text = Format(Skind_as_double, "0.00E+00")
        ' Converted to micrometres with two decimals, e.g. "65.20".
        txt_skindepth_um.Text = Format(Skind_as_double * 1000000, "0.00")
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Cursor = Cursors.AppStarting
        ' Places the browser form 50 pixels in from the top-left corner of the screen that holds
        ' the active form.
        screen = Screen.FromControl(Form.ActiveForm)

        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)

        Dim myUri As String = "https://rf-tools.example/Contact/"
        ' The shared WebURI is assigned before WebSite.Show, so the address is already set when
        ' the form is shown.
        WebURI = New Uri(myUri)

        WebSite.Show()
        Cursor = Cursors.Default
    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)

        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)

        Dim myUri As String = "https://en.wikipedia.org/wiki/Skin_effect"
        ' Same steps as the feedback handler, but it opens the Wikipedia article on the skin
        ' effect.
        WebURI = New Uri(myUri)

        WebSite.Show()
        Cursor = Cursors.Default
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        ' Toggles the window's always-on-top state and keeps the menu check mark matching TopMost.
        If TopMost Then
            TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub
End Class
