''' <summary>
''' Converts a whole decimal number typed into a text box into binary, octal and hexadecimal text.
''' Each keystroke is checked for digits before ConvertAll runs, and when ProVersion is False, input
''' longer than four characters is not converted. The Feedback and Wikipedia menu items set the
''' shared WebURI and then show the shared WebSite form. The OnTop menu item toggles whether the
''' window stays above others.
''' </summary>
Public Class Clc_DBOH
    Dim TT As New TextTools
    ''' <summary>
    ''' When ProVersion is False, the on-top and Wikipedia items are disabled and StatusText2 is
    ''' shown. VersionExtension is appended to the format string itself, not substituted into it.
    ''' </summary>
    Private Sub Bin_Calc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txt_Decimal_Input.BackColor = TopBarColor
        txt_Decimal_Input.ForeColor = Color.Yellow
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Icon(IconFile)
        If ProVersion = False Then
            OnTopToolStripMenuItem.Enabled = False
            WikipediaToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            OnTopToolStripMenuItem.Enabled = True
            WikipediaToolStripMenuItem.Enabled = True
            ToolStripStatusLabel2.Text = ""
        End If
        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension.ToString, My.Application.Info.Version.ToString) & " | "
    End Sub

    Private Sub btn_Convert_Click(sender As Object, e As EventArgs) Handles btn_Convert.Click
        ConvertAll()
    End Sub
    ''' <summary>
    ''' Each converter parses the text again with Val, so an empty box gives 0 and all three outputs
    ''' read "0".
    ''' </summary>
    Sub ConvertAll()
        txt_Binary.Text = DecimalToBinary(Val(txt_Decimal_Input.Text))
        txt_Octal.Text = DecimalToOctal(Val(txt_Decimal_Input.Text))
        txt_Hexadecimal.Text = DecimalToHex(Val(txt_Decimal_Input.Text))
    End Sub
    ''' <summary>
    ''' Negative values and values below 1 return "0", and any fraction is dropped by Int. Each
    ''' remainder is inserted at the front, so 6 gives remainders 0, 1, 1 and reads "110".
    ''' </summary>
    Shared Function DecimalToBinary(ByVal dec As Double) As String
        Try
            If dec < 1 Then
                Return "0"
            End If
            Dim result As String = String.Empty
            dec = Int(dec)
            Do While (dec > 0)
                result = result.Insert(0, (dec Mod 2).ToString())
                dec = Int(dec / 2)
            Loop
            Return result
        Catch ex As Exception
            MsgBox("Overflow in Decimal to Binary conversion")
            Exit Function
        End Try
    End Function
    ''' <summary>
    ''' The \ operator turns n into a whole number before dividing, so each remainder is a single
    ''' octal digit.
    ''' </summary>
    Private Function DecimalToOctal(ByVal n As Double) As String
        Dim Octal As String = ""
        Try
            Octal = ""
            Dim a(99) As Double
            Dim i As Integer = 0
            ' Zero skips the loop and returns "0". Example: 100 gives digits 4, 4, 1,
            ' read back as "144".
            While n <> 0
                a(i) = n Mod 8
                n = n \ 8
                i = i + 1
            End While
            For j = i - 1 To 0 Step -1
                Octal = Octal & a(j)
            Next
            If i = 0 Then Octal = "0"
        Catch ex As Exception
            Octal = "error"
            MsgBox("Overflow in Decimal to Octal conversion")
        End Try
        Return Octal
    End Function
    ''' <summary>
    ''' Hex rounds the Double to a whole number. Values beyond its integer range raise an error that
    ''' is caught here and reported as "error".
    ''' </summary>
    Private Function DecimalToHex(ByVal n As Double) As String
        Dim HexaDecimal As String = ""
        Try
            HexaDecimal = Hex(n)
        Catch ex As Exception
            HexaDecimal = "error"
            MsgBox("Overflow in Decimal to Hexadecimal conversion")
        End Try
        Return HexaDecimal
    End Function
    ''' <summary>
    ''' Any character outside codes 48 to 57 (the digits 0 to 9) shows a warning and stops before
    ''' converting. A minus sign or decimal point therefore never reaches the converters. Empty text
    ''' skips the loop and converts 0.
    ''' </summary>
    Private Sub txt_Decimal_Input_TextChanged(sender As Object, e As EventArgs) Handles txt_Decimal_Input.TextChanged
        Dim orivar
        Dim i As Integer
        Dim leng As Integer
        leng = Len(txt_Decimal_Input.Text)
        For i = 1 To leng
            If Asc(Mid(txt_Decimal_Input.Text, i, 1)) < 48 Or Asc(Mid(txt_Decimal_Input.Text, i, 1)) > 57 Then

                orivar = MessageBox.Show("Only numbers please", "Entry error in power", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
        Next
        If ProVersion = False Then
            ' With five or more digits, the outputs keep the last value that was converted.
            If Len(txt_Decimal_Input.Text) > 4 Then Exit Sub
        End If
        ConvertAll()
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        ' WebSite opens 50 pixels right of and below the top-left corner of the screen that holds
        ' the active form.
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim url As String
        url = "https://vendor.example/Contact/"
        ' WebURI is assigned before Show, so WebSite already holds the address when it appears.
        WebURI = New Uri(url)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim url As String
        url = "https://en.wikipedia.org/wiki/Binary-coded_decimal"
        WebURI = New Uri(url)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        ' The check mark and TopMost are flipped together, so the menu always shows the window's
        ' real state.
        Select Case OnTopToolStripMenuItem.Checked
            Case Is = False
                OnTopToolStripMenuItem.Checked = True
                TopMost = True
            Case Is = True
                OnTopToolStripMenuItem.Checked = False
                TopMost = False
        End Select
    End Sub
End Class
