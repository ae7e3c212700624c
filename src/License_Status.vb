''' <summary>
''' Shows how many days remain of a 365-day span from Startdate to ThisDay, then closes itself on
''' Timer1's first tick.
''' </summary>
Public Class License_Status
    Private Sub License_Status_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TopMost = True
        ' With 10 days elapsed, DT is 355.
        Dim DT As Integer = 365 - DateDiff(DateInterval.Day, Startdate, ThisDay)
        pb_License.Minimum = 0
        pb_License.Maximum = 365
        ' ProgressBar rejects values outside 0-365, so clamp; 400 days elapsed gives DT -35 and
        ' bar 0.
        pb_License.Value = Math.Max(0, Math.Min(365, DT))
        ' The label uses the unclamped DT, so it can show a negative count.
        lbl_Status.Text = DT.ToString + " days left."
        Me.Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Me.Close()
    End Sub


End Class
