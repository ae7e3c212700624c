<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Naming", "CA1726")> _
Partial Class LOcoupling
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
    Friend WithEvents Combo_LOconv2Controls As System.Windows.Forms.ComboBox
    Friend WithEvents Combo_LOconv1Controls As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pict_TopBar As System.Windows.Forms.PictureBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LOcoupling))
        Me.Combo_LOconv2Controls = New System.Windows.Forms.ComboBox()
        Me.Combo_LOconv1Controls = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Combo_LOconv2Controls
        '
        Me.Combo_LOconv2Controls.FormattingEnabled = True
        Me.Combo_LOconv2Controls.Items.AddRange(New Object() {"none", "conversion2", "conversion3", "conversion4"})
        Me.Combo_LOconv2Controls.Location = New System.Drawing.Point(201, 69)
        Me.Combo_LOconv2Controls.Name = "Combo_LOconv2Controls"
        Me.Combo_LOconv2Controls.Size = New System.Drawing.Size(111, 21)
        Me.Combo_LOconv2Controls.TabIndex = 8
        '
        'Combo_LOconv1Controls
        '
        Me.Combo_LOconv1Controls.FormattingEnabled = True
        Me.Combo_LOconv1Controls.Items.AddRange(New Object() {"none", "conversion2", "conversion3", "conversion4"})
        Me.Combo_LOconv1Controls.Location = New System.Drawing.Point(201, 44)
        Me.Combo_LOconv1Controls.Name = "Combo_LOconv1Controls"
        Me.Combo_LOconv1Controls.Size = New System.Drawing.Size(111, 21)
        Me.Combo_LOconv1Controls.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(23, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(172, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "LO conversion 2 controls the LO of"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(23, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(172, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "LO conversion 1 controls the LO of"
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(0, 20)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(375, 3)
        Me.pict_TopBar.TabIndex = 17
        Me.pict_TopBar.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(375, 24)
        Me.MenuStrip1.TabIndex = 18
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'LOcoupling
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(375, 117)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.Combo_LOconv2Controls)
        Me.Controls.Add(Me.Combo_LOconv1Controls)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "LOcoupling"
        Me.Text = "LOcoupling"
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
