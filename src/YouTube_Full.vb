' Plays a chosen YouTube video inside the form's embedded browser. The status label's text carries
' the current watch URL. Load fills it from YouTubeVideo, the combo box handler overwrites it from
' the selected title, and both then call ViewVideo, which reads the video id back out of that
' label. Option Compare Text makes the title matching in the Select Case ignore letter case.
Option Compare Text

Public Class YouTube_Full

    Private Sub YouTube_Full_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ToolStripStatusLabel1.Text = YouTubeVideo
        ' ViewVideo must run after the label is set, because it reads the label and not
        ' YouTubeVideo.
        Call ViewVideo()

    End Sub

    Private Sub ViewVideo()

        Dim SmallBorder As Integer = 30

        ' The iframe is 30 pixels smaller than the browser in each direction, so a 640 by 480
        ' browser gives a 610 by 450 frame.
        Dim x As Integer = WebBrowser1.Width - SmallBorder
        Dim y As Integer = WebBrowser1.Height - SmallBorder

        Dim html As String = "<html><head>"
        html &= "<meta content='IE=Edge' http-equiv='X-UA-Compatible'/>"
        html &= "<iframe id='video' src= 'https://www.youtube.com/embed/{0}' marginheight='0' marginwidth='0' width='" & x.ToString & "' height='" & y.ToString & "' frameborder='0' allowfullscreen></iframe>"
        html &= "</body></html>"

        ' The piece following the first "=" fills the {0} slot, so "...watch?v=sLWodlPnjQw" yields
        ' "sLWodlPnjQw". An empty label skips the load and leaves any earlier page showing.
        If (ToolStripStatusLabel1.Text) <> "" Then WebBrowser1.DocumentText = String.Format(html, ToolStripStatusLabel1.Text.Split("=")(1))

    End Sub

    Private Sub cbo_VideoSelect_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_VideoSelect.SelectedIndexChanged

        ' A title that matches no case leaves the label unchanged, so the ViewVideo call below
        ' reloads the current video.
        Select Case cbo_VideoSelect.Text
            Case "RF calculator attenuator matching"
                ToolStripStatusLabel1.Text = "You are viewing now : https://www.youtube.com/watch?v=sLWodlPnjQw"
            Case "RF calculator add Pro license"
                ToolStripStatusLabel1.Text = "You are viewing now : https://www.youtube.com/watch?v=xwGP-xRQ6u0"
            Case "RF calculator power conversion"
                ToolStripStatusLabel1.Text = "You are viewing now : https://www.youtube.com/watch?v=xB2sDqLLZwE"
            Case "RF calculator installation"
                ToolStripStatusLabel1.Text = "You are viewing now : https://www.youtube.com/watch?v=hCyZSlPd1IU"
            Case "RF calculator start-up code entry"
                ToolStripStatusLabel1.Text = "You are viewing now : https://www.youtube.com/watch?v=sDKWJsja0u4"
            Case "RF calculator buy Pro license"
                ToolStripStatusLabel1.Text = "You are viewing now : https://www.youtube.com/watch?v=ZI0nIYbpaRo"
            Case "RF calculator introduction video"
                ToolStripStatusLabel1.Text = "You are viewing now : https://www.youtube.com/watch?v=lHp7oh8DoFw"
            Case "RF calculator VSWR improvement"
                ToolStripStatusLabel1.Text = "You are viewing now : https://www.youtube.com/watch?v=CGRVmwI8CoA"
            Case "RF calculator cascaded amplifiers"
                ToolStripStatusLabel1.Text = "https://www.youtube.com/watch?v=evwYNiYe6eM"
            Case "RF calculator favorites bar"
                ToolStripStatusLabel1.Text = "https://www.youtube.com/watch?v=ABRx2jgbiSc"
            ' Clearing the label makes ViewVideo skip rendering.
            Case ""
                ToolStripStatusLabel1.Text = ""
            Case ""
                ToolStripStatusLabel1.Text = ""
            Case ""
                ToolStripStatusLabel1.Text = ""
            Case ""
                ToolStripStatusLabel1.Text = ""
            Case ""
                ToolStripStatusLabel1.Text = ""
        End Select

        ViewVideo()

    End Sub

End Class
