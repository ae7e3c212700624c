<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Naming", "CA1726")> _
Partial Class Logging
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
    Friend WithEvents Txt_log4 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_log3 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_log2 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_log1 As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents pict_TopBar As System.Windows.Forms.PictureBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Logging))
        Me.Txt_log4 = New System.Windows.Forms.TextBox()
        Me.Txt_log3 = New System.Windows.Forms.TextBox()
        Me.Txt_log2 = New System.Windows.Forms.TextBox()
        Me.Txt_log1 = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Txt_log4
        '
        Me.Txt_log4.Location = New System.Drawing.Point(22, 457)
        Me.Txt_log4.Multiline = True
        Me.Txt_log4.Name = "Txt_log4"
        Me.Txt_log4.Size = New System.Drawing.Size(220, 130)
        Me.Txt_log4.TabIndex = 33
        '
        'Txt_log3
        '
        Me.Txt_log3.Location = New System.Drawing.Point(22, 321)
        Me.Txt_log3.Multiline = True
        Me.Txt_log3.Name = "Txt_log3"
        Me.Txt_log3.Size = New System.Drawing.Size(220, 130)
        Me.Txt_log3.TabIndex = 32
        '
        'Txt_log2
        '
        Me.Txt_log2.Location = New System.Drawing.Point(22, 185)
        Me.Txt_log2.Multiline = True
        Me.Txt_log2.Name = "Txt_log2"
        Me.Txt_log2.Size = New System.Drawing.Size(220, 130)
        Me.Txt_log2.TabIndex = 31
        '
        'Txt_log1
        '
        Me.Txt_log1.Location = New System.Drawing.Point(22, 49)
        Me.Txt_log1.Multiline = True
        Me.Txt_log1.Name = "Txt_log1"
        Me.Txt_log1.Size = New System.Drawing.Size(220, 130)
        Me.Txt_log1.TabIndex = 30
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(259, 24)
        Me.MenuStrip1.TabIndex = 34
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(0, 23)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(259, 5)
        Me.pict_TopBar.TabIndex = 35
        Me.pict_TopBar.TabStop = False
        '
        'Logging
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(259, 596)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.Txt_log4)
        Me.Controls.Add(Me.Txt_log3)
        Me.Controls.Add(Me.Txt_log2)
        Me.Controls.Add(Me.Txt_log1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Logging"
        Me.Text = "Logging"
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
