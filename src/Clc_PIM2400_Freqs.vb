Imports System.Math

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Clc_PIM2400_Freqs
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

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

End Class
