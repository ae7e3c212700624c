Option Strict On
Option Explicit On

Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            ' Starter shows the main window and closes itself, passing the main form on to it (OnCreateMainForm): the program ends when the main window closes.
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WinRFCalc.Starter
            AddHandler Me.MainForm.FormClosing, Sub() Me.MainForm = If(Global.System.Windows.Forms.Application.OpenForms.OfType(Of Global.WinRFCalc.Clc_SWB_RFtoolbox)().FirstOrDefault(), Me.MainForm)
        End Sub
    End Class

End Namespace
