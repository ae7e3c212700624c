' Converts an RF power or level typed into any one of eight fields (mW, W, dBm, dBW, uV, mV, dBuV,
' dBmV) into the other seven. Voltages are taken across the impedance from ud_Impedance, which
' defaults to 50 ohms. Clicking a field clears the form and stores its name in focussedControl.
' Each field's TextChanged handler converts only when that name is its own or none is set, so its
' handler ignores the writes the active field makes into it and does not convert back. Changing
' the impedance recomputes from the active field's displayed text, and bad input shows a warning
' label that Timer_Numbers hides again. Option Compare Text makes string comparisons
' case-insensitive, including the focussedControl checks, and the eight names stay distinct under
' it.
Option Compare Text
Imports System.Drawing.SystemColors

Public Class Clc_UnitConvPower
    ''' <summary>
    ''' Name of the field last clicked, compared against "mW", "W", "dBm", "dBW", "uV", "mV", "dBuV"
    ''' and "dBmV". It is Nothing until the first click, and while it is Nothing no handler's guard
    ''' stops a conversion.
    ''' </summary>
    Dim focussedControl As String
    Dim secondaryMonitor = Screen.AllScreens.FirstOrDefault(Function(x) Not x.Primary)
    Dim TT As New TextTools
    Dim DR As System.Windows.Forms.DialogResult
    ''' <summary>
    ''' Load resistance in ohms used by every power-to-voltage step. It is an Integer, so storing
    ''' the NumericUpDown's Decimal value rounds any fraction away.
    ''' </summary>
    Dim Impedance As Integer = 50
    ''' <summary>
    ''' Working values of the latest conversion, shared by all handlers and overwritten by each. The
    ''' field text is formatted from them and is not read back, except in ud_Impedance_ValueChanged.
    ''' </summary>
    Dim uV As Double
    Dim dBuV As Double
    Dim mV As Double
    Dim dBmV As Double
    Dim W As Double
    Dim dBW As Double
    Dim mW As Double
    Dim dBm As Double
    Private Sub UnitConv_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Drawing.Icon(IconFile)

        ' Without the pro flag only mW and W stay editable, and the impedance control is locked,
        ' so every conversion uses the 50 stored below.
        If Not ProVersion Then
            OnTopToolStripMenuItem.Enabled = False
            ud_Impedance.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
            YouTubeToolStripMenuItem.Enabled = False

            txt_dBm.Enabled = False
            txt_dBmV.Enabled = False
            txt_dBuV.Enabled = False
            txt_dBW.Enabled = False
            txt_mV.Enabled = False
            txt_uV.Enabled = False
        Else
            ToolStripStatusLabel2.Text = ""
        End If

        ' If this changes the control's value, ud_Impedance_ValueChanged runs. With no field
        ' clicked yet it matches no case and only stores Impedance again.
        ud_Impedance.Value = Impedance

        ToolTip1.AutomaticDelay = 500
        ' 32767 ms keeps each tip up for about 32.8 seconds.
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10
        Dim secondaryMonitor = Screen.AllScreens.FirstOrDefault(Function(x) Not x.Primary)
        ' With a second monitor attached, the form opens 400 pixels right of and below that
        ' monitor's top-left corner; otherwise Location is left as it was.
        If secondaryMonitor IsNot Nothing Then
            Dim monitorLocation = secondaryMonitor.Bounds.Location
            monitorLocation.Offset(400, 400)
            Me.Location = monitorLocation ' Set the form's location
        End If

        ' VersionExtension is joined to the format string before String.Format runs, so its text
        ' follows the assembly version between the " | " separators.
        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString()) & " | "

        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)
    End Sub
    ''' <summary>
    ''' Setting each field to empty raises that field's TextChanged. IsNum returns True for empty
    ''' text, so a handler that passes its focus guard goes on to convert the empty text, which
    ''' throws and ends in its Catch, and that Catch clears the fields again. The dBuV and dBmV
    ''' handlers return on empty text before any conversion.
    ''' </summary>
    Private Sub ClearFieldsPower()
        txt_dBm.Text = ""
        txt_dBW.Text = ""
        txt_dBmV.Text = ""
        txt_dBuV.Text = ""
        txt_W.Text = ""
        txt_mW.Text = ""
        txt_uV.Text = ""
        txt_mV.Text = ""

        txt_mW.BackColor = Window
        txt_W.BackColor = Window
        txt_dBm.BackColor = Window
        txt_dBW.BackColor = Window
        txt_uV.BackColor = Window
        txt_mV.BackColor = Window
        txt_dBuV.BackColor = Window
        txt_dBmV.BackColor = Window
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Makes this field the active source. The form is cleared first, while focussedControl still
    ''' names the previous field, so the handlers raised by clearing see the old name; the new name
    ''' is stored after that and the field is tinted light green. The seven click handlers below
    ''' follow the same pattern for their own field, and Debug.Print writes only in debug builds.
    ''' </summary>
    Private Sub txt_mW_MouseClick(sender As Object, e As EventArgs) Handles txt_mW.MouseClick
        ClearFieldsPower()
        focussedControl = "mW"
        txt_mW.BackColor = Color.LightGreen
        txt_W.BackColor = Window
        txt_dBm.BackColor = Window
        txt_dBW.BackColor = Window
        txt_uV.BackColor = Window
        txt_mV.BackColor = Window
        txt_dBuV.BackColor = Window
        txt_dBmV.BackColor = Window
        Debug.Print(focussedControl)
    End Sub
    Private Sub txt_W_MouseClick(sender As Object, e As EventArgs) Handles txt_W.MouseClick
        ClearFieldsPower()
        focussedControl = "W"
        txt_mW.BackColor = Window
        txt_W.BackColor = Color.LightGreen
        txt_dBm.BackColor = Window
        txt_dBW.BackColor = Window
        txt_uV.BackColor = Window
        txt_mV.BackColor = Window
        txt_dBuV.BackColor = Window
        txt_dBmV.BackColor = Window
        Debug.Print(focussedControl)
    End Sub
    Private Sub txt_dBm_MouseClick(sender As Object, e As EventArgs) Handles txt_dBm.MouseClick
        ClearFieldsPower()
        focussedControl = "dBm"
        txt_mW.BackColor = Window
        txt_W.BackColor = Window
        txt_dBm.BackColor = Color.LightGreen
        txt_dBW.BackColor = Window
        txt_uV.BackColor = Window
        txt_mV.BackColor = Window
        txt_dBuV.BackColor = Window
        txt_dBmV.BackColor = Window
        Debug.Print(focussedControl)
    End Sub
    Private Sub txt_dBW_MouseClick(sender As Object, e As EventArgs) Handles txt_dBW.MouseClick
        ClearFieldsPower()
        focussedControl = "dBW"
        txt_mW.BackColor = Window
        txt_W.BackColor = Window
        txt_dBm.BackColor = Window
        txt_dBW.BackColor = Color.LightGreen
        txt_uV.BackColor = Window
        txt_mV.BackColor = Window
        txt_dBuV.BackColor = Window
        txt_dBmV.BackColor = Window
        Debug.Print(focussedControl)
    End Sub
    Private Sub txt_uV_MouseClick(sender As Object, e As EventArgs) Handles txt_uV.MouseClick
        ClearFieldsPower()
        focussedControl = "uV"
        txt_mW.BackColor = Window
        txt_W.BackColor = Window
        txt_dBm.BackColor = Window
        txt_dBW.BackColor = Window
        txt_uV.BackColor = Color.LightGreen
        txt_mV.BackColor = Window
        txt_dBuV.BackColor = Window
        txt_dBmV.BackColor = Window
        Debug.Print(focussedControl)
    End Sub
    Private Sub txt_mV_MouseClick(sender As Object, e As EventArgs) Handles txt_mV.MouseClick
        ClearFieldsPower()
        focussedControl = "mV"
        txt_mW.BackColor = Window
        txt_W.BackColor = Window
        txt_dBm.BackColor = Window
        txt_dBW.BackColor = Window
        txt_uV.BackColor = Window
        txt_mV.BackColor = Color.LightGreen
        txt_dBuV.BackColor = Window
        txt_dBmV.BackColor = Window
        Debug.Print(focussedControl)
    End Sub
    Private Sub txt_dBuV_MouseClick(sender As Object, e As EventArgs) Handles txt_dBuV.MouseClick
        ClearFieldsPower()
        focussedControl = "dBuV"
        txt_mW.BackColor = Window
        txt_W.BackColor = Window
        txt_dBm.BackColor = Window
        txt_dBW.BackColor = Window
        txt_uV.BackColor = Window
        txt_mV.BackColor = Window
        txt_dBuV.BackColor = Color.LightGreen
        txt_dBmV.BackColor = Window
        Debug.Print(focussedControl)
    End Sub
    Private Sub txt_dBmV_MouseClick(sender As Object, e As EventArgs) Handles txt_dBmV.MouseClick
        ClearFieldsPower()
        focussedControl = "dBmV"
        txt_mW.BackColor = Window
        txt_W.BackColor = Window
        txt_dBm.BackColor = Window
        txt_dBW.BackColor = Window
        txt_uV.BackColor = Window
        txt_mV.BackColor = Window
        txt_dBuV.BackColor = Window
        txt_dBmV.BackColor = Color.LightGreen
        Debug.Print(focussedControl)
    End Sub


    ''' <summary>
    ''' A lone "-" is refused for a power value: the warning shows, Timer_Numbers starts so the
    ''' warning will be hidden, and every field is emptied. Emptying txt_mW raises this handler
    ''' again with empty text, which passes IsNum and ends in a Catch.
    ''' </summary>
    Private Sub txt_mW_TextChanged(sender As Object, e As EventArgs) Handles txt_mW.TextChanged
        If txt_mW.Text = "-" Then
            lbl_Warning.Text = "No negative numbers for mW"
            lbl_Warning.Visible = True
            Timer_Numbers.Enabled = True

            txt_mW.Text = ""
            txt_W.Text = ""
            txt_dBm.Text = ""
            txt_dBW.Text = ""
            txt_uV.Text = ""
            txt_mV.Text = ""
            txt_dBmV.Text = ""
            txt_dBuV.Text = ""
            Exit Sub
        End If
        Try

            If IsNum(txt_mW.Text) Then
                ' Writes into txt_mW from the other handlers stop here, so only a value typed into
                ' the active field is converted. The same guard in all eight handlers stops each
                ' handler's writes from converting back into its source.
                ' Typed here with no field clicked: this field is held as active while converting,
                ' so the other handlers do not write back into it.
                If focussedControl Is Nothing AndAlso txt_mW.Focused Then
                    ' Afterwards focussedControl goes back to Nothing, so no field counts as
                    ' clicked once this typed value has been converted.
                    focussedControl = "mW"
                    txt_mW_TextChanged(sender, e)
                    focussedControl = Nothing
                    Exit Sub
                End If
                If focussedControl = "W" Or
                    focussedControl = "dBm" Or
                    focussedControl = "dBW" Or
                    focussedControl = "uV" Or
                    focussedControl = "mV" Or
                    focussedControl = "dBuV" Or
                    focussedControl = "dBmV" Then Exit Sub

                ' Worked example at 50 ohms: 1 mW gives dBm 0, W 0.001, dBW -30, uV = sqrt(0.001 ×
                ' 50) × 1000000 ≈ 223606.8, dBuV ≈ 106.99, mV ≈ 223.61 and dBmV ≈ 46.99. The
                ' implicit string-to-Double assignment throws on empty text, and the Catch below
                ' turns that into cleared fields.
                mW = txt_mW.Text
                ' An input of 0 makes Log10 return negative infinity for the four dB values
                ' instead of throwing. The receiving handlers then test that text with IsNum,
                ' which accepts only digits, "-" and ".".
                dBm = 10 * Math.Log10(mW)
                W = mW / 1000
                dBW = 10 * Math.Log10(W)
                uV = Math.Sqrt(W * Impedance) * 1000000
                dBuV = 20 * Math.Log10(uV)
                mV = uV / 1000
                dBmV = 20 * Math.Log10(mV)

                ' The format strings round only what is shown. W keeps at most three decimals, so
                ' 0.1 mW shows W as 0 while the working value stays 0.0001; uV keeps one decimal,
                ' and mV and the dB-voltage fields keep two.
                txt_W.Text = Format(W, "0.###")
                txt_dBm.Text = Format(dBm, "0.###")
                txt_dBW.Text = Format(dBW, "0.###")
                txt_uV.Text = Format(uV, "0.#")
                txt_mV.Text = Format(mV, "0.##")
                txt_dBuV.Text = Format(dBuV, "0.##")
                txt_dBmV.Text = Format(dBmV, "0.##")
            Else
                ' IsNum stopped at a character other than a digit, "-" or ".". The same
                ' warning-and-clear path is used as for a lone "-".
                lbl_Warning.Text = "Only numbers please in mW"
                lbl_Warning.Visible = True
                Timer_Numbers.Enabled = True

                txt_mW.Text = ""
                txt_W.Text = ""
                txt_dBm.Text = ""
                txt_dBW.Text = ""
                txt_uV.Text = ""
                txt_mV.Text = ""
                txt_dBmV.Text = ""
                txt_dBuV.Text = ""
            End If
        Catch ex As Exception
            ' Reached when the text passes IsNum but does not convert to a Double, for example
            ' empty text. All fields are emptied without a warning.
            txt_mW.Text = ""
            txt_W.Text = ""
            txt_dBm.Text = ""
            txt_dBW.Text = ""
            txt_uV.Text = ""
            txt_mV.Text = ""
            txt_dBmV.Text = ""
            txt_dBuV.Text = ""
        End Try
    End Sub
    ''' <summary>
    ''' Converts watts to the other units. Unlike the mW handler it has no branch for typing before
    ''' any click, so while focussedControl is still Nothing its writes pass the other handlers'
    ''' guards and each of those converts as well. Example: 1 W gives mW 1000, dBm 30, dBW 0, uV ≈
    ''' 7071067.8, dBuV ≈ 136.99, mV ≈ 7071.07 and dBmV ≈ 76.99.
    ''' </summary>
    Private Sub txt_W_TextChanged(sender As Object, e As EventArgs) Handles txt_W.TextChanged
        If txt_W.Text = "-" Then
            lbl_Warning.Text = "No negative numbers for W"
            lbl_Warning.Visible = True
            Timer_Numbers.Enabled = True

            txt_mW.Text = ""
            txt_W.Text = ""
            txt_dBm.Text = ""
            txt_dBW.Text = ""
            txt_uV.Text = ""
            txt_mV.Text = ""
            txt_dBmV.Text = ""
            txt_dBuV.Text = ""
            Exit Sub
        End If
        Try


            If IsNum(txt_W.Text) Then
                If focussedControl = "mW" Or
                    focussedControl = "dBm" Or
                    focussedControl = "dBW" Or
                    focussedControl = "uV" Or
                    focussedControl = "mV" Or
                    focussedControl = "dBuV" Or
                    focussedControl = "dBmV" Then Exit Sub

                W = txt_W.Text
                dBW = 10 * Math.Log10(W)
                mW = W * 1000
                dBm = 10 * Math.Log10(mW)
                ' Power to voltage uses P = V²/R, so V = sqrt(P × R) in volts, scaled by 1000000
                ' to microvolts.
                uV = Math.Sqrt(W * Impedance) * 1000000
                dBuV = 20 * Math.Log10(uV)
                mV = uV / 1000
                dBmV = 20 * Math.Log10(mV)

                txt_mW.Text = Format(mW, "0.###")
                txt_dBm.Text = Format(dBm, "0.###")
                txt_dBW.Text = Format(dBW, "0.###")
                txt_uV.Text = Format(uV, "0.#")
                txt_mV.Text = Format(mV, "0.##")
                txt_dBuV.Text = Format(dBuV, "0.##")
                txt_dBmV.Text = Format(dBmV, "0.##")
            Else
                lbl_Warning.Text = "Only numbers please in W"
                lbl_Warning.Visible = True
                Timer_Numbers.Enabled = True

                txt_mW.Text = ""
                txt_W.Text = ""
                txt_dBm.Text = ""
                txt_dBW.Text = ""
                txt_uV.Text = ""
                txt_mV.Text = ""
                txt_dBmV.Text = ""
                txt_dBuV.Text = ""
            End If
        Catch ex As Exception
            txt_mW.Text = ""
            txt_W.Text = ""
            txt_dBm.Text = ""
            txt_dBW.Text = ""
            txt_uV.Text = ""
            txt_mV.Text = ""
            txt_dBmV.Text = ""
            txt_dBuV.Text = ""
        End Try

    End Sub
    ''' <summary>
    ''' A lone "-" is let through silently because dB values can be negative, so the handler waits
    ''' for the next key instead of warning. dBW is derived as dBm - 30 with no logarithm. Example:
    ''' -30 dBm gives mW 0.001, W 0.000001 (shown as 0), dBW -60, uV ≈ 7071.1, dBuV ≈ 76.99, mV ≈
    ''' 7.07 and dBmV ≈ 16.99.
    ''' </summary>
    Private Sub txt_dBm_TextChanged(sender As Object, e As EventArgs) Handles txt_dBm.TextChanged

        If txt_dBm.Text = "-" Then
            Exit Sub
        End If

        Try


            If IsNum(txt_dBm.Text) Then
                If focussedControl = "mW" Or
                    focussedControl = "W" Or
                    focussedControl = "dBW" Or
                    focussedControl = "uV" Or
                    focussedControl = "mV" Or
                    focussedControl = "dBuV" Or
                    focussedControl = "dBmV" Then Exit Sub

                dBm = txt_dBm.Text
                ' 10 ^ (dBm / 10) inverts dBm = 10 × log10(mW); for example, 20 dBm gives 100 mW.
                mW = 10 ^ (dBm / 10)
                W = mW / 1000
                dBW = dBm - 30
                uV = Math.Sqrt(W * Impedance) * 1000000
                dBuV = 20 * Math.Log10(uV)
                mV = uV / 1000
                dBmV = 20 * Math.Log10(mV)

                txt_W.Text = Format(W, "0.###")
                txt_mW.Text = Format(mW, "0.###")
                txt_dBW.Text = Format(dBW, "0.###")
                txt_uV.Text = Format(uV, "0.#")
                txt_mV.Text = Format(mV, "0.##")
                txt_dBuV.Text = Format(dBuV, "0.##")
                txt_dBmV.Text = Format(dBmV, "0.##")
            Else
                lbl_Warning.Text = "Only numbers please in dBm"
                lbl_Warning.Visible = True
                Timer_Numbers.Enabled = True

                txt_mW.Text = ""
                txt_W.Text = ""
                txt_dBm.Text = ""
                txt_dBW.Text = ""
                txt_uV.Text = ""
                txt_mV.Text = ""
                txt_dBmV.Text = ""
                txt_dBuV.Text = ""
            End If
        Catch ex As Exception
            txt_mW.Text = ""
            txt_W.Text = ""
            txt_dBm.Text = ""
            txt_dBW.Text = ""
            txt_uV.Text = ""
            txt_mV.Text = ""
            txt_dBmV.Text = ""
            txt_dBuV.Text = ""
        End Try
    End Sub
    ''' <summary>
    ''' The inverse of the dBm handler, with dBm = dBW + 30. Example: -10 dBW gives W 0.1, dBm 20,
    ''' mW 100, uV ≈ 2236068, dBuV ≈ 126.99, mV ≈ 2236.07 and dBmV ≈ 66.99.
    ''' </summary>
    Private Sub txt_dBW_TextChanged(sender As Object, e As EventArgs) Handles txt_dBW.TextChanged

        If txt_dBW.Text = "-" Then
            Exit Sub
        End If

        Try


            If IsNum(txt_dBW.Text) Then
                If focussedControl = "mW" Or
                    focussedControl = "W" Or
                    focussedControl = "dBm" Or
                    focussedControl = "uV" Or
                    focussedControl = "mV" Or
                    focussedControl = "dBuV" Or
                    focussedControl = "dBmV" Then Exit Sub

                dBW = txt_dBW.Text
                W = 10 ^ (dBW / 10)
                dBm = dBW + 30
                mW = 10 ^ (dBm / 10)
                uV = Math.Sqrt(W * Impedance) * 1000000
                dBuV = 20 * Math.Log10(uV)
                mV = uV / 1000
                dBmV = 20 * Math.Log10(mV)

                txt_W.Text = Format(W, "0.###")
                txt_mW.Text = Format(mW, "0.###")
                txt_dBm.Text = Format(dBm, "0.###")
                txt_uV.Text = Format(uV, "0.#")
                txt_mV.Text = Format(mV, "0.##")
                txt_dBuV.Text = Format(dBuV, "0.##")
                txt_dBmV.Text = Format(dBmV, "0.##")
            Else
                lbl_Warning.Text = "Only numbers please in dBW"
                lbl_Warning.Visible = True
                Timer_Numbers.Enabled = True

                txt_mW.Text = ""
                txt_W.Text = ""
                txt_dBm.Text = ""
                txt_dBW.Text = ""
                txt_uV.Text = ""
                txt_mV.Text = ""
                txt_dBmV.Text = ""
                txt_dBuV.Text = ""
            End If
        Catch ex As Exception
            txt_mW.Text = ""
            txt_W.Text = ""
            txt_dBm.Text = ""
            txt_dBW.Text = ""
            txt_uV.Text = ""
            txt_mV.Text = ""
            txt_dBmV.Text = ""
            txt_dBuV.Text = ""
        End Try
    End Sub
    ''' <summary>
    ''' A negative voltage is refused in the same way as a negative power, with the warning and
    ''' every field cleared.
    ''' </summary>
    Private Sub txt_uV_TextChanged(sender As Object, e As EventArgs) Handles txt_uV.TextChanged
        If txt_uV.Text = "-" Then
            lbl_Warning.Text = "No negative numbers for uV"
            lbl_Warning.Visible = True
            Timer_Numbers.Enabled = True

            txt_mW.Text = ""
            txt_W.Text = ""
            txt_dBm.Text = ""
            txt_dBW.Text = ""
            txt_uV.Text = ""
            txt_mV.Text = ""
            txt_dBmV.Text = ""
            txt_dBuV.Text = ""
            Exit Sub
        End If
        Try

            If IsNum(txt_uV.Text) Then
                If focussedControl = "mW" Or
                    focussedControl = "W" Or
                    focussedControl = "dBm" Or
                    focussedControl = "dBW" Or
                    focussedControl = "mV" Or
                    focussedControl = "dBuV" Or
                    focussedControl = "dBmV" Then Exit Sub

                ' The voltage is brought to volts as mV / 1000 and squared over Impedance to give
                ' watts. Example at 50 ohms: 1000000 uV (1 V) gives dBuV 120, mV 1000, dBmV 60, W
                ' 0.02, dBW ≈ -16.99, dBm ≈ 13.01 and mW 20.
                uV = txt_uV.Text
                dBuV = 20 * Math.Log10(uV)
                mV = uV / 1000
                dBmV = 20 * Math.Log10(mV)
                W = (mV / 1000) ^ 2 / Impedance
                dBW = 10 * Math.Log10(W)
                dBm = dBW + 30
                mW = W * 1000

                txt_W.Text = Format(W, "0.###")
                txt_mW.Text = Format(mW, "0.###")
                txt_dBm.Text = Format(dBm, "0.###")
                txt_dBW.Text = Format(dBW, "0.###")
                txt_mV.Text = Format(mV, "0.##")
                txt_dBuV.Text = Format(dBuV, "0.##")
                txt_dBmV.Text = Format(dBmV, "0.##")
            Else
                lbl_Warning.Text = "Only numbers please in uV"
                lbl_Warning.Visible = True
                Timer_Numbers.Enabled = True

                txt_mW.Text = ""
                txt_W.Text = ""
                txt_dBm.Text = ""
                txt_dBW.Text = ""
                txt_uV.Text = ""
                txt_mV.Text = ""
                txt_dBmV.Text = ""
                txt_dBuV.Text = ""
            End If
        Catch ex As Exception
            txt_mW.Text = ""
            txt_W.Text = ""
            txt_dBm.Text = ""
            txt_dBW.Text = ""
            txt_uV.Text = ""
            txt_mV.Text = ""
            txt_dBmV.Text = ""
            txt_dBuV.Text = ""
        End Try
    End Sub
    Private Sub txt_mV_TextChanged(sender As Object, e As EventArgs) Handles txt_mV.TextChanged

        If txt_mV.Text = "-" Then

            lbl_Warning.Text = "No negative numbers for mV"
            lbl_Warning.Visible = True
            Timer_Numbers.Enabled = True

            txt_mW.Text = ""
            txt_W.Text = ""
            txt_dBm.Text = ""
            txt_dBW.Text = ""
            txt_uV.Text = ""
            txt_mV.Text = ""
            txt_dBmV.Text = ""
            txt_dBuV.Text = ""
            Exit Sub
        End If
        Try


            If IsNum(txt_mV.Text) Then
                If focussedControl = "mW" Or
                    focussedControl = "W" Or
                    focussedControl = "dBm" Or
                    focussedControl = "dBW" Or
                    focussedControl = "uV" Or
                    focussedControl = "dBuV" Or
                    focussedControl = "dBmV" Then Exit Sub

                mV = txt_mV.Text
                dBmV = 20 * Math.Log10(mV)
                uV = mV * 1000
                dBuV = 20 * Math.Log10(uV)
                ' This is V²/R in watts scaled by 1000 to milliwatts, with V = mV / 1000. Example:
                ' 100 mV at 50 ohms gives uV 100000, dBuV 100, dBmV 40, mW 0.2, W 0.0002 (shown as
                ' 0), dBW ≈ -36.99 and dBm ≈ -6.99.
                mW = (mV / 1000) ^ 2 / Impedance * 1000
                W = mW / 1000
                dBW = 10 * Math.Log10(W)
                dBm = dBW + 30

                txt_W.Text = Format(W, "0.###")
                txt_mW.Text = Format(mW, "0.###")
                txt_dBm.Text = Format(dBm, "0.###")
                txt_dBW.Text = Format(dBW, "0.###")
                txt_uV.Text = Format(uV, "0.#")
                txt_dBuV.Text = Format(dBuV, "0.##")
                txt_dBmV.Text = Format(dBmV, "0.##")
            Else
                lbl_Warning.Text = "Only numbers please in mV"
                lbl_Warning.Visible = True
                Timer_Numbers.Enabled = True

                txt_mW.Text = ""
                txt_W.Text = ""
                txt_dBm.Text = ""
                txt_dBW.Text = ""
                txt_uV.Text = ""
                txt_mV.Text = ""
                txt_dBmV.Text = ""
                txt_dBuV.Text = ""
            End If
        Catch ex As Exception
            txt_mW.Text = ""
            txt_W.Text = ""
            txt_dBm.Text = ""
            txt_dBW.Text = ""
            txt_uV.Text = ""
            txt_mV.Text = ""
            txt_dBmV.Text = ""
            txt_dBuV.Text = ""
        End Try
    End Sub
    Private Sub txt_dBuV_TextChanged(sender As Object, e As EventArgs) Handles txt_dBuV.TextChanged
        ' This handler has no Try, so empty text leaves here before the Double conversion below.
        If txt_dBuV.Text = "" Then
            Exit Sub
        End If
        If txt_dBuV.Text = "-" Then
            Exit Sub
        End If

        ' Text that passes IsNum but is not a number, such as "1-2", makes the TryParse below
        ' fail. The handler then returns without a warning and without clearing the fields.
        If IsNum(txt_dBuV.Text) Then
            If focussedControl = "mW" Or
                    focussedControl = "W" Or
                    focussedControl = "dBm" Or
                    focussedControl = "dBW" Or
                    focussedControl = "uV" Or
                    focussedControl = "mV" Or
                    focussedControl = "dBmV" Then Exit Sub

            If Not Double.TryParse(txt_dBuV.Text, dBuV) Then Exit Sub
            ' 10 ^ (dBuV / 20) inverts dBuV = 20 × log10(uV). Example: 120 dBuV gives uV 1000000,
            ' mV 1000, dBmV 60, W 0.02, mW 20, dBm ≈ 13.01 and dBW ≈ -16.99.
            uV = 10 ^ (dBuV / 20)
            mV = uV / 1000
            dBmV = 20 * Math.Log10(mV)
            W = (mV / 1000) ^ 2 / Impedance
            mW = W * 1000
            dBm = 10 * Math.Log10(mW)
            dBW = dBm - 30

            txt_W.Text = Format(W, "0.###")
            txt_mW.Text = Format(mW, "0.###")
            txt_dBm.Text = Format(dBm, "0.###")
            txt_dBW.Text = Format(dBW, "0.###")
            txt_uV.Text = Format(uV, "0.#")
            txt_mV.Text = Format(mV, "0.##")
            txt_dBmV.Text = Format(dBmV, "0.##")
        Else
            lbl_Warning.Text = "Only numbers please in dBuV"
            lbl_Warning.Visible = True
            Timer_Numbers.Enabled = True

            txt_mW.Text = ""
            txt_W.Text = ""
            txt_dBm.Text = ""
            txt_dBW.Text = ""
            txt_uV.Text = ""
            txt_mV.Text = ""
            txt_dBmV.Text = ""
            txt_dBuV.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Has the same shape as the dBuV handler: there is no Try, empty text and a lone "-" return
    ''' early, and TryParse guards the conversion. Clearing the fields from the Else branch raises
    ''' this handler again with empty text, which returns at the first check.
    ''' </summary>
    Private Sub txt_dBmV_TextChanged(sender As Object, e As EventArgs) Handles txt_dBmV.TextChanged
        If txt_dBmV.Text = "" Then
            Exit Sub
        End If

        If txt_dBmV.Text = "-" Then
            Exit Sub
        End If

        If IsNum(txt_dBmV.Text) Then
            If focussedControl = "mW" Or
                    focussedControl = "W" Or
                    focussedControl = "dBm" Or
                    focussedControl = "dBW" Or
                    focussedControl = "uV" Or
                    focussedControl = "mV" Or
                    focussedControl = "dBuV" Then Exit Sub

            If Not Double.TryParse(txt_dBmV.Text, dBmV) Then Exit Sub
            ' Example: 0 dBmV gives mV 1, uV 1000, dBuV 60, W 2E-08 and mW 2E-05 (both shown as
            ' 0), dBm ≈ -46.99 and dBW ≈ -76.99.
            mV = 10 ^ (dBmV / 20)
            uV = mV * 1000
            dBuV = 20 * Math.Log10(uV)
            W = (mV / 1000) ^ 2 / Impedance
            mW = W * 1000
            dBm = 10 * Math.Log10(mW)
            dBW = dBm - 30

            txt_W.Text = Format(W, "0.###")
            txt_mW.Text = Format(mW, "0.###")
            txt_dBm.Text = Format(dBm, "0.###")
            txt_dBW.Text = Format(dBW, "0.###")
            txt_uV.Text = Format(uV, "0.#")
            txt_mV.Text = Format(mV, "0.##")
            txt_dBuV.Text = Format(dBuV, "0.##")
        Else
            lbl_Warning.Text = "Only numbers please in dBmV"
            lbl_Warning.Visible = True
            Timer_Numbers.Enabled = True

            txt_mW.Text = ""
            txt_W.Text = ""
            txt_dBm.Text = ""
            txt_dBW.Text = ""
            txt_uV.Text = ""
            txt_mV.Text = ""
            txt_dBmV.Text = ""
            txt_dBuV.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' A character filter, not a full number check. It returns True for empty text and for any
    ''' string made only of "-" (code 45), "." (46) and digits (48 to 57), wherever and however
    ''' often they appear, so "1-2" and ".." pass. The first other character, such as a space, a
    ''' comma or the letter e, gives False. Aconv holds the code as a String, so each test is a
    ''' numeric comparison against the integer codes.
    ''' </summary>
    Function IsNum(ByVal N As String) As Boolean
        Dim A As Integer
        Dim Aconv As String

        IsNum = True

        If (N = "") Then
            IsNum = True
        Else
            For A = 1 To Len(N)
                Aconv = Asc(Mid(N, A, 1))

                If (Aconv = 45) Then
                    IsNum = True
                ElseIf (Aconv = 46) Then
                    IsNum = True
                ElseIf (Aconv >= 48 And Aconv <= 57) Then
                    IsNum = True
                Else
                    IsNum = False
                    Exit For
                End If

            Next A
        End If
    End Function


    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        ' The WebSite form opens 50 pixels in from the corner of the screen holding the active
        ' form. The address reaches that form through the shared WebURI, not as an argument.
        screen = Screen.FromControl(Form.ActiveForm)

        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)

        Dim InboxURL As String = "https://www.vendor.example/Contact/"
        WebURI = New Uri(InboxURL)

        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub HelpToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HelpToolStripMenuItem.Click
        ' Builds the help file path from the shared PDFfilepath prefix and stores it in the shared
        ' PDFviewerfile before the viewer form is shown.
        PDFviewerfile = PDFfilepath & "WinRFCalc_Help_Power_Unit_Conversions.pdf"
        Clc_DatasheetViewer.Show()
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        ' The check mark and TopMost are set in the same case, so they change together. Non-pro
        ' builds disable this item in Load.
        Select Case OnTopToolStripMenuItem.Checked ' State is False (off) so switch it on
            Case False
                OnTopToolStripMenuItem.Checked = True
                Me.TopMost = True
            Case True ' State is True (on) so switch it off
                OnTopToolStripMenuItem.Checked = False
                Me.TopMost = False
        End Select
    End Sub

    ''' <summary>
    ''' Recomputes the other fields from the active field's displayed text at the new impedance. Val
    ''' gives 0 for empty text instead of throwing. Later lines in each case read back fields
    ''' written earlier, so most steps start from rounded display text and the order of lines within
    ''' a case matters.
    ''' </summary>
    Private Sub ud_Impedance_ValueChanged(sender As Object, e As EventArgs) Handles ud_Impedance.ValueChanged
        ' The new impedance is used for this recompute and for every later typed conversion.
        Impedance = ud_Impedance.Value
        Debug.Print(focussedControl)
        ' With no field clicked, focussedControl is Nothing and no case matches, so nothing is
        ' recomputed.
        Select Case focussedControl
            ' Each case writes every field except the active one, so the other handlers stop at
            ' their focus guards. Example with W = 1 at 50 ohms: mW 1000, dBm 30, dBW 0, and uV =
            ' sqrt(1000 × 1000 × 50) × 1000 ≈ 7071067.8, which is sqrt(W × R) × 1000000 rewritten
            ' in milliwatts.
            Case "W"
                txt_mW.Text = Format(Val(txt_W.Text) * 1000, "0.###")
                txt_dBm.Text = Format(10 * Math.Log10(Val(txt_mW.Text)), "0.###")
                txt_dBW.Text = Format(Val(txt_dBm.Text) - 30, "0.###")
                txt_uV.Text = Format(Math.Sqrt(Val(txt_mW.Text) * 1000 * Impedance) * 1000, "0.#")
                txt_mV.Text = Format(Math.Sqrt(Val(txt_mW.Text) * 1000 * Impedance), "0.##")
                txt_dBuV.Text = Format(20 * Math.Log10(Val(txt_uV.Text)), "0.##")
                txt_dBmV.Text = Format(20 * Math.Log10(Val(txt_mV.Text)), "0.##")
            Case "mW"
                txt_W.Text = Format(Val(txt_mW.Text) / 1000, "0.###")
                txt_dBm.Text = Format(10 * Math.Log10(Val(txt_mW.Text)), "0.###")
                txt_dBW.Text = Format(Val(txt_dBm.Text) - 30, "0.###")
                txt_uV.Text = Format(Math.Sqrt(Val(txt_mW.Text) * 1000 * Impedance) * 1000, "0.#")
                txt_mV.Text = Format(Math.Sqrt(Val(txt_mW.Text) * 1000 * Impedance), "0.##")
                txt_dBuV.Text = Format(20 * Math.Log10(Val(txt_uV.Text)), "0.##")
                txt_dBmV.Text = Format(20 * Math.Log10(Val(txt_mV.Text)), "0.##")
            Case "dBm"
                txt_mW.Text = Format(10 ^ (Val(txt_dBm.Text) / 10), "0.###")
                txt_W.Text = Format(Val(txt_mW.Text) / 1000, "0.###")
                txt_dBW.Text = Format(Val(txt_dBm.Text) - 30, "0.###")
                txt_uV.Text = Format(Math.Sqrt(10 ^ (Val(txt_dBm.Text) / 10) * 1000 * Impedance) * 1000, "0.#")
                txt_mV.Text = Format(Math.Sqrt(10 ^ (Val(txt_dBm.Text) / 10) * 1000 * Impedance), "0.##")
                txt_dBuV.Text = Format(20 * Math.Log10(Val(txt_uV.Text)), "0.##")
                txt_dBmV.Text = Format(20 * Math.Log10(Val(txt_mV.Text)), "0.##")
            Case "dBW"
                txt_dBm.Text = Format(Val(txt_dBW.Text) + 30, "0.###")
                txt_mW.Text = Format(10 ^ (txt_dBm.Text / 10), "0.###")
                txt_W.Text = Format(Val(txt_mW.Text) / 1000, "0.###")
                txt_uV.Text = Format(Math.Sqrt(10 ^ (Val(txt_dBm.Text) / 10) * 1000 * Impedance) * 1000, "0.#")
                txt_mV.Text = Format(Math.Sqrt(10 ^ (Val(txt_dBm.Text) / 10) * 1000 * Impedance), "0.##")
                txt_dBuV.Text = Format(20 * Math.Log10(Val(txt_uV.Text)), "0.##")
                txt_dBmV.Text = Format(20 * Math.Log10(Val(txt_mV.Text)), "0.##")
            Case "mV"
                txt_W.Text = Format(((Val(txt_mV.Text) / 1000) ^ 2) / Impedance, "0.###")
                txt_mW.Text = Format(Val(txt_W.Text) * 1000, "0.###")
                txt_dBm.Text = Format(10 * Math.Log10(Val(txt_mW.Text)), "0.###")
                txt_dBW.Text = Format(Val(txt_dBm.Text) - 30, "0.###")
                txt_uV.Text = Format(Val(txt_mV.Text) * 1000, "0.#")
                txt_dBuV.Text = Format(20 * Math.Log10(Val(txt_uV.Text)), "0.##")
                txt_dBmV.Text = Format(20 * Math.Log10(Val(txt_mV.Text)), "0.##")
            Case "uV"
                txt_W.Text = Format(((Val(txt_uV.Text) / 1000000) ^ 2) / Impedance, "0.###")
                txt_mW.Text = Format(Val(txt_W.Text) * 1000, "0.###")
                txt_dBm.Text = Format(10 * Math.Log10(Val(txt_mW.Text)), "0.###")
                txt_dBW.Text = Format(Val(txt_dBm.Text) - 30, "0.###")
                txt_mV.Text = Format(Val(txt_uV.Text) / 1000, "0.##")
                txt_dBuV.Text = Format(20 * Math.Log10(Val(txt_uV.Text)), "0.##")
                txt_dBmV.Text = Format(20 * Math.Log10(Val(txt_mV.Text)), "0.##")
            Case "dBuV"
                txt_mV.Text = Format(10 ^ (Val(txt_dBuV.Text) / 20) / 1000, "0.##")
                txt_uV.Text = Format(10 ^ (Val(txt_dBuV.Text) / 20), "0.#")
                ' dBmV = dBuV - 60 because 1 mV is 1000 uV and 20 × log10(1000) = 60; for example,
                ' 120 dBuV gives 60 dBmV.
                txt_dBmV.Text = Format(Val(txt_dBuV.Text) - 60, "0.##")
                ' Power is computed from the mV text, which is rounded to two decimals. For
                ' example, 30 dBuV is 31.62 uV and shows mV as 0.03, and W is then computed from
                ' 0.03.
                txt_W.Text = Format(((Val(txt_mV.Text) / 1000) ^ 2) / Impedance, "0.###")
                txt_mW.Text = Format(Val(txt_W.Text) * 1000, "0.###")
                txt_dBm.Text = Format(10 * Math.Log10(Val(txt_mW.Text)), "0.###")
                txt_dBW.Text = Format(Val(txt_dBm.Text) - 30, "0.###")
            Case "dBmV"
                txt_mV.Text = Format(10 ^ (Val(txt_dBmV.Text) / 20), "0.##")
                txt_uV.Text = Format(Val(txt_mV.Text) * 1000, "0.#")
                txt_dBuV.Text = Format(20 * Math.Log10(Val(txt_uV.Text)), "0.##")
                txt_W.Text = Format(((Val(txt_mV.Text) / 1000) ^ 2) / Impedance, "0.###")
                txt_mW.Text = Format(Val(txt_W.Text) * 1000, "0.###")
                txt_dBm.Text = Format(10 * Math.Log10(Val(txt_mW.Text)), "0.###")
                txt_dBW.Text = Format(Val(txt_dBm.Text) - 30, "0.###")
        End Select
    End Sub

    Private Sub YouTubeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YouTubeToolStripMenuItem.Click
        ' Returns at once when the shared YouTubeON is off. The address goes through the shared
        ' YouTubeVideo, and the player form is placed 400 pixels in from the corner of the active
        ' form's screen.
        If Not YouTubeON Then Exit Sub

        YouTubeVideo = "https://www.youtube.com/watch?v=xB2sDqLLZwE"
        screen = Screen.FromControl(Form.ActiveForm)

        YouTube_Full.StartPosition = FormStartPosition.Manual
        YouTube_Full.Location = screen.Bounds.Location + New Point(400, 400)

        YouTube_Full.Show()
    End Sub

    Private Sub Timer_Numbers_Tick(sender As Object, e As EventArgs) Handles Timer_Numbers.Tick
        ' Runs one timer interval after a handler enabled Timer_Numbers. It hides the warning and
        ' stops the timer, so each warning is hidden after a single tick.
        lbl_Warning.Visible = False
        Timer_Numbers.Enabled = False
    End Sub
End Class
