' Lets the user pick which receive and transmit channels are active, and on closing pushes that
' choice into the main form Clc_PIM2400 and into shared state. The close handler first calls
' PIMtmpWrite, then rebuilds the RX and TX list boxes, fills ActChList with the selected RX
' channels, and allocates or releases one transmit buffer per TX channel. Finally it flags the
' signals as not calculated. Which channels count depends on PIM_Channels: channels 0–1 need at
' least 1, 2–3 need 4, 4–7 need 8, 8–11 need 12 and 12–15 need 16. The checkbox handlers copy each
' TX box into its PS enable flag as it is clicked, and drop the highlight on btn_AllTXon when a
' channel goes off.
Partial Public Class Clc_PIM2400_Freqs
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs everything in a fixed order: PIMtmpWrite, the RX list and ActChList, the TX list and
    ''' buffers, P_Noise, and finally the flags on the main form before the form closes.
    ''' </summary>
    Private Sub btn_Close_Click(sender As Object, e As EventArgs) Handles btn_Close.Click
        ' Marker appended as a third tab-separated column on a TX row whenever that channel's
        ' PS.RWnEn flag is True.
        Dim EnaS As String = "R"

        'PIMtmpWrite

        PIMtmpWrite()


        ' Both lists are cleared first, so opening and closing this form again replaces the rows
        ' rather than appending duplicates.
        Clc_PIM2400.lst_TXFreq.Items.Clear()
        Clc_PIM2400.lst_RXFreq.Items.Clear()

        ' Counts the RX rows added in the first pass; the count then sizes ActChList.
        Dim ii As Integer = 0

        'RX Freq
        If chk_RX0.Checked = True And PIM_Channels >= 1 Then Clc_PIM2400.lst_RXFreq.Items.Add("0  " & Chr(9) & PS.RX0 & Chr(9) & PS.BW0) : ii += 1
        ' Each row is the channel number, a tab, the RX frequency, a tab and the bandwidth from
        ' PS. A checked box is ignored when PIM_Channels is below that channel's threshold, so a
        ' ticked RX9 on a 4-channel setup neither shows nor counts.
        If chk_RX1.Checked = True And PIM_Channels >= 1 Then Clc_PIM2400.lst_RXFreq.Items.Add("1  " & Chr(9) & PS.RX1 & Chr(9) & PS.BW1) : ii += 1
        If chk_RX2.Checked = True And PIM_Channels >= 4 Then Clc_PIM2400.lst_RXFreq.Items.Add("2  " & Chr(9) & PS.RX2 & Chr(9) & PS.BW2) : ii += 1
        If chk_RX3.Checked = True And PIM_Channels >= 4 Then Clc_PIM2400.lst_RXFreq.Items.Add("3  " & Chr(9) & PS.RX3 & Chr(9) & PS.BW3) : ii += 1
        If chk_RX4.Checked = True And PIM_Channels >= 8 Then Clc_PIM2400.lst_RXFreq.Items.Add("4  " & Chr(9) & PS.RX4 & Chr(9) & PS.BW4) : ii += 1
        If chk_RX5.Checked = True And PIM_Channels >= 8 Then Clc_PIM2400.lst_RXFreq.Items.Add("5  " & Chr(9) & PS.RX5 & Chr(9) & PS.BW5) : ii += 1
        If chk_RX6.Checked = True And PIM_Channels >= 8 Then Clc_PIM2400.lst_RXFreq.Items.Add("6  " & Chr(9) & PS.RX6 & Chr(9) & PS.BW6) : ii += 1
        If chk_RX7.Checked = True And PIM_Channels >= 8 Then Clc_PIM2400.lst_RXFreq.Items.Add("7  " & Chr(9) & PS.RX7 & Chr(9) & PS.BW7) : ii += 1
        If chk_RX8.Checked = True And PIM_Channels >= 12 Then Clc_PIM2400.lst_RXFreq.Items.Add("8  " & Chr(9) & PS.RX8 & Chr(9) & PS.BW8) : ii += 1
        If chk_RX9.Checked = True And PIM_Channels >= 12 Then Clc_PIM2400.lst_RXFreq.Items.Add("9  " & Chr(9) & PS.RX9 & Chr(9) & PS.BW9) : ii += 1
        If chk_RX10.Checked = True And PIM_Channels >= 12 Then Clc_PIM2400.lst_RXFreq.Items.Add("10 " & Chr(9) & PS.RX10 & Chr(9) & PS.BW10) : ii += 1
        If chk_RX11.Checked = True And PIM_Channels >= 12 Then Clc_PIM2400.lst_RXFreq.Items.Add("11 " & Chr(9) & PS.RX11 & Chr(9) & PS.BW11) : ii += 1
        If chk_RX12.Checked = True And PIM_Channels >= 16 Then Clc_PIM2400.lst_RXFreq.Items.Add("12 " & Chr(9) & PS.RX12 & Chr(9) & PS.BW12) : ii += 1
        If chk_RX13.Checked = True And PIM_Channels >= 16 Then Clc_PIM2400.lst_RXFreq.Items.Add("13 " & Chr(9) & PS.RX13 & Chr(9) & PS.BW13) : ii += 1
        If chk_RX14.Checked = True And PIM_Channels >= 16 Then Clc_PIM2400.lst_RXFreq.Items.Add("14 " & Chr(9) & PS.RX14 & Chr(9) & PS.BW14) : ii += 1
        If chk_RX15.Checked = True And PIM_Channels >= 16 Then Clc_PIM2400.lst_RXFreq.Items.Add("15 " & Chr(9) & PS.RX15 & Chr(9) & PS.BW15) : ii += 1
        ' Reports how many RX channels passed both the checkbox and the PIM_Channels test.
        Debug.Print("There are in total " & ii.ToString & " active RX channels")

        'Make Rx list of channels:
        ReDim ActChList(ii - 1)
        ' The second pass reuses ii as the write index into ActChList, which was just sized to the
        ' first pass's count. Its conditions must match the first pass exactly, otherwise the
        ' index overruns the array or leaves unfilled slots. Example: PIM_Channels = 4 with RX0
        ' and RX3 ticked gives ii = 2, so ActChList(0..1) holds channels 0 and 3. With nothing
        ' ticked, ReDim ActChList(-1) gives an empty array and nothing is written.
        ii = 0
        ' Each entry carries the hardware channel number, not its position in the list, so entry 1
        ' in the example above has ChNmbr 3.
        If chk_RX0.Checked = True And PIM_Channels >= 1 Then ActCh.ChNmbr = 0 : ActCh.Freq = PS.RX0 : ActCh.Span = PS.BW0 : ActChList(ii) = ActCh : ii += 1
        If chk_RX1.Checked = True And PIM_Channels >= 1 Then ActCh.ChNmbr = 1 : ActCh.Freq = PS.RX1 : ActCh.Span = PS.BW1 : ActChList(ii) = ActCh : ii += 1
        If chk_RX2.Checked = True And PIM_Channels >= 4 Then ActCh.ChNmbr = 2 : ActCh.Freq = PS.RX2 : ActCh.Span = PS.BW2 : ActChList(ii) = ActCh : ii += 1
        If chk_RX3.Checked = True And PIM_Channels >= 4 Then ActCh.ChNmbr = 3 : ActCh.Freq = PS.RX3 : ActCh.Span = PS.BW3 : ActChList(ii) = ActCh : ii += 1
        If chk_RX4.Checked = True And PIM_Channels >= 8 Then ActCh.ChNmbr = 4 : ActCh.Freq = PS.RX4 : ActCh.Span = PS.BW4 : ActChList(ii) = ActCh : ii += 1
        If chk_RX5.Checked = True And PIM_Channels >= 8 Then ActCh.ChNmbr = 5 : ActCh.Freq = PS.RX5 : ActCh.Span = PS.BW5 : ActChList(ii) = ActCh : ii += 1
        If chk_RX6.Checked = True And PIM_Channels >= 8 Then ActCh.ChNmbr = 6 : ActCh.Freq = PS.RX6 : ActCh.Span = PS.BW6 : ActChList(ii) = ActCh : ii += 1
        If chk_RX7.Checked = True And PIM_Channels >= 8 Then ActCh.ChNmbr = 7 : ActCh.Freq = PS.RX7 : ActCh.Span = PS.BW7 : ActChList(ii) = ActCh : ii += 1
        If chk_RX8.Checked = True And PIM_Channels >= 12 Then ActCh.ChNmbr = 8 : ActCh.Freq = PS.RX8 : ActCh.Span = PS.BW8 : ActChList(ii) = ActCh : ii += 1
        If chk_RX9.Checked = True And PIM_Channels >= 12 Then ActCh.ChNmbr = 9 : ActCh.Freq = PS.RX9 : ActCh.Span = PS.BW9 : ActChList(ii) = ActCh : ii += 1
        If chk_RX10.Checked = True And PIM_Channels >= 12 Then ActCh.ChNmbr = 10 : ActCh.Freq = PS.RX10 : ActCh.Span = PS.BW10 : ActChList(ii) = ActCh : ii += 1
        If chk_RX11.Checked = True And PIM_Channels >= 12 Then ActCh.ChNmbr = 11 : ActCh.Freq = PS.RX11 : ActCh.Span = PS.BW11 : ActChList(ii) = ActCh : ii += 1
        If chk_RX12.Checked = True And PIM_Channels >= 16 Then ActCh.ChNmbr = 12 : ActCh.Freq = PS.RX12 : ActCh.Span = PS.BW12 : ActChList(ii) = ActCh : ii += 1
        If chk_RX13.Checked = True And PIM_Channels >= 16 Then ActCh.ChNmbr = 13 : ActCh.Freq = PS.RX13 : ActCh.Span = PS.BW13 : ActChList(ii) = ActCh : ii += 1
        If chk_RX14.Checked = True And PIM_Channels >= 16 Then ActCh.ChNmbr = 14 : ActCh.Freq = PS.RX14 : ActCh.Span = PS.BW14 : ActChList(ii) = ActCh : ii += 1
        ' The increment is left out because this is the last possible slot.
        If chk_RX15.Checked = True And PIM_Channels >= 16 Then ActCh.ChNmbr = 15 : ActCh.Freq = PS.RX15 : ActCh.Span = PS.BW15 : ActChList(ii) = ActCh
        'No need to increase rx chan no

        'TX Freq
        If chk_TX0.Checked = True And PIM_Channels = 1 Then
            ' ReDim without Preserve gives a fresh zero-filled buffer of P_BufferLength samples,
            ' discarding any earlier contents. An unticked or unavailable channel has its buffer
            ' set to Nothing instead.
            ReDim P_SineTX0(P_BufferLength - 1)
            If PS.RW0En = False Then
                Clc_PIM2400.lst_TXFreq.Items.Add("0  " & Chr(9) & PS.TX0)
            Else
                Clc_PIM2400.lst_TXFreq.Items.Add("0  " & Chr(9) & PS.TX0 & Chr(9) & EnaS)
            End If
        Else
            P_SineTX0 = Nothing
        End If
        ' TX0 and TX1 are handled twice: these blocks cover single-channel mode (PIM_Channels =
        ' 1), and the later pair covers PIM_Channels >= 2.
        If chk_TX1.Checked = True And PIM_Channels = 1 Then
            ReDim P_SineTX1(P_BufferLength - 1)
            If PS.RW1En = False Then
                Clc_PIM2400.lst_TXFreq.Items.Add("1  " & Chr(9) & PS.TX1)
            Else
                Clc_PIM2400.lst_TXFreq.Items.Add("1  " & Chr(9) & PS.TX1 & Chr(9) & EnaS)
            End If
        Else
            P_SineTX1 = Nothing
        End If
        ' Multi-channel handling of TX0. Its Else branch is limited to PIM_Channels <> 1, so in
        ' single-channel mode it does not wipe the buffer the block above just allocated. Trace
        ' with PIM_Channels = 1 and TX0 ticked: the first block allocates and lists it, this If
        ' fails, the ElseIf fails, and the buffer stays. With PIM_Channels = 0, both blocks set it
        ' to Nothing.
        If chk_TX0.Checked = True And PIM_Channels >= 2 Then
            ReDim P_SineTX0(P_BufferLength - 1)
            If PS.RW0En = False Then
                Clc_PIM2400.lst_TXFreq.Items.Add("0  " & Chr(9) & PS.TX0)
            Else
                Clc_PIM2400.lst_TXFreq.Items.Add("0  " & Chr(9) & PS.TX0 & Chr(9) & EnaS)
            End If
        ElseIf PIM_Channels <> 1 Then
            ' Only reached when PIM_Channels is not 1, for example 0, or 2 or more with TX1
            ' unticked.
            P_SineTX0 = Nothing
        End If
        If chk_TX1.Checked = True And PIM_Channels >= 2 Then
            ReDim P_SineTX1(P_BufferLength - 1)
            If PS.RW1En = False Then
                Clc_PIM2400.lst_TXFreq.Items.Add("1  " & Chr(9) & PS.TX1)
            Else
                Clc_PIM2400.lst_TXFreq.Items.Add("1  " & Chr(9) & PS.TX1 & Chr(9) & EnaS)
            End If
        ElseIf PIM_Channels <> 1 Then
            P_SineTX1 = Nothing
        End If
        ' From TX2 upward there is a single block per channel, using the same PIM_Channels
        ' thresholds as the RX channels.
        If chk_TX2.Checked = True And PIM_Channels >= 4 Then
            ReDim P_SineTX2(P_BufferLength - 1)
            If PS.RW2En = False Then
                Clc_PIM2400.lst_TXFreq.Items.Add("2  " & Chr(9) & PS.TX2)
            Else
                Clc_PIM2400.lst_TXFreq.Items.Add("2  " & Chr(9) & PS.TX2 & Chr(9) & EnaS)
            End If
        Else
            P_SineTX2 = Nothing
        End If
        If chk_TX3.Checked = True And PIM_Channels >= 4 Then
            ReDim P_SineTX3(P_BufferLength - 1)
            If PS.RW3En = False Then
                Clc_PIM2400.lst_TXFreq.Items.Add("3  " & Chr(9) & PS.TX3)
            Else
                Clc_PIM2400.lst_TXFreq.Items.Add("3  " & Chr(9) & PS.TX3 & Chr(9) & EnaS)
            End If
        Else
            P_SineTX3 = Nothing
        End If
        If chk_TX4.Checked = True And PIM_Channels >= 8 Then
            ReDim P_SineTX4(P_BufferLength - 1)
            If PS.RW4En = False Then
                Clc_PIM2400.lst_TXFreq.Items.Add("4  " & Chr(9) & PS.TX4)
            Else
                Clc_PIM2400.lst_TXFreq.Items.Add("4  " & Chr(9) & PS.TX4 & Chr(9) & EnaS)
            End If
        Else
            P_SineTX4 = Nothing
        End If
        If chk_TX5.Checked = True And PIM_Channels >= 8 Then
            ReDim P_SineTX5(P_BufferLength - 1)
            If PS.RW5En = False Then
                Clc_PIM2400.lst_TXFreq.Items.Add("5  " & Chr(9) & PS.TX5)
            Else
                Clc_PIM2400.lst_TXFreq.Items.Add("5  " & Chr(9) & PS.TX5 & Chr(9) & EnaS)
            End If
        Else
            P_SineTX5 = Nothing
        End If
        If chk_TX6.Checked = True And PIM_Channels >= 8 Then
            ReDim P_SineTX6(P_BufferLength - 1)
            If PS.RW6En = False Then
                Clc_PIM2400.lst_TXFreq.Items.Add("6  " & Chr(9) & PS.TX6)
            Else
                Clc_PIM2400.lst_TXFreq.Items.Add("6  " & Chr(9) & PS.TX6 & Chr(9) & EnaS)
            End If
        Else
            P_SineTX6 = Nothing
        End If
        If chk_TX7.Checked = True And PIM_Channels >= 8 Then
            ReDim P_SineTX7(P_BufferLength - 1)
            If PS.RW7En = False Then
                Clc_PIM2400.lst_TXFreq.Items.Add("7  " & Chr(9) & PS.TX7)
            Else
                Clc_PIM2400.lst_TXFreq.Items.Add("7  " & Chr(9) & PS.TX7 & Chr(9) & EnaS)
            End If
        Else
            P_SineTX7 = Nothing
        End If
        If chk_TX8.Checked = True And PIM_Channels >= 12 Then
            ReDim P_SineTX8(P_BufferLength - 1)
            If PS.RW8En = False Then
                Clc_PIM2400.lst_TXFreq.Items.Add("8  " & Chr(9) & PS.TX8)
            Else
                Clc_PIM2400.lst_TXFreq.Items.Add("8  " & Chr(9) & PS.TX8 & Chr(9) & EnaS)
            End If
        Else
            P_SineTX8 = Nothing
        End If
        If chk_TX9.Checked = True And PIM_Channels >= 12 Then
            ReDim P_SineTX9(P_BufferLength - 1)
            If PS.RW9En = False Then
                Clc_PIM2400.lst_TXFreq.Items.Add("9  " & Chr(9) & PS.TX9)
            Else
                Clc_PIM2400.lst_TXFreq.Items.Add("9  " & Chr(9) & PS.TX9 & Chr(9) & EnaS)
            End If
        Else
            P_SineTX9 = Nothing
        End If
        If chk_TX10.Checked = True And PIM_Channels >= 12 Then
            ReDim P_SineTX10(P_BufferLength - 1)
            If PS.RW10En = False Then
                ' Rows for channels 10–15 are built the same way as the lower channels, with
                ' RX/TX-specific spacing kept as written.
                Clc_PIM2400.lst_TXFreq.Items.Add("10  " & Chr(9) & PS.TX10)
            Else
                Clc_PIM2400.lst_TXFreq.Items.Add("10  " & Chr(9) & PS.TX10 & Chr(9) & EnaS)
            End If
        Else
            P_SineTX10 = Nothing
        End If
        If chk_TX11.Checked = True And PIM_Channels >= 12 Then
            ReDim P_SineTX11(P_BufferLength - 1)
            If PS.RW11En = False Then
                Clc_PIM2400.lst_TXFreq.Items.Add("11  " & Chr(9) & PS.TX11)
            Else
                Clc_PIM2400.lst_TXFreq.Items.Add("11  " & Chr(9) & PS.TX11 & Chr(9) & EnaS)
            End If
        Else
            P_SineTX11 = Nothing
        End If
        If chk_TX12.Checked = True And PIM_Channels >= 16 Then
            ReDim P_SineTX12(P_BufferLength - 1)
            If PS.RW12En = False Then
                Clc_PIM2400.lst_TXFreq.Items.Add("12  " & Chr(9) & PS.TX12)
            Else
                Clc_PIM2400.lst_TXFreq.Items.Add("12  " & Chr(9) & PS.TX12 & Chr(9) & EnaS)
            End If
        Else
            P_SineTX12 = Nothing
        End If
        If chk_TX13.Checked = True And PIM_Channels >= 16 Then
            ReDim P_SineTX13(P_BufferLength - 1)
            If PS.RW13En = False Then
                Clc_PIM2400.lst_TXFreq.Items.Add("13  " & Chr(9) & PS.TX13)
            Else
                Clc_PIM2400.lst_TXFreq.Items.Add("13  " & Chr(9) & PS.TX13 & Chr(9) & EnaS)
            End If
        Else
            P_SineTX13 = Nothing
        End If
        If chk_TX14.Checked = True And PIM_Channels >= 16 Then
            ReDim P_SineTX14(P_BufferLength - 1)
            If PS.RW14En = False Then
                Clc_PIM2400.lst_TXFreq.Items.Add("14  " & Chr(9) & PS.TX14)
            Else
                Clc_PIM2400.lst_TXFreq.Items.Add("14  " & Chr(9) & PS.TX14 & Chr(9) & EnaS)
            End If
        Else
            P_SineTX14 = Nothing
        End If
        If chk_TX15.Checked = True And PIM_Channels >= 16 Then
            ReDim P_SineTX15(P_BufferLength - 1)
            If PS.RW15En = False Then
                Clc_PIM2400.lst_TXFreq.Items.Add("15  " & Chr(9) & PS.TX15)
            Else
                Clc_PIM2400.lst_TXFreq.Items.Add("15  " & Chr(9) & PS.TX15 & Chr(9) & EnaS)
            End If
        Else
            P_SineTX15 = Nothing
        End If
        ' The noise buffer is reallocated on every close, whatever the channel selection, so it
        ' always matches the current P_BufferLength.
        ReDim P_Noise(P_BufferLength - 1)

        ' The buffers above were just reallocated empty, so the computed-signal flag is cleared.
        ' The sweep button on the main form is disabled and greyed so no sweep starts from this
        ' state.
        SignalsAreCalculated = False
        Clc_PIM2400.btn_Sweep.Enabled = False
        Clc_PIM2400.btn_Sweep.BackColor = Color.Gray
        ' Close comes last so that the main form's lists and the shared buffers are already
        ' updated when the form goes away.
        Close()
    End Sub

    ''' <summary>
    ''' Keeps PS.TX0En in step with its checkbox on every change, including changes made in code,
    ''' not only at close.
    ''' </summary>
    Private Sub chk_TX0_CheckedChanged(sender As Object, e As EventArgs) Handles chk_TX0.CheckedChanged
        PS.TX0En = chk_TX0.Checked
        ' LightGreen on btn_AllTXon marks the all-on state. Turning any single TX off makes that
        ' untrue, so the button drops back to LightGray; turning one on leaves the colour
        ' unchanged.
        If btn_AllTXon.BackColor = Color.LightGreen And chk_TX0.Checked = False Then btn_AllTXon.BackColor = Color.LightGray
    End Sub

    ''' <summary>
    ''' Same pattern for TX1: it mirrors into PS.TX1En and clears the all-on highlight when
    ''' unticked.
    ''' </summary>
    Private Sub chk_TX1_CheckedChanged(sender As Object, e As EventArgs) Handles chk_TX1.CheckedChanged
        PS.TX1En = chk_TX1.Checked
        If btn_AllTXon.BackColor = Color.LightGreen And chk_TX1.Checked = False Then btn_AllTXon.BackColor = Color.LightGray
    End Sub

    ''' <summary>
    ''' Same pattern for TX2, mirroring into PS.TX2En. The flag is written even when PIM_Channels is
    ''' below 4, although the close handler then ignores this channel.
    ''' </summary>
    Private Sub chk_TX2_CheckedChanged(sender As Object, e As EventArgs) Handles chk_TX2.CheckedChanged
        PS.TX2En = chk_TX2.Checked
        If btn_AllTXon.BackColor = Color.LightGreen And chk_TX2.Checked = False Then btn_AllTXon.BackColor = Color.LightGray
    End Sub
End Class
