Public Class Logging
    ' -------------------------------------------------------------------------
    '  The original MENU DIM was getting lost doing the automatic MDI INITIALIZE.
    '  This is a work around to do the INITIALIZE and recapture the DIM.
    ' -------------------------------------------------------------------------
    Public Sub SetIcon()
        If Me.Controls.Count = 0 Then InitializeComponent()
        ' Takes the icon associated with the running executable instead of a file on disk.
        Me.Icon = System.Drawing.Icon.ExtractAssociatedIcon(System.Reflection.Assembly.GetExecutingAssembly.Location)
    End Sub


    ''' <summary>
    ''' Load runs after SetIcon, so IconFile replaces that icon, and the top bar takes TopBarColor.
    ''' </summary>
    Private Sub Logging_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'This colors the pict_topbar box that is just under the menu bar
        Me.pict_TopBar.BackColor = TopBarColor
        'This sets the Icon image to the file in \Resources dir - Initialized in Startup Module
        Me.Icon = New Icon(IconFile)
    End Sub
End Class
