' Keeps members of PS in step with the form's controls: each check box, up-down and combo box
' handled here copies its new value into its matching PS member the moment it changes. The TX and
' RX check-box handlers also keep btn_AllTXon and btn_AllRXon honest by turning a LightGreen
' button LightGray when one of their boxes is unchecked; checking a box never turns a button green
' again. The RW, up-down and BW handlers only copy. WinForms raises these events for changes made
' in code as well as by the user, so code that fills these controls from PS writes the same values
' straight back and may gray the buttons. A timer tick clears the second status label.
Partial Public Class Clc_PIM2400_Freqs
  Inherits Form

  ''' <summary>
  ''' Copies the TX3 box state into PS.TX3En on every change, whether the user clicked it or code
  ''' set Checked, so after each toggle PS.TX3En matches the box. The handlers for boxes 4 through
  ''' 15 below repeat this pattern, each with its own PS member.
  ''' </summary>
  Private Sub chk_TX3_CheckedChanged(sender As Object, e As EventArgs) Handles chk_TX3.CheckedChanged
    PS.TX3En = chk_TX3.Checked
    ' Only the uncheck case changes the button. Example: with btn_AllTXon LightGreen, unchecking
    ' TX3 sets PS.TX3En to False and the button to LightGray; checking TX3 again sets PS.TX3En to
    ' True, but the button stays LightGray. Color equality compares the named colour too, so a
    ' BackColor built from the same ARGB numbers rather than Color.LightGreen would not match.
    ' VB's And evaluates both sides, which does no harm here because both sides are plain reads.
    If btn_AllTXon.BackColor = Color.LightGreen And chk_TX3.Checked = False Then btn_AllTXon.BackColor = Color.LightGray
  End Sub

  ''' <summary>
  ''' The flag is written before the colour test, so PS.TX4En is updated even when the test does
  ''' nothing.
  ''' </summary>
  Private Sub chk_TX4_CheckedChanged(sender As Object, e As EventArgs) Handles chk_TX4.CheckedChanged
    PS.TX4En = chk_TX4.Checked
    ' If btn_AllTXon is already LightGray, the colour check alone fails, and only PS.TX4En
    ' changes.
    If btn_AllTXon.BackColor = Color.LightGreen And chk_TX4.Checked = False Then btn_AllTXon.BackColor = Color.LightGray
  End Sub

  Private Sub chk_TX5_CheckedChanged(sender As Object, e As EventArgs) Handles chk_TX5.CheckedChanged
    PS.TX5En = chk_TX5.Checked
    If btn_AllTXon.BackColor = Color.LightGreen And chk_TX5.Checked = False Then btn_AllTXon.BackColor = Color.LightGray
  End Sub

  Private Sub chk_TX6_CheckedChanged(sender As Object, e As EventArgs) Handles chk_TX6.CheckedChanged
    PS.TX6En = chk_TX6.Checked
    ' This line has the same effect whichever box in the group is unchecked, so the button cannot
    ' show which box turned it gray.
    If btn_AllTXon.BackColor = Color.LightGreen And chk_TX6.Checked = False Then btn_AllTXon.BackColor = Color.LightGray
  End Sub

  Private Sub chk_TX7_CheckedChanged(sender As Object, e As EventArgs) Handles chk_TX7.CheckedChanged
    PS.TX7En = chk_TX7.Checked
    If btn_AllTXon.BackColor = Color.LightGreen And chk_TX7.Checked = False Then btn_AllTXon.BackColor = Color.LightGray
  End Sub

  Private Sub chk_TX8_CheckedChanged(sender As Object, e As EventArgs) Handles chk_TX8.CheckedChanged
    PS.TX8En = chk_TX8.Checked
    If btn_AllTXon.BackColor = Color.LightGreen And chk_TX8.Checked = False Then btn_AllTXon.BackColor = Color.LightGray
  End Sub

  Private Sub chk_TX9_CheckedChanged(sender As Object, e As EventArgs) Handles chk_TX9.CheckedChanged
    PS.TX9En = chk_TX9.Checked
    If btn_AllTXon.BackColor = Color.LightGreen And chk_TX9.Checked = False Then btn_AllTXon.BackColor = Color.LightGray
  End Sub

  Private Sub chk_TX10_CheckedChanged(sender As Object, e As EventArgs) Handles chk_TX10.CheckedChanged
    PS.TX10En = chk_TX10.Checked
    ' Checked is read again rather than cached, so the test sees the state this event reports.
    If btn_AllTXon.BackColor = Color.LightGreen And chk_TX10.Checked = False Then btn_AllTXon.BackColor = Color.LightGray
  End Sub

  Private Sub chk_TX11_CheckedChanged(sender As Object, e As EventArgs) Handles chk_TX11.CheckedChanged
    PS.TX11En = chk_TX11.Checked
    If btn_AllTXon.BackColor = Color.LightGreen And chk_TX11.Checked = False Then btn_AllTXon.BackColor = Color.LightGray
  End Sub

  Private Sub chk_TX12_CheckedChanged(sender As Object, e As EventArgs) Handles chk_TX12.CheckedChanged
    PS.TX12En = chk_TX12.Checked
    If btn_AllTXon.BackColor = Color.LightGreen And chk_TX12.Checked = False Then btn_AllTXon.BackColor = Color.LightGray
  End Sub

  Private Sub chk_TX13_CheckedChanged(sender As Object, e As EventArgs) Handles chk_TX13.CheckedChanged
    PS.TX13En = chk_TX13.Checked
    If btn_AllTXon.BackColor = Color.LightGreen And chk_TX13.Checked = False Then btn_AllTXon.BackColor = Color.LightGray
  End Sub

  Private Sub chk_TX14_CheckedChanged(sender As Object, e As EventArgs) Handles chk_TX14.CheckedChanged
    PS.TX14En = chk_TX14.Checked
    If btn_AllTXon.BackColor = Color.LightGreen And chk_TX14.Checked = False Then btn_AllTXon.BackColor = Color.LightGray
  End Sub

  ''' <summary>
  ''' Last TX box with the colour rule. Any box whose handler lacks that line can be unchecked
  ''' without touching the button colour.
  ''' </summary>
  Private Sub chk_TX15_CheckedChanged(sender As Object, e As EventArgs) Handles chk_TX15.CheckedChanged
    PS.TX15En = chk_TX15.Checked
    If btn_AllTXon.BackColor = Color.LightGreen And chk_TX15.Checked = False Then btn_AllTXon.BackColor = Color.LightGray
  End Sub

  ''' <summary>
  ''' Copies the up-down's Decimal Value into PS.TX0. NumericUpDown clamps typed input to its
  ''' Minimum and Maximum and throws if code sets a value outside them, so PS.TX0 only receives
  ''' values the control allows.
  ''' </summary>
  Private Sub ud_TX0_ValueChanged(sender As Object, e As EventArgs) Handles ud_TX0.ValueChanged
    PS.TX0 = ud_TX0.Value
  End Sub

  ''' <summary>
  ''' NumericUpDown raises ValueChanged only when the new value differs from the current one, so
  ''' setting the same number again does not rewrite PS.TX1.
  ''' </summary>
  Private Sub ud_TX1_ValueChanged(sender As Object, e As EventArgs) Handles ud_TX1.ValueChanged
    PS.TX1 = ud_TX1.Value
  End Sub

  ''' <summary>
  ''' Typed digits reach PS.TX2 only once the control commits its text, for example on Enter, on an
  ''' arrow step or on losing focus, not on each keystroke.
  ''' </summary>
  Private Sub ud_TX2_ValueChanged(sender As Object, e As EventArgs) Handles ud_TX2.ValueChanged
    PS.TX2 = ud_TX2.Value
  End Sub

  Private Sub ud_TX3_ValueChanged(sender As Object, e As EventArgs) Handles ud_TX3.ValueChanged
    PS.TX3 = ud_TX3.Value
  End Sub

  Private Sub ud_TX4_ValueChanged(sender As Object, e As EventArgs) Handles ud_TX4.ValueChanged
    PS.TX4 = ud_TX4.Value
  End Sub

  Private Sub ud_TX5_ValueChanged(sender As Object, e As EventArgs) Handles ud_TX5.ValueChanged
    PS.TX5 = ud_TX5.Value
  End Sub

  Private Sub ud_TX6_ValueChanged(sender As Object, e As EventArgs) Handles ud_TX6.ValueChanged
    PS.TX6 = ud_TX6.Value
  End Sub

  Private Sub ud_TX7_ValueChanged(sender As Object, e As EventArgs) Handles ud_TX7.ValueChanged
    PS.TX7 = ud_TX7.Value
  End Sub

  Private Sub ud_TX8_ValueChanged(sender As Object, e As EventArgs) Handles ud_TX8.ValueChanged
    PS.TX8 = ud_TX8.Value
  End Sub

  Private Sub ud_TX9_ValueChanged(sender As Object, e As EventArgs) Handles ud_TX9.ValueChanged
    PS.TX9 = ud_TX9.Value
  End Sub

  Private Sub ud_TX10_ValueChanged(sender As Object, e As EventArgs) Handles ud_TX10.ValueChanged
    PS.TX10 = ud_TX10.Value
  End Sub

  Private Sub ud_TX11_ValueChanged(sender As Object, e As EventArgs) Handles ud_TX11.ValueChanged
    PS.TX11 = ud_TX11.Value
  End Sub

  Private Sub ud_TX12_ValueChanged(sender As Object, e As EventArgs) Handles ud_TX12.ValueChanged
    PS.TX12 = ud_TX12.Value
  End Sub

  Private Sub ud_TX13_ValueChanged(sender As Object, e As EventArgs) Handles ud_TX13.ValueChanged
    PS.TX13 = ud_TX13.Value
  End Sub

  Private Sub ud_TX14_ValueChanged(sender As Object, e As EventArgs) Handles ud_TX14.ValueChanged
    PS.TX14 = ud_TX14.Value
  End Sub

  ''' <summary>
  ''' Last TX up-down. Each of the sixteen TX values flows into PS separately, with no check between
  ''' them.
  ''' </summary>
  Private Sub ud_TX15_ValueChanged(sender As Object, e As EventArgs) Handles ud_TX15.ValueChanged
    PS.TX15 = ud_TX15.Value
  End Sub

  ''' <summary>
  ''' RX box 0 follows the TX pattern but works on btn_AllRXon: PS.RX0En takes the new state, and a
  ''' LightGreen btn_AllRXon turns LightGray only when this box goes unchecked.
  ''' </summary>
  Private Sub chk_RX0_CheckedChanged(sender As Object, e As EventArgs) Handles chk_RX0.CheckedChanged
    PS.RX0En = chk_RX0.Checked
    ' Example: with btn_AllRXon LightGreen, unchecking RX0 makes the button LightGray, and
    ' btn_AllTXon is left as it was. The two groups' buttons change independently.
    If btn_AllRXon.BackColor = Color.LightGreen And chk_RX0.Checked = False Then btn_AllRXon.BackColor = Color.LightGray
  End Sub

  Private Sub chk_RX1_CheckedChanged(sender As Object, e As EventArgs) Handles chk_RX1.CheckedChanged
    PS.RX1En = chk_RX1.Checked
    If btn_AllRXon.BackColor = Color.LightGreen And chk_RX1.Checked = False Then btn_AllRXon.BackColor = Color.LightGray
  End Sub

  Private Sub chk_RX2_CheckedChanged(sender As Object, e As EventArgs) Handles chk_RX2.CheckedChanged
    PS.RX2En = chk_RX2.Checked
    If btn_AllRXon.BackColor = Color.LightGreen And chk_RX2.Checked = False Then btn_AllRXon.BackColor = Color.LightGray
  End Sub

  Private Sub chk_RX3_CheckedChanged(sender As Object, e As EventArgs) Handles chk_RX3.CheckedChanged
    PS.RX3En = chk_RX3.Checked
    If btn_AllRXon.BackColor = Color.LightGreen And chk_RX3.Checked = False Then btn_AllRXon.BackColor = Color.LightGray
  End Sub

  Private Sub chk_RX4_CheckedChanged(sender As Object, e As EventArgs) Handles chk_RX4.CheckedChanged
    PS.RX4En = chk_RX4.Checked
    If btn_AllRXon.BackColor = Color.LightGreen And chk_RX4.Checked = False Then btn_AllRXon.BackColor = Color.LightGray
  End Sub

  Private Sub chk_RX5_CheckedChanged(sender As Object, e As EventArgs) Handles chk_RX5.CheckedChanged
    PS.RX5En = chk_RX5.Checked
    If btn_AllRXon.BackColor = Color.LightGreen And chk_RX5.Checked = False Then btn_AllRXon.BackColor = Color.LightGray
  End Sub

  Private Sub chk_RX6_CheckedChanged(sender As Object, e As EventArgs) Handles chk_RX6.CheckedChanged
    PS.RX6En = chk_RX6.Checked
    If btn_AllRXon.BackColor = Color.LightGreen And chk_RX6.Checked = False Then btn_AllRXon.BackColor = Color.LightGray
  End Sub

  Private Sub chk_RX7_CheckedChanged(sender As Object, e As EventArgs) Handles chk_RX7.CheckedChanged
    PS.RX7En = chk_RX7.Checked
    If btn_AllRXon.BackColor = Color.LightGreen And chk_RX7.Checked = False Then btn_AllRXon.BackColor = Color.LightGray
  End Sub

  Private Sub chk_RX8_CheckedChanged(sender As Object, e As EventArgs) Handles chk_RX8.CheckedChanged
    PS.RX8En = chk_RX8.Checked
    ' Unchecking several RX boxes in a row changes the button only once; the later tests fail on
    ' the colour because it is already LightGray.
    If btn_AllRXon.BackColor = Color.LightGreen And chk_RX8.Checked = False Then btn_AllRXon.BackColor = Color.LightGray
  End Sub

  Private Sub chk_RX9_CheckedChanged(sender As Object, e As EventArgs) Handles chk_RX9.CheckedChanged
    PS.RX9En = chk_RX9.Checked
    If btn_AllRXon.BackColor = Color.LightGreen And chk_RX9.Checked = False Then btn_AllRXon.BackColor = Color.LightGray
  End Sub

  Private Sub chk_RX10_CheckedChanged(sender As Object, e As EventArgs) Handles chk_RX10.CheckedChanged
    PS.RX10En = chk_RX10.Checked
    If btn_AllRXon.BackColor = Color.LightGreen And chk_RX10.Checked = False Then btn_AllRXon.BackColor = Color.LightGray
  End Sub

  Private Sub chk_RX11_CheckedChanged(sender As Object, e As EventArgs) Handles chk_RX11.CheckedChanged
    PS.RX11En = chk_RX11.Checked
    If btn_AllRXon.BackColor = Color.LightGreen And chk_RX11.Checked = False Then btn_AllRXon.BackColor = Color.LightGray
  End Sub

  Private Sub chk_RX12_CheckedChanged(sender As Object, e As EventArgs) Handles chk_RX12.CheckedChanged
    PS.RX12En = chk_RX12.Checked
    If btn_AllRXon.BackColor = Color.LightGreen And chk_RX12.Checked = False Then btn_AllRXon.BackColor = Color.LightGray
  End Sub

  Private Sub chk_RX13_CheckedChanged(sender As Object, e As EventArgs) Handles chk_RX13.CheckedChanged
    PS.RX13En = chk_RX13.Checked
    If btn_AllRXon.BackColor = Color.LightGreen And chk_RX13.Checked = False Then btn_AllRXon.BackColor = Color.LightGray
  End Sub

  Private Sub chk_RX14_CheckedChanged(sender As Object, e As EventArgs) Handles chk_RX14.CheckedChanged
    PS.RX14En = chk_RX14.Checked
    If btn_AllRXon.BackColor = Color.LightGreen And chk_RX14.Checked = False Then btn_AllRXon.BackColor = Color.LightGray
  End Sub

  Private Sub chk_RX15_CheckedChanged(sender As Object, e As EventArgs) Handles chk_RX15.CheckedChanged
    PS.RX15En = chk_RX15.Checked
    ' Last RX box with the colour rule. Like the TX group, rechecking every box does not restore
    ' LightGreen.
    If btn_AllRXon.BackColor = Color.LightGreen And chk_RX15.Checked = False Then btn_AllRXon.BackColor = Color.LightGray
  End Sub

  ''' <summary>
  ''' Copies the RX0 up-down's value into PS.RX0 on each committed change, under the same range and
  ''' no-repeat rules as the TX up-downs.
  ''' </summary>
  Private Sub ud_RX0_ValueChanged(sender As Object, e As EventArgs) Handles ud_RX0.ValueChanged
    PS.RX0 = ud_RX0.Value
  End Sub

  Private Sub ud_RX1_ValueChanged(sender As Object, e As EventArgs) Handles ud_RX1.ValueChanged
    PS.RX1 = ud_RX1.Value
  End Sub

  Private Sub ud_RX2_ValueChanged(sender As Object, e As EventArgs) Handles ud_RX2.ValueChanged
    PS.RX2 = ud_RX2.Value
  End Sub

  Private Sub ud_RX3_ValueChanged(sender As Object, e As EventArgs) Handles ud_RX3.ValueChanged
    PS.RX3 = ud_RX3.Value
  End Sub

  Private Sub ud_RX4_ValueChanged(sender As Object, e As EventArgs) Handles ud_RX4.ValueChanged
    PS.RX4 = ud_RX4.Value
  End Sub

  Private Sub ud_RX5_ValueChanged(sender As Object, e As EventArgs) Handles ud_RX5.ValueChanged
    PS.RX5 = ud_RX5.Value
  End Sub

  Private Sub ud_RX6_ValueChanged(sender As Object, e As EventArgs) Handles ud_RX6.ValueChanged
    PS.RX6 = ud_RX6.Value
  End Sub

  ''' <summary>
  ''' The value is stored whether or not chk_RX7 is checked, so PS.RX7 keeps its number while the
  ''' box is off.
  ''' </summary>
  Private Sub ud_RX7_ValueChanged(sender As Object, e As EventArgs) Handles ud_RX7.ValueChanged
    PS.RX7 = ud_RX7.Value
  End Sub

  Private Sub ud_RX8_ValueChanged(sender As Object, e As EventArgs) Handles ud_RX8.ValueChanged
    PS.RX8 = ud_RX8.Value
  End Sub

  Private Sub ud_RX9_ValueChanged(sender As Object, e As EventArgs) Handles ud_RX9.ValueChanged
    PS.RX9 = ud_RX9.Value
  End Sub

  Private Sub ud_RX10_ValueChanged(sender As Object, e As EventArgs) Handles ud_RX10.ValueChanged
    PS.RX10 = ud_RX10.Value
  End Sub

  Private Sub ud_RX11_ValueChanged(sender As Object, e As EventArgs) Handles ud_RX11.ValueChanged
    PS.RX11 = ud_RX11.Value
  End Sub

  Private Sub ud_RX12_ValueChanged(sender As Object, e As EventArgs) Handles ud_RX12.ValueChanged
    PS.RX12 = ud_RX12.Value
  End Sub

  Private Sub ud_RX13_ValueChanged(sender As Object, e As EventArgs) Handles ud_RX13.ValueChanged
    PS.RX13 = ud_RX13.Value
  End Sub

  Private Sub ud_RX14_ValueChanged(sender As Object, e As EventArgs) Handles ud_RX14.ValueChanged
    PS.RX14 = ud_RX14.Value
  End Sub

  Private Sub ud_RX15_ValueChanged(sender As Object, e As EventArgs) Handles ud_RX15.ValueChanged
    ' Last RX up-down. As in the other groups, value and enable flag are written by separate
    ' handlers and never checked against each other here.
    PS.RX15 = ud_RX15.Value
  End Sub

  ''' <summary>
  ''' RW boxes only copy their state into PS.RW0En and the other RW members. No button colour is
  ''' tied to them, so unchecking one leaves both buttons as they are.
  ''' </summary>
  Private Sub chk_RW0_CheckedChanged(sender As Object, e As EventArgs) Handles chk_RW0.CheckedChanged
    PS.RW0En = chk_RW0.Checked
  End Sub

  Private Sub chk_RW1_CheckedChanged(sender As Object, e As EventArgs) Handles chk_RW1.CheckedChanged
    PS.RW1En = chk_RW1.Checked
  End Sub

  Private Sub chk_RW2_CheckedChanged(sender As Object, e As EventArgs) Handles chk_RW2.CheckedChanged
    PS.RW2En = chk_RW2.Checked
  End Sub

  Private Sub chk_RW3_CheckedChanged(sender As Object, e As EventArgs) Handles chk_RW3.CheckedChanged
    PS.RW3En = chk_RW3.Checked
  End Sub

  Private Sub chk_RW4_CheckedChanged(sender As Object, e As EventArgs) Handles chk_RW4.CheckedChanged
    PS.RW4En = chk_RW4.Checked
  End Sub

  Private Sub chk_RW5_CheckedChanged(sender As Object, e As EventArgs) Handles chk_RW5.CheckedChanged
    PS.RW5En = chk_RW5.Checked
  End Sub

  Private Sub chk_RW6_CheckedChanged(sender As Object, e As EventArgs) Handles chk_RW6.CheckedChanged
    ' Like every check-box handler here, this runs again when code sets Checked, writing the same
    ' state back into PS.RW6En.
    PS.RW6En = chk_RW6.Checked
  End Sub

  Private Sub chk_RW7_CheckedChanged(sender As Object, e As EventArgs) Handles chk_RW7.CheckedChanged
    PS.RW7En = chk_RW7.Checked
  End Sub

  Private Sub chk_RW8_CheckedChanged(sender As Object, e As EventArgs) Handles chk_RW8.CheckedChanged
    PS.RW8En = chk_RW8.Checked
  End Sub

  Private Sub chk_RW9_CheckedChanged(sender As Object, e As EventArgs) Handles chk_RW9.CheckedChanged
    PS.RW9En = chk_RW9.Checked
  End Sub

  Private Sub chk_RW10_CheckedChanged(sender As Object, e As EventArgs) Handles chk_RW10.CheckedChanged
    PS.RW10En = chk_RW10.Checked
  End Sub

  Private Sub chk_RW11_CheckedChanged(sender As Object, e As EventArgs) Handles chk_RW11.CheckedChanged
    PS.RW11En = chk_RW11.Checked
  End Sub

  Private Sub chk_RW12_CheckedChanged(sender As Object, e As EventArgs) Handles chk_RW12.CheckedChanged
    PS.RW12En = chk_RW12.Checked
  End Sub

  Private Sub chk_RW13_CheckedChanged(sender As Object, e As EventArgs) Handles chk_RW13.CheckedChanged
    PS.RW13En = chk_RW13.Checked
  End Sub

  Private Sub chk_RW14_CheckedChanged(sender As Object, e As EventArgs) Handles chk_RW14.CheckedChanged
    PS.RW14En = chk_RW14.Checked
  End Sub

  Private Sub chk_RW15_CheckedChanged(sender As Object, e As EventArgs) Handles chk_RW15.CheckedChanged
    ' Last RW box. Sixteen flags, 0 through 15, each with its own handler and PS member.
    PS.RW15En = chk_RW15.Checked
  End Sub

  ''' <summary>
  ''' Copies the RW0 up-down's value into PS.RW0. It fires only on a committed change that differs
  ''' from the current value.
  ''' </summary>
  Private Sub ud_RW0_ValueChanged(sender As Object, e As EventArgs) Handles ud_RW0.ValueChanged
    PS.RW0 = ud_RW0.Value
  End Sub

  Private Sub ud_RW1_ValueChanged(sender As Object, e As EventArgs) Handles ud_RW1.ValueChanged
    PS.RW1 = ud_RW1.Value
  End Sub

  Private Sub ud_RW2_ValueChanged(sender As Object, e As EventArgs) Handles ud_RW2.ValueChanged
    PS.RW2 = ud_RW2.Value
  End Sub

  Private Sub ud_RW3_ValueChanged(sender As Object, e As EventArgs) Handles ud_RW3.ValueChanged
    PS.RW3 = ud_RW3.Value
  End Sub

  Private Sub ud_RW4_ValueChanged(sender As Object, e As EventArgs) Handles ud_RW4.ValueChanged
    PS.RW4 = ud_RW4.Value
  End Sub

  Private Sub ud_RW5_ValueChanged(sender As Object, e As EventArgs) Handles ud_RW5.ValueChanged
    PS.RW5 = ud_RW5.Value
  End Sub

  Private Sub ud_RW6_ValueChanged(sender As Object, e As EventArgs) Handles ud_RW6.ValueChanged
    PS.RW6 = ud_RW6.Value
  End Sub

  Private Sub ud_RW7_ValueChanged(sender As Object, e As EventArgs) Handles ud_RW7.ValueChanged
    ' The number is kept in PS.RW7 even while chk_RW7 is unchecked, so re-enabling the box
    ' restores the last value without re-entry.
    PS.RW7 = ud_RW7.Value
  End Sub

  Private Sub ud_RW8_ValueChanged(sender As Object, e As EventArgs) Handles ud_RW8.ValueChanged
    PS.RW8 = ud_RW8.Value
  End Sub

  Private Sub ud_RW9_ValueChanged(sender As Object, e As EventArgs) Handles ud_RW9.ValueChanged
    PS.RW9 = ud_RW9.Value
  End Sub

  Private Sub ud_RW10_ValueChanged(sender As Object, e As EventArgs) Handles ud_RW10.ValueChanged
    PS.RW10 = ud_RW10.Value
  End Sub

  Private Sub ud_RW11_ValueChanged(sender As Object, e As EventArgs) Handles ud_RW11.ValueChanged
    PS.RW11 = ud_RW11.Value
  End Sub

  Private Sub ud_RW12_ValueChanged(sender As Object, e As EventArgs) Handles ud_RW12.ValueChanged
    PS.RW12 = ud_RW12.Value
  End Sub

  Private Sub ud_RW13_ValueChanged(sender As Object, e As EventArgs) Handles ud_RW13.ValueChanged
    PS.RW13 = ud_RW13.Value
  End Sub

  Private Sub ud_RW14_ValueChanged(sender As Object, e As EventArgs) Handles ud_RW14.ValueChanged
    PS.RW14 = ud_RW14.Value
  End Sub

  Private Sub ud_RW15_ValueChanged(sender As Object, e As EventArgs) Handles ud_RW15.ValueChanged
    ' Last RW up-down. The three groups use the same index range 0 to 15, but nothing here links a
    ' TX, RX and RW entry with the same index.
    PS.RW15 = ud_RW15.Value
  End Sub

  ''' <summary>
  ''' Stores the combo box's Text, not its index, into PS.BW0, so PS holds whatever string is shown
  ''' for the chosen item. The handler runs only when SelectedIndex changes: choosing the same item
  ''' again raises no event, and text typed into an editable combo without changing the selection
  ''' does not reach PS.BW0.
  ''' </summary>
  Private Sub cbo_BW0_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_BW0.SelectedIndexChanged
    PS.BW0 = cbo_BW0.Text
  End Sub

  Private Sub cbo_BW1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_BW1.SelectedIndexChanged
    PS.BW1 = cbo_BW1.Text
  End Sub

  Private Sub cbo_BW2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_BW2.SelectedIndexChanged
    PS.BW2 = cbo_BW2.Text
  End Sub

  Private Sub cbo_BW3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_BW3.SelectedIndexChanged
    PS.BW3 = cbo_BW3.Text
  End Sub

  Private Sub cbo_BW4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_BW4.SelectedIndexChanged
    PS.BW4 = cbo_BW4.Text
  End Sub

  Private Sub cbo_BW5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_BW5.SelectedIndexChanged
    PS.BW5 = cbo_BW5.Text
  End Sub

  ''' <summary>
  ''' Because Text is read inside SelectedIndexChanged, it already reflects the newly selected item
  ''' when PS.BW6 is assigned.
  ''' </summary>
  Private Sub cbo_BW6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_BW6.SelectedIndexChanged
    PS.BW6 = cbo_BW6.Text
  End Sub

  Private Sub cbo_BW7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_BW7.SelectedIndexChanged
    PS.BW7 = cbo_BW7.Text
  End Sub

  Private Sub cbo_BW8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_BW8.SelectedIndexChanged
    PS.BW8 = cbo_BW8.Text
  End Sub

  Private Sub cbo_BW9_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_BW9.SelectedIndexChanged
    PS.BW9 = cbo_BW9.Text
  End Sub

  Private Sub cbo_BW10_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_BW10.SelectedIndexChanged
    PS.BW10 = cbo_BW10.Text
  End Sub

  Private Sub cbo_BW11_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_BW11.SelectedIndexChanged
    PS.BW11 = cbo_BW11.Text
  End Sub

  Private Sub cbo_BW12_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_BW12.SelectedIndexChanged
    PS.BW12 = cbo_BW12.Text
  End Sub

  Private Sub cbo_BW13_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_BW13.SelectedIndexChanged
    PS.BW13 = cbo_BW13.Text
  End Sub

  Private Sub cbo_BW14_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_BW14.SelectedIndexChanged
    PS.BW14 = cbo_BW14.Text
  End Sub

  Private Sub cbo_BW15_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_BW15.SelectedIndexChanged
    ' Last BW combo. Like the other handlers, it runs when code changes SelectedIndex, so loading
    ' selections from PS writes the same text back.
    PS.BW15 = cbo_BW15.Text
  End Sub


  ''' <summary>
  ''' Clears the second status label on every tick. The handler does not stop Timer_Msg, so while
  ''' the timer is enabled any message placed in that label is wiped at the next tick, which may
  ''' come almost at once or up to a full Interval later.
  ''' </summary>
  Private Sub Timer_Msg_Tick(sender As Object, e As EventArgs) Handles Timer_Msg.Tick
    ToolStripStatusLabel2.Text = ""
  End Sub
End Class
