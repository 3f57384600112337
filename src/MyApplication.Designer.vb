Option Strict On
Option Explicit On


Namespace My
    
    Partial Friend Class MyApplication
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = false
            Me.EnableVisualStyles = false
            Me.SaveMySettingsOnExit = true
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.amzbios.Form1
        End Sub

        Private Sub MyApplication_UnhandledException(sender As Object, e As Global.Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            e.ExitApplication = False
            For Each ControlThing As Control In My.Forms.Form1.Controls
                ControlThing.Hide()
            Next
            My.Forms.Form1.Timer4.Stop()
            My.Forms.Form1.PictureBox1.Show()
            My.Forms.Form1.PictureBox1.Size = New Size(600, 128)
            My.Forms.Form1.Label3.Text = "{KEY} toUNHANDLED EXCEPTION 0xFUCKOFFF
            MEMORY CORRUPTED0x03F+
            "
            My.Forms.Form1.Label3.Show()
            My.Forms.Form1.BackColor = Color.FromArgb(48, 182, 68)
            System.Threading.Thread.Sleep(500)
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Forms.Form1.Refresh()
            My.Computer.Audio.Play(My.Resources.agh, AudioPlayMode.WaitToComplete)
            My.Forms.Form1.Hide()
            MsgBox("it fucking died")
            e.ExitApplication = True
        End Sub
    End Class
End Namespace
