Namespace amzbios
    Public Class Form1

        ''' <summary>
        ''' Formats match those Timer4_Tick uses for Label3.
        ''' </summary>
        Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
            TextBox1.Text = My.Settings.BIOZDate.ToShortDateString
            TextBox2.Text = My.Settings.BIOZTime.ToLongTimeString
            TextBox3.Text = My.Settings.WPD0C
            TextBox4.Text = My.Settings.WPD0H
            TextBox5.Text = My.Settings.WPD0S
        End Sub

        ''' <summary>
        ''' Only BIOZTime moves, one second per tick; Label3 takes its date from BIOZDate, which the
        ''' tick leaves as it is.
        ''' </summary>
        Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
            My.Settings.BIOZTime = My.Settings.BIOZTime.AddSeconds(1)
            Label3.Text = My.Settings.BIOZDate.ToShortDateString & " " & My.Settings.BIOZTime.ToLongTimeString
        End Sub

        ''' <summary>
        ''' Only Enter commits; the sender picks the setting, and the text converts to that
        ''' setting's type on assignment, so text that does not convert, such as "abc" for WPD0C,
        ''' throws InvalidCastException.
        ''' </summary>
        Private Sub TextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown, TextBox2.KeyDown, TextBox3.KeyDown, TextBox4.KeyDown, TextBox5.KeyDown
            If e.KeyCode <> Keys.Enter Then Exit Sub
            If sender Is TextBox1 Then My.Settings.BIOZDate = TextBox1.Text
            If sender Is TextBox2 Then My.Settings.BIOZTime = TextBox2.Text
            If sender Is TextBox3 Then My.Settings.WPD0C = TextBox3.Text
            If sender Is TextBox4 Then My.Settings.WPD0H = TextBox4.Text
            If sender Is TextBox5 Then My.Settings.WPD0S = TextBox5.Text
        End Sub
    End Class
End Namespace
