<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_Rpar_Cser
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.radio_Rpar = New System.Windows.Forms.RadioButton()
        Me.radio_Cser = New System.Windows.Forms.RadioButton()
        Me.lbl_Values = New System.Windows.Forms.Label()
        Me.txt_Values = New System.Windows.Forms.TextBox()
        Me.cbo_Units = New System.Windows.Forms.ComboBox()
        Me.lbl_Result = New System.Windows.Forms.Label()
        Me.txt_Result = New System.Windows.Forms.TextBox()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.FeedbackToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(284, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnTopToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OnTopToolStripMenuItem
        '
        Me.OnTopToolStripMenuItem.Name = "OnTopToolStripMenuItem"
        Me.OnTopToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.OnTopToolStripMenuItem.Text = "On Top"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'FeedbackToolStripMenuItem
        '
        Me.FeedbackToolStripMenuItem.Name = "FeedbackToolStripMenuItem"
        Me.FeedbackToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.FeedbackToolStripMenuItem.Text = "Feedback"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 289)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(284, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(119, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(119, 17)
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(0, 20)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(285, 3)
        Me.pict_TopBar.TabIndex = 2
        Me.pict_TopBar.TabStop = False
        '
        'radio_Rpar
        '
        Me.radio_Rpar.AutoSize = True
        Me.radio_Rpar.Checked = True
        Me.radio_Rpar.Location = New System.Drawing.Point(12, 34)
        Me.radio_Rpar.Name = "radio_Rpar"
        Me.radio_Rpar.Size = New System.Drawing.Size(125, 17)
        Me.radio_Rpar.TabIndex = 3
        Me.radio_Rpar.TabStop = True
        Me.radio_Rpar.Text = "Resistors in parallel"
        Me.radio_Rpar.UseVisualStyleBackColor = True
        '
        'radio_Cser
        '
        Me.radio_Cser.AutoSize = True
        Me.radio_Cser.Location = New System.Drawing.Point(12, 57)
        Me.radio_Cser.Name = "radio_Cser"
        Me.radio_Cser.Size = New System.Drawing.Size(130, 17)
        Me.radio_Cser.TabIndex = 4
        Me.radio_Cser.Text = "Capacitors in series"
        Me.radio_Cser.UseVisualStyleBackColor = True
        '
        'lbl_Values
        '
        Me.lbl_Values.AutoSize = True
        Me.lbl_Values.Location = New System.Drawing.Point(12, 84)
        Me.lbl_Values.Name = "lbl_Values"
        Me.lbl_Values.Size = New System.Drawing.Size(110, 13)
        Me.lbl_Values.TabIndex = 5
        Me.lbl_Values.Text = "Values, one per line"
        '
        'txt_Values
        '
        Me.txt_Values.Location = New System.Drawing.Point(12, 100)
        Me.txt_Values.Multiline = True
        Me.txt_Values.Name = "txt_Values"
        Me.txt_Values.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_Values.Size = New System.Drawing.Size(150, 140)
        Me.txt_Values.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.txt_Values, "Enter the value of each part on its own line.")
        '
        'cbo_Units
        '
        Me.cbo_Units.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Units.Location = New System.Drawing.Point(172, 100)
        Me.cbo_Units.Name = "cbo_Units"
        Me.cbo_Units.Size = New System.Drawing.Size(70, 21)
        Me.cbo_Units.TabIndex = 7
        '
        'lbl_Result
        '
        Me.lbl_Result.AutoSize = True
        Me.lbl_Result.Location = New System.Drawing.Point(12, 253)
        Me.lbl_Result.Name = "lbl_Result"
        Me.lbl_Result.Size = New System.Drawing.Size(37, 13)
        Me.lbl_Result.TabIndex = 8
        Me.lbl_Result.Text = "Result"
        '
        'txt_Result
        '
        Me.txt_Result.Location = New System.Drawing.Point(60, 250)
        Me.txt_Result.Name = "txt_Result"
        Me.txt_Result.ReadOnly = True
        Me.txt_Result.Size = New System.Drawing.Size(182, 20)
        Me.txt_Result.TabIndex = 9
        '
        'Clc_Rpar_Cser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 311)
        Me.Controls.Add(Me.txt_Result)
        Me.Controls.Add(Me.lbl_Result)
        Me.Controls.Add(Me.cbo_Units)
        Me.Controls.Add(Me.txt_Values)
        Me.Controls.Add(Me.lbl_Values)
        Me.Controls.Add(Me.radio_Cser)
        Me.Controls.Add(Me.radio_Rpar)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Clc_Rpar_Cser"
        Me.Text = "Parallel resistors, series capacitors"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnTopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FeedbackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents pict_TopBar As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents radio_Rpar As System.Windows.Forms.RadioButton
    Friend WithEvents radio_Cser As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_Values As System.Windows.Forms.Label
    Friend WithEvents txt_Values As System.Windows.Forms.TextBox
    Friend WithEvents cbo_Units As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_Result As System.Windows.Forms.Label
    Friend WithEvents txt_Result As System.Windows.Forms.TextBox
End Class
