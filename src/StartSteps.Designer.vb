<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StartSteps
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StartSteps))
        Me.btn_Continue = New System.Windows.Forms.Button()
        Me.ListBox = New System.Windows.Forms.ListBox()
        Me.Timer_Close = New System.Windows.Forms.Timer(Me.components)
        Me.PB_Close = New System.Windows.Forms.ProgressBar()
        Me.SuspendLayout()
        '
        'btn_Continue
        '
        Me.btn_Continue.Location = New System.Drawing.Point(9, 255)
        Me.btn_Continue.Name = "btn_Continue"
        Me.btn_Continue.Size = New System.Drawing.Size(58, 20)
        Me.btn_Continue.TabIndex = 1
        Me.btn_Continue.Text = "Continue"
        Me.btn_Continue.UseVisualStyleBackColor = True
        '
        'ListBox
        '
        Me.ListBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox.FormattingEnabled = True
        Me.ListBox.Location = New System.Drawing.Point(9, 11)
        Me.ListBox.Name = "ListBox"
        Me.ListBox.Size = New System.Drawing.Size(598, 238)
        Me.ListBox.TabIndex = 2
        '
        'Timer_Close
        '
        Me.Timer_Close.Interval = 1000
        '
        'PB_Close
        '
        Me.PB_Close.Location = New System.Drawing.Point(465, 261)
        Me.PB_Close.Name = "PB_Close"
        Me.PB_Close.Size = New System.Drawing.Size(141, 10)
        Me.PB_Close.TabIndex = 3
        '
        'StartSteps
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(616, 281)
        Me.Controls.Add(Me.PB_Close)
        Me.Controls.Add(Me.ListBox)
        Me.Controls.Add(Me.btn_Continue)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(10, 10)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "StartSteps"
        Me.Text = "Start Up Sequence"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_Continue As System.Windows.Forms.Button
    Friend WithEvents ListBox As System.Windows.Forms.ListBox
    Friend WithEvents Timer_Close As System.Windows.Forms.Timer
    Friend WithEvents PB_Close As System.Windows.Forms.ProgressBar
End Class
