<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Wav_Sampler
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
        Me.btn_FileDuration = New System.Windows.Forms.Button()
        Me.txt_ReadBytes = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btn_FileDuration
        '
        Me.btn_FileDuration.Location = New System.Drawing.Point(11, 12)
        Me.btn_FileDuration.Name = "btn_FileDuration"
        Me.btn_FileDuration.Size = New System.Drawing.Size(90, 28)
        Me.btn_FileDuration.TabIndex = 0
        Me.btn_FileDuration.Text = "File duration"
        Me.btn_FileDuration.UseVisualStyleBackColor = True
        '
        'txt_ReadBytes
        '
        Me.txt_ReadBytes.Location = New System.Drawing.Point(11, 46)
        Me.txt_ReadBytes.Name = "txt_ReadBytes"
        Me.txt_ReadBytes.Size = New System.Drawing.Size(91, 28)
        Me.txt_ReadBytes.TabIndex = 1
        Me.txt_ReadBytes.Text = "Describe file"
        Me.txt_ReadBytes.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(235, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 28)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Play"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(125, 190)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(110, 40)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "enum"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Wav_Sampler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(337, 250)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txt_ReadBytes)
        Me.Controls.Add(Me.btn_FileDuration)
        Me.Name = "Wav_Sampler"
        Me.Text = "Wav_Sampler"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btn_FileDuration As Button
    Friend WithEvents txt_ReadBytes As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
End Class
