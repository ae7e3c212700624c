''' <summary>
''' Converts the decimal number typed into the input box into binary, octal and hexadecimal text,
''' redoing all three on every edit or button press. ConvertAll reads the input with Val and runs
''' each conversion in its own Try block, so one failing conversion shows a message box without
''' stopping the others. Load sets the colour, icon and status text, and disables two menu items
''' when ProVersion is False. The menu handlers place the shared WebSite form 50 pixels in from the
''' active screen's corner, or toggle TopMost.
''' </summary>
Public Class Bin_Calc

    Dim TT As New TextTools
    Private Sub Bin_Calc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.pict_TopBar.BackColor = TopBarColor
        Me.Icon = New System.Drawing.Icon(IconFile)

        If ProVersion = False Then
            WikipediaToolStripMenuItem.Enabled = False
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If
        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "

    End Sub

    Public Sub SetIcon()
        'Here we change the logo
        If Me.Controls.Count = 0 Then InitializeComponent()
        Me.Icon = System.Drawing.Icon.ExtractAssociatedIcon(System.Reflection.Assembly.GetExecutingAssembly.Location)
    End Sub

    Private Sub btn_Convert_Click(sender As Object, e As EventArgs) Handles btn_Convert.Click
        ConvertAll()
    End Sub

    Sub ConvertAll()
        'Calculate the binary
        Try
            txt_Binary.Text = DecimalToBinary(Val(txt_Decimal_Input.Text))
        Catch ex As Exception
            MessageBox.Show("Error in the Decimal to Binary conversion", "Error message", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        'Calculate the Octal
        Try
            ' Val returns a Double, but this function takes an Integer, so the value is rounded on
            ' the way in; values beyond Integer range throw OverflowException, which the Catch
            ' reports.
            txt_Octal.Text = DecimalToOctal(Val(txt_Decimal_Input.Text))
        Catch ex As Exception
            MessageBox.Show("Error in the Decimal to Octal conversion", "Error message", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        'Calculate the HexaDecimal
        Try
            txt_Hexadecimal.Text = DecimalToHex(Val(txt_Decimal_Input.Text))
        Catch ex As Exception
            MessageBox.Show("Error in the HexaDecimal to Binary conversion", "Error message", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Shared Function DecimalToBinary(dec As Double) As String
        Dim s As String
        Dim Binary As String = String.Empty
        ' Anything below 1, including negatives and fractions such as 0.7, gives "0"; larger
        ' values are truncated by Int, so 5.9 is treated as 5.
        If dec < 1 Then Return "0"

        dec = Int(dec)
        ' Each pass puts the remainder at the front: 6 gives 0, then 3 gives 1, then 1 gives 1,
        ' producing "110".
        Do While dec > 0
            s = (dec Mod 2).ToString()
            Binary = Binary.Insert(0, s)
            dec = Int(dec / 2)
        Loop
        Return Binary
    End Function

    Private Function DecimalToOctal(n As Integer) As String
        ' The sign is written once up front, and Math.Abs keeps the digits positive because Mod on
        ' a negative Integer gives a non-positive remainder: -10 gives 2 and then 1, so the result
        ' is "-12".
        Dim Octal As String = If(n < 0, "-", "")
        ' An Integer needs at most 11 octal digits, so 100 slots are more than enough.
        Dim Remainders As Double() = New Double(99) {}
        Dim i As Integer = 0

        While n <> 0
            Remainders(i) = Math.Abs(n Mod 8)

            n = n \ 8
            i = i + 1
        End While

        ' An input of zero never enters the loop, so i stays 0.
        If i = 0 Then Return "0"

        ' Remainders were stored least significant first, so reading them backward puts the most
        ' significant digit first.
        For j As Integer = i - 1 To 0 Step -1
            Octal = Octal & Remainders(j)
        Next

        Return Octal
    End Function

    Private Function DecimalToHex(n As Integer) As String
        ' Hex gives uppercase digits and the two's complement form for negatives, so -1 becomes
        ' "FFFFFFFF".
        Return Hex(n)
    End Function

    Private Sub txt_Decimal_Input_TextChanged(sender As Object, e As EventArgs) Handles txt_Decimal_Input.TextChanged
        ' Every keystroke reconverts; Val reads non-numeric or empty text as 0, so clearing the
        ' box shows zeros.
        ConvertAll()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(System.Windows.Forms.Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New System.Drawing.Size(50, 50)
        Dim URLname As String = "https://toolsite.example/Contact/"
        WebURI = New Uri(URLname)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(System.Windows.Forms.Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New System.Drawing.Size(50, 50)
        Dim URLname As String = "https://en.wikipedia.org/wiki/Binary-coded_decimal"
        WebURI = New Uri(URLname)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        Select Case OnTopToolStripMenuItem.Checked
            Case False
                OnTopToolStripMenuItem.Checked = True
                Me.TopMost = True
            Case True
                OnTopToolStripMenuItem.Checked = False
                Me.TopMost = False
        End Select
    End Sub
End Class
