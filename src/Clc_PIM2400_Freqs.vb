Imports System.Math

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Clc_PIM2400_Freqs
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Row n of the grid, for n from 0 to 15, is made of chk_TXn, ud_TXn, chk_RXn, ud_RXn, cbo_BWn,
    ''' chk_RWn and ud_RWn; ShowPS and the column functions below rely on that naming and order.
    ''' </summary>
    Friend WithEvents chk_RW14 As CheckBox
    Friend WithEvents ud_RW12 As NumericUpDown
    Friend WithEvents chk_RW13 As CheckBox
    Friend WithEvents ud_RW11 As NumericUpDown
    Friend WithEvents chk_RW12 As CheckBox
    Friend WithEvents ud_RW10 As NumericUpDown
    Friend WithEvents chk_RW11 As CheckBox
    Friend WithEvents ud_RW9 As NumericUpDown
    Friend WithEvents chk_RW10 As CheckBox
    Friend WithEvents cbo_BW15 As ComboBox
    Friend WithEvents ud_RX15 As NumericUpDown
    Friend WithEvents Label55 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents cbo_BW14 As ComboBox
    Friend WithEvents cbo_BW13 As ComboBox
    Friend WithEvents Label57 As Label
    Friend WithEvents ud_RX14 As NumericUpDown
    Friend WithEvents cbo_BW12 As ComboBox
    Friend WithEvents Label58 As Label
    Friend WithEvents cbo_BW11 As ComboBox
    Friend WithEvents ud_RX9 As NumericUpDown
    Friend WithEvents Label59 As Label
    Friend WithEvents cbo_BW10 As ComboBox
    Friend WithEvents Label60 As Label
    Friend WithEvents cbo_BW9 As ComboBox
    Friend WithEvents ud_RX13 As NumericUpDown
    Friend WithEvents Label61 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents ud_RX10 As NumericUpDown
    Friend WithEvents Label63 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents Label65 As Label
    Friend WithEvents ud_RX12 As NumericUpDown
    Friend WithEvents Label66 As Label
    Friend WithEvents ud_RX11 As NumericUpDown
    Friend WithEvents Label67 As Label
    Friend WithEvents Label68 As Label
    ''' <summary>
    ''' btn_ClearAll and the on/off buttons act on whole columns, so all sixteen controls of a
    ''' column must keep their WithEvents fields for those actions to reach them.
    ''' </summary>
    Friend WithEvents btn_ClearAll As Button
    ''' <summary>
    ''' Each on/off pair sets only the Checked state of one column. Clicking the TX or RX on button
    ''' also colours that button LightGreen, while the RW on button does not change its colour.
    ''' </summary>
    Friend WithEvents btn_AllTXoff As Button
    Friend WithEvents btn_AllTXon As Button
    Friend WithEvents btn_AllRXoff As Button
    Friend WithEvents btn_AllRXon As Button
    Friend WithEvents ChannelPowersToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents btn_AllRWon As Button
    Friend WithEvents btn_AllRWoff As Button

    ''' <summary>
    ''' Fields declared with Dim in a class are Private; this one starts as DialogResult.None until
    ''' it is assigned.
    ''' </summary>
    Dim DR As DialogResult
    ''' <summary>
    ''' A class-typed field starts as Nothing, so calling a member on it before it is assigned
    ''' throws NullReferenceException.
    ''' </summary>
    Dim TT As TextTools
    ''' <summary>
    ''' A Boolean field starts as False and stays so until the form's own code sets it.
    ''' </summary>
    Dim Loaded As Boolean
    ''' <summary>
    ''' Like TT, this starts as Nothing and must be assigned before any member on it is used.
    ''' </summary>
    Dim ZClc As ZoomComputations

    Public Sub New()
        ' The designer's start values reach PS through the handlers while the controls are built;
        ' PS is kept as it was, for Load to show it.
        Dim Saved As PIMsettings = PS
        InitializeComponent()
        PS = Saved
    End Sub

    ''' <summary>
    ''' Load runs after the constructor has restored PS, so the ShowPS call at the end fills the
    ''' controls from the settings as they were before the form was built.
    ''' </summary>
    Private Sub Clc_PIM2400_Freqs_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' TT must be created before the DataToRodem call below, because a member call on the
        ' Nothing field would throw.
        TT = New TextTools
        pict_TopBar.BackColor = TopBarColor
        Icon = New Icon(IconFile)

        ' With ProVersion False, the on-top and Wikipedia menu items are disabled and the second
        ' status label shows StatusText2. Otherwise that label is emptied.
        If ProVersion = False Then
            OnTopToolStripMenuItem.Enabled = False
            WikipediaToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If

        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Name, WebReplyMsg, InternetIsOn)

        ' VersionExtension is joined into the format string itself, so any braces in it would be
        ' read as format items. The label shows the assembly version followed by that extension,
        ' between " | " separators.
        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "

        ' Setting AutomaticDelay also resets AutoPopDelay, InitialDelay and ReshowDelay. The two
        ' lines after it must therefore stay after it, or their values would be overwritten.
        ToolTip1.AutomaticDelay = 500
        ' 32767 ms keeps a tip up for about 33 seconds.
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10

        ShowPS()
    End Sub

    ''' <summary>
    ''' Puts the settings in PS into the controls. Each control's handler writes the same value back
    ''' to its own field of PS, so no other field changes on the way.
    ''' </summary>
    Private Sub ShowPS()
        ' Setting a NumericUpDown Value outside its Minimum..Maximum raises
        ' ArgumentOutOfRangeException. A PS record with such a value, for example one read by
        ' Open, would stop ShowPS at that control and leave the rows after it showing their
        ' earlier values.
        chk_TX0.Checked = PS.TX0En : ud_TX0.Value = PS.TX0 : chk_RX0.Checked = PS.RX0En : ud_RX0.Value = PS.RX0 : cbo_BW0.Text = PS.BW0 : chk_RW0.Checked = PS.RW0En : ud_RW0.Value = PS.RW0
        chk_TX1.Checked = PS.TX1En : ud_TX1.Value = PS.TX1 : chk_RX1.Checked = PS.RX1En : ud_RX1.Value = PS.RX1 : cbo_BW1.Text = PS.BW1 : chk_RW1.Checked = PS.RW1En : ud_RW1.Value = PS.RW1
        chk_TX2.Checked = PS.TX2En : ud_TX2.Value = PS.TX2 : chk_RX2.Checked = PS.RX2En : ud_RX2.Value = PS.RX2 : cbo_BW2.Text = PS.BW2 : chk_RW2.Checked = PS.RW2En : ud_RW2.Value = PS.RW2
        chk_TX3.Checked = PS.TX3En : ud_TX3.Value = PS.TX3 : chk_RX3.Checked = PS.RX3En : ud_RX3.Value = PS.RX3 : cbo_BW3.Text = PS.BW3 : chk_RW3.Checked = PS.RW3En : ud_RW3.Value = PS.RW3
        chk_TX4.Checked = PS.TX4En : ud_TX4.Value = PS.TX4 : chk_RX4.Checked = PS.RX4En : ud_RX4.Value = PS.RX4 : cbo_BW4.Text = PS.BW4 : chk_RW4.Checked = PS.RW4En : ud_RW4.Value = PS.RW4
        chk_TX5.Checked = PS.TX5En : ud_TX5.Value = PS.TX5 : chk_RX5.Checked = PS.RX5En : ud_RX5.Value = PS.RX5 : cbo_BW5.Text = PS.BW5 : chk_RW5.Checked = PS.RW5En : ud_RW5.Value = PS.RW5
        chk_TX6.Checked = PS.TX6En : ud_TX6.Value = PS.TX6 : chk_RX6.Checked = PS.RX6En : ud_RX6.Value = PS.RX6 : cbo_BW6.Text = PS.BW6 : chk_RW6.Checked = PS.RW6En : ud_RW6.Value = PS.RW6
        chk_TX7.Checked = PS.TX7En : ud_TX7.Value = PS.TX7 : chk_RX7.Checked = PS.RX7En : ud_RX7.Value = PS.RX7 : cbo_BW7.Text = PS.BW7 : chk_RW7.Checked = PS.RW7En : ud_RW7.Value = PS.RW7
        chk_TX8.Checked = PS.TX8En : ud_TX8.Value = PS.TX8 : chk_RX8.Checked = PS.RX8En : ud_RX8.Value = PS.RX8 : cbo_BW8.Text = PS.BW8 : chk_RW8.Checked = PS.RW8En : ud_RW8.Value = PS.RW8
        chk_TX9.Checked = PS.TX9En : ud_TX9.Value = PS.TX9 : chk_RX9.Checked = PS.RX9En : ud_RX9.Value = PS.RX9 : cbo_BW9.Text = PS.BW9 : chk_RW9.Checked = PS.RW9En : ud_RW9.Value = PS.RW9
        chk_TX10.Checked = PS.TX10En : ud_TX10.Value = PS.TX10 : chk_RX10.Checked = PS.RX10En : ud_RX10.Value = PS.RX10 : cbo_BW10.Text = PS.BW10 : chk_RW10.Checked = PS.RW10En : ud_RW10.Value = PS.RW10
        chk_TX11.Checked = PS.TX11En : ud_TX11.Value = PS.TX11 : chk_RX11.Checked = PS.RX11En : ud_RX11.Value = PS.RX11 : cbo_BW11.Text = PS.BW11 : chk_RW11.Checked = PS.RW11En : ud_RW11.Value = PS.RW11
        chk_TX12.Checked = PS.TX12En : ud_TX12.Value = PS.TX12 : chk_RX12.Checked = PS.RX12En : ud_RX12.Value = PS.RX12 : cbo_BW12.Text = PS.BW12 : chk_RW12.Checked = PS.RW12En : ud_RW12.Value = PS.RW12
        chk_TX13.Checked = PS.TX13En : ud_TX13.Value = PS.TX13 : chk_RX13.Checked = PS.RX13En : ud_RX13.Value = PS.RX13 : cbo_BW13.Text = PS.BW13 : chk_RW13.Checked = PS.RW13En : ud_RW13.Value = PS.RW13
        chk_TX14.Checked = PS.TX14En : ud_TX14.Value = PS.TX14 : chk_RX14.Checked = PS.RX14En : ud_RX14.Value = PS.RX14 : cbo_BW14.Text = PS.BW14 : chk_RW14.Checked = PS.RW14En : ud_RW14.Value = PS.RW14
        chk_TX15.Checked = PS.TX15En : ud_TX15.Value = PS.TX15 : chk_RX15.Checked = PS.RX15En : ud_RX15.Value = PS.RX15 : cbo_BW15.Text = PS.BW15 : chk_RW15.Checked = PS.RW15En : ud_RW15.Value = PS.RW15
    End Sub

    ''' <summary>
    ''' Each call builds a new array whose index n is row n. The order must match the rows in
    ''' ShowPS, because the loops below use the same n for every column.
    ''' </summary>
    Private Function TXchecks() As CheckBox()
        Return {chk_TX0, chk_TX1, chk_TX2, chk_TX3, chk_TX4, chk_TX5, chk_TX6, chk_TX7, chk_TX8, chk_TX9, chk_TX10, chk_TX11, chk_TX12, chk_TX13, chk_TX14, chk_TX15}
    End Function

    ''' <summary>
    ''' RX column in row order, used by the RX on/off buttons, Clear all and Auto fill.
    ''' </summary>
    Private Function RXchecks() As CheckBox()
        Return {chk_RX0, chk_RX1, chk_RX2, chk_RX3, chk_RX4, chk_RX5, chk_RX6, chk_RX7, chk_RX8, chk_RX9, chk_RX10, chk_RX11, chk_RX12, chk_RX13, chk_RX14, chk_RX15}
    End Function

    ''' <summary>
    ''' RW column in row order. The RW updowns and BW combos have no such function and are listed
    ''' locally in btn_ClearAll_Click.
    ''' </summary>
    Private Function RWchecks() As CheckBox()
        Return {chk_RW0, chk_RW1, chk_RW2, chk_RW3, chk_RW4, chk_RW5, chk_RW6, chk_RW7, chk_RW8, chk_RW9, chk_RW10, chk_RW11, chk_RW12, chk_RW13, chk_RW14, chk_RW15}
    End Function

    ''' <summary>
    ''' Auto fill reads Minimum and Maximum through these arrays, so each channel is tested against
    ''' the limits of its own control.
    ''' </summary>
    Private Function TXupdowns() As NumericUpDown()
        Return {ud_TX0, ud_TX1, ud_TX2, ud_TX3, ud_TX4, ud_TX5, ud_TX6, ud_TX7, ud_TX8, ud_TX9, ud_TX10, ud_TX11, ud_TX12, ud_TX13, ud_TX14, ud_TX15}
    End Function

    Private Function RXupdowns() As NumericUpDown()
        Return {ud_RX0, ud_RX1, ud_RX2, ud_RX3, ud_RX4, ud_RX5, ud_RX6, ud_RX7, ud_RX8, ud_RX9, ud_RX10, ud_RX11, ud_RX12, ud_RX13, ud_RX14, ud_RX15}
    End Function

    Private Sub btn_ClearAll_Click(sender As Object, e As EventArgs) Handles btn_ClearAll.Click
        ' Index n of RW and BW must be row n, as in the column functions.
        Dim RW() As NumericUpDown = {ud_RW0, ud_RW1, ud_RW2, ud_RW3, ud_RW4, ud_RW5, ud_RW6, ud_RW7, ud_RW8, ud_RW9, ud_RW10, ud_RW11, ud_RW12, ud_RW13, ud_RW14, ud_RW15}
        Dim BW() As ComboBox = {cbo_BW0, cbo_BW1, cbo_BW2, cbo_BW3, cbo_BW4, cbo_BW5, cbo_BW6, cbo_BW7, cbo_BW8, cbo_BW9, cbo_BW10, cbo_BW11, cbo_BW12, cbo_BW13, cbo_BW14, cbo_BW15}
        For n = 0 To 15
            ' TXchecks(n) calls the function and then indexes the new array, so each reference
            ' builds a fresh array of sixteen.
            TXchecks(n).Checked = False : RXchecks(n).Checked = False : RWchecks(n).Checked = False
            ' Each updown goes to its own Minimum, which is always inside its range, so these
            ' assignments cannot throw.
            TXupdowns(n).Value = TXupdowns(n).Minimum : RXupdowns(n).Value = RXupdowns(n).Minimum
            RW(n).Value = 1 'kHz
            ' Index 0 selects the first item, so each combo needs at least one item or this line
            ' throws.
            BW(n).SelectedIndex = 0
        Next
    End Sub

    Private Sub btn_AllTXon_Click(sender As Object, e As EventArgs) Handles btn_AllTXon.Click
        ' Checked raises CheckedChanged only when the value actually changes, so boxes that are
        ' already on fire no handler.
        For Each C As CheckBox In TXchecks()
            C.Checked = True
        Next
        btn_AllTXon.BackColor = Color.LightGreen
    End Sub

    Private Sub btn_AllTXoff_Click(sender As Object, e As EventArgs) Handles btn_AllTXoff.Click
        For Each C As CheckBox In TXchecks()
            C.Checked = False
        Next
    End Sub

    Private Sub btn_AllRXon_Click(sender As Object, e As EventArgs) Handles btn_AllRXon.Click
        For Each C As CheckBox In RXchecks()
            C.Checked = True
        Next
        btn_AllRXon.BackColor = Color.LightGreen
    End Sub

    Private Sub btn_AllRXoff_Click(sender As Object, e As EventArgs) Handles btn_AllRXoff.Click
        For Each C As CheckBox In RXchecks()
            C.Checked = False
        Next
    End Sub

    Private Sub btn_AllRWon_Click(sender As Object, e As EventArgs) Handles btn_AllRWon.Click
        For Each C As CheckBox In RWchecks()
            C.Checked = True
        Next
    End Sub

    Private Sub btn_AllRWoff_Click(sender As Object, e As EventArgs) Handles btn_AllRWoff.Click
        For Each C As CheckBox In RWchecks()
            C.Checked = False
        Next
    End Sub

    ''' <summary>
    ''' "Fixed for all channels" (index 0) lets the auto fill set the plan from the duplex offset;
    ''' "Free selectable TX RX" leaves every frequency to the user.
    ''' </summary>
    Private Sub cbo_DuplexConfig_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_DuplexConfig.SelectedIndexChanged
        ' With no selection (index -1), both the offset and Auto fill stay disabled. Only index 0
        ' enables them.
        ud_DuplexOffset.Enabled = (cbo_DuplexConfig.SelectedIndex = 0)
        btn_AutoFill.Enabled = (cbo_DuplexConfig.SelectedIndex = 0)
    End Sub

    ''' <summary>
    ''' TX0 is the start frequency and TX1 - TX0 the channel step; every RX channel is its TX channel
    ''' plus the duplex offset. A plan that leaves a control's range is refused as a whole.
    ''' </summary>
    Private Sub btn_AutoFill_Click(sender As Object, e As EventArgs) Handles btn_AutoFill.Click
        ' Example: TX0 = 900.0 and TX1 = 900.2 give a step of 0.2, so channel 15 is 903.0, and
        ' with an offset of 45 its RX is 948.0. If TX1 is below TX0 the plan descends, and if they
        ' are equal every channel gets the same frequency.
        Dim Fstart As Decimal = ud_TX0.Value
        Dim Fstep As Decimal = ud_TX1.Value - ud_TX0.Value
        For n = 0 To 15
            ' Integer times Decimal gives a Decimal, so the step adds exactly with no binary
            ' rounding.
            Dim Ftx As Decimal = Fstart + n * Fstep
            Dim Frx As Decimal = Ftx + ud_DuplexOffset.Value
            ' This first pass only checks. Since it exits before any write, a refused plan leaves
            ' every control as it was.
            If Ftx < TXupdowns(n).Minimum Or Ftx > TXupdowns(n).Maximum Or Frx < RXupdowns(n).Minimum Or Frx > RXupdowns(n).Maximum Then
                ' n is the zero-based row, so the message counts from channel 0.
                ToolStripStatusLabel2.Text = "Auto fill: channel " & n & " falls outside the frequency range"
                ' Restarted so that the message stays a full interval.
                Timer_Msg.Stop()
                Timer_Msg.Start()
                Exit Sub
            End If
        Next
        For n = 0 To 15
            ' Row 0 gets Fstart back and row 1 gets TX0 plus the step, which is its own value. TX0
            ' and TX1 are therefore unchanged, and a second click gives the same plan.
            TXupdowns(n).Value = Fstart + n * Fstep
            ' The offset is read again here. It cannot have changed since the check pass, so the
            ' values written are the ones that passed the check.
            RXupdowns(n).Value = Fstart + n * Fstep + ud_DuplexOffset.Value
        Next
    End Sub

    ''' <summary>Saves the PS record to a file the user picks, in the layout of PIM.tmp.</summary>
    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem.Click
        Dim SFD As New SaveFileDialog
        ' The dialog opens in the Settings folder under MyRootDirectory, and Open starts in the
        ' same folder.
        SFD.InitialDirectory = MyRootDirectory & "\WinRFCalc\Settings"
        SFD.Filter = "PIM channel files (*.pim)|*.pim"
        If SFD.ShowDialog() = DialogResult.OK Then
            ' FreeFile returns a file number not in use. It is kept in the shared FileNumber until
            ' FileClose.
            FileNumber = FreeFile()
            ' Random mode uses fixed records of RecLenPS bytes, so RecLenPS must be large enough
            ' to hold the whole PS record.
            FileOpen(FileNumber, SFD.FileName, OpenMode.Random, , , RecLenPS)
            ' PS is written as record 1. Open reads record 1 back, so the two handlers must use
            ' the same record number and length.
            FilePut(FileNumber, PS, 1)
            FileClose(FileNumber)
        End If
    End Sub

    ''' <summary>Reads a PS record saved with Save and shows it.</summary>
    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click
        Dim OFD As New OpenFileDialog
        OFD.InitialDirectory = MyRootDirectory & "\WinRFCalc\Settings"
        OFD.Filter = "PIM channel files (*.pim)|*.pim"
        If OFD.ShowDialog() = DialogResult.OK Then
            FileNumber = FreeFile()
            FileOpen(FileNumber, OFD.FileName, OpenMode.Random, , , RecLenPS)
            ' FileGet overwrites PS at once, before any control changes. ShowPS then pushes the
            ' new values through the controls.
            FileGet(FileNumber, PS, 1)
            FileClose(FileNumber)
            ShowPS()
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

    ''' <summary>
    ''' TopMost and the menu check mark are switched together, so the tick always matches the window
    ''' state.
    ''' </summary>
    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        If TopMost = True Then
            TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        ' The AppStarting cursor shows only while WebSite is positioned and shown. It is set back
        ' to the default afterwards.
        Cursor = Cursors.AppStarting
        ' The window opens on the screen that holds the active form, 50 pixels right of and below
        ' that screen's top-left corner.
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        ' WebURI is assigned before WebSite.Show, so WebSite has the new address by the time it is
        ' shown.
        WebURI = New Uri("https://vendor-site.example/Contact/")
        WebSite.Show()
        Cursor = Cursors.Default
    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        Cursor = Cursors.AppStarting
        ' Same sequence as Feedback: screen, position, address, then Show. Only the address
        ' differs.
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        WebURI = New Uri("https://en.wikipedia.org/wiki/Intermodulation#Passive_intermodulation_(PIM)")
        WebSite.Show()
        Cursor = Cursors.Default
    End Sub

End Class
