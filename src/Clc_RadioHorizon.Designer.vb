<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_RadioHorizon
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clc_RadioHorizon))
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.WikipediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ud_H1 = New System.Windows.Forms.NumericUpDown()
        Me.ud_H2 = New System.Windows.Forms.NumericUpDown()
        Me.cbo_H1_unit = New System.Windows.Forms.ComboBox()
        Me.cbo_H2_unit = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_Range = New System.Windows.Forms.TextBox()
        Me.cbo_Range_Unit = New System.Windows.Forms.ComboBox()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_H1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_H2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(119, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 210)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(697, 22)
        Me.StatusStrip1.TabIndex = 36
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(119, 17)
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        '
        'FeedbackToolStripMenuItem
        '
        Me.FeedbackToolStripMenuItem.Name = "FeedbackToolStripMenuItem"
        Me.FeedbackToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.FeedbackToolStripMenuItem.Text = "Feedback"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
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
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.FeedbackToolStripMenuItem, Me.WikipediaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(697, 24)
        Me.MenuStrip1.TabIndex = 35
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'WikipediaToolStripMenuItem
        '
        Me.WikipediaToolStripMenuItem.Name = "WikipediaToolStripMenuItem"
        Me.WikipediaToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.WikipediaToolStripMenuItem.Text = "Wikipedia"
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(0, 24)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(697, 3)
        Me.pict_TopBar.TabIndex = 37
        Me.pict_TopBar.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(5, 33)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(453, 171)
        Me.PictureBox1.TabIndex = 38
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(464, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 13)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "Antenna height 1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(464, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 13)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "Antenna height 2"
        '
        'ud_H1
        '
        Me.ud_H1.DecimalPlaces = 1
        Me.ud_H1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_H1.Location = New System.Drawing.Point(558, 33)
        Me.ud_H1.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.ud_H1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ud_H1.Name = "ud_H1"
        Me.ud_H1.Size = New System.Drawing.Size(52, 20)
        Me.ud_H1.TabIndex = 41
        Me.ud_H1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_H1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ud_H2
        '
        Me.ud_H2.DecimalPlaces = 1
        Me.ud_H2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_H2.Location = New System.Drawing.Point(558, 60)
        Me.ud_H2.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.ud_H2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ud_H2.Name = "ud_H2"
        Me.ud_H2.Size = New System.Drawing.Size(52, 20)
        Me.ud_H2.TabIndex = 42
        Me.ud_H2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_H2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cbo_H1_unit
        '
        Me.cbo_H1_unit.FormattingEnabled = True
        Me.cbo_H1_unit.Items.AddRange(New Object() {"meters", "kilometers", "feet", "miles"})
        Me.cbo_H1_unit.Location = New System.Drawing.Point(616, 32)
        Me.cbo_H1_unit.Name = "cbo_H1_unit"
        Me.cbo_H1_unit.Size = New System.Drawing.Size(72, 21)
        Me.cbo_H1_unit.TabIndex = 43
        '
        'cbo_H2_unit
        '
        Me.cbo_H2_unit.FormattingEnabled = True
        Me.cbo_H2_unit.Items.AddRange(New Object() {"meters", "kilometers", "feet", "miles"})
        Me.cbo_H2_unit.Location = New System.Drawing.Point(616, 59)
        Me.cbo_H2_unit.Name = "cbo_H2_unit"
        Me.cbo_H2_unit.Size = New System.Drawing.Size(72, 21)
        Me.cbo_H2_unit.TabIndex = 44
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(464, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 13)
        Me.Label3.TabIndex = 45
        Me.Label3.Text = "Range r "
        '
        'txt_Range
        '
        Me.txt_Range.Enabled = False
        Me.txt_Range.Location = New System.Drawing.Point(558, 103)
        Me.txt_Range.Name = "txt_Range"
        Me.txt_Range.Size = New System.Drawing.Size(52, 20)
        Me.txt_Range.TabIndex = 46
        Me.txt_Range.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cbo_Range_Unit
        '
        Me.cbo_Range_Unit.FormattingEnabled = True
        Me.cbo_Range_Unit.Items.AddRange(New Object() {"meters", "kilometers", "feet", "miles"})
        Me.cbo_Range_Unit.Location = New System.Drawing.Point(616, 102)
        Me.cbo_Range_Unit.Name = "cbo_Range_Unit"
        Me.cbo_Range_Unit.Size = New System.Drawing.Size(72, 21)
        Me.cbo_Range_Unit.TabIndex = 47
        '
        'Clc_RadioHorizon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(697, 232)
        Me.Controls.Add(Me.cbo_Range_Unit)
        Me.Controls.Add(Me.txt_Range)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cbo_H2_unit)
        Me.Controls.Add(Me.cbo_H1_unit)
        Me.Controls.Add(Me.ud_H2)
        Me.Controls.Add(Me.ud_H1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "Clc_RadioHorizon"
        Me.Text = "Radio Horizon Calculator"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_H1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_H2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents FeedbackToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OnTopToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents WikipediaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents pict_TopBar As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents ud_H1 As NumericUpDown
    Friend WithEvents ud_H2 As NumericUpDown
    Friend WithEvents cbo_H1_unit As ComboBox
    Friend WithEvents cbo_H2_unit As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents txt_Range As TextBox
    Friend WithEvents cbo_Range_Unit As ComboBox
End Class
