' Fills an About dialog from the assembly info and shared Globals settings, then closes it by
' itself after a countdown. Load starts two timers: Timer2 counts the Counter field down and shows
' it in the progress bar, closing at 1, while Timer1 closes the form on its first tick. Clicking
' the progress bar pauses or resumes both timers.
Option Compare Text

Public NotInheritable Class AboutBox
    ''' <summary>
    ''' Starts at 50 to match the progress bar's starting value; each Timer2 tick lowers it by one.
    ''' </summary>
    Dim Counter As Integer = 50

    Private Sub AboutBox1_Load(sender As Object, e As EventArgs) Handles Me.Load
        ToolTip1.AutomaticDelay = 500       '--- Holds for .5 sec initial popup
        ToolTip1.AutoPopDelay = 32767       '--- Holds popup for 32.8 sec, the longest the native tooltip allows
        ToolTip1.ReshowDelay = 10           '--- Allows for almost instantaneous redisplay of popup

        Me.Icon = New Icon(Globals.IconFile)
        Me.pict_TopBar.BackColor = Globals.TopBarColor

        ' Set the title of the form.
        Dim ApplicationTitle As String
        ' An empty Title falls back to the assembly name without its extension.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle = My.Application.Info.Title
        Else
            ApplicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = String.Format("About {0}", ApplicationTitle)
        ' Initialize all of the text displayed on the About Box.
        Me.LabelProductName.Text = My.Application.Info.ProductName

        Me.LabelVersion.Text = String.Format("This Version {0}", My.Application.Info.Version.ToString + " / Latest version " + Globals.AboutLastVersion)
        Me.LabelVersion.Text = Me.LabelVersion.Text
        Select Case Globals.ProVersion
            Case False
                Me.lbl_EndDate.Text = "This software Unlicensed"

            Case True
                Me.lbl_EndDate.Text = "This is a licensed version"
            Case Else

        End Select

        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName
        Me.TextBoxDescription.Text = My.Application.Info.Description
        Me.lbl_EndDate.ForeColor = Globals.TopBarColor
        ' Must equal Counter's start so the bar and the countdown stay in step.
        Me.pb_AutoClose.Value = 50
        Me.Timer1.Enabled = True
        Me.Timer2.Enabled = True

    End Sub

    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Me.Timer1.Enabled = False
        Me.Close()
    End Sub


    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Counter = Counter - 1
        Me.pb_AutoClose.Value = Counter
        ' Starting from 50, the 49th tick brings Counter to 1 and closes the form, unless Timer1
        ' closes it first.
        If Counter = 1 Then
            Me.Timer2.Enabled = False
            Me.Close()
        End If
    End Sub

    Private Sub pb_AutoClose_Click(sender As Object, e As EventArgs) Handles pb_AutoClose.Click
        ' Pausing keeps Counter as it is, so resuming continues the countdown from the value
        ' shown.
        Select Case Me.Timer2.Enabled
            Case True
                Me.Timer2.Enabled = False
                Me.Timer1.Enabled = False
                Exit Sub
            Case Else
        End Select
        Me.Timer2.Enabled = True
        Me.Timer1.Enabled = True

    End Sub
End Class
