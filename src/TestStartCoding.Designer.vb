<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TestStartCoding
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
        Me.rtb = New System.Windows.Forms.RichTextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'rtb
        '
        Me.rtb.Location = New System.Drawing.Point(16, 54)
        Me.rtb.Name = "rtb"
        Me.rtb.Size = New System.Drawing.Size(545, 502)
        Me.rtb.TabIndex = 0
        Me.rtb.Text = ""
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(16, 25)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(84, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'TestStartCoding
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(575, 568)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.rtb)
        Me.Name = "TestStartCoding"
        Me.Text = "TestStartCoding"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents rtb As RichTextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Timer1 As Timer
End Class
