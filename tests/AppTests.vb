''' <summary>
''' Drives Form1 through its event handlers and checks the outcome in My.Settings. XDG_DATA_HOME is
''' set once, before any test, to a new empty temporary directory; each test gets a freshly shown
''' form, disposed afterwards. My.Settings is shared across tests, so a value one test stores stays
''' for the rest.
''' </summary>
Public Class AppTests
    Implements IDisposable

    Private ReadOnly Form As New amzbios.Form1

    Shared Sub New()
        'Each run starts as a first start does: with no saved settings.
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName)
    End Sub

    Public Sub New()
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

    ''' <summary>
    ''' Delivers the Enter key-down straight to the box, so TextBox_KeyDown runs at once and its
    ''' exceptions reach the caller.
    ''' </summary>
    Private Shared Sub TypeAndPressEnter(Box As TextBox, Text As String)
        Box.Text = Text
        '&H100 is WM_KEYDOWN, the message that a key press sends the box.
        Box.WindowTarget.OnMessage(Message.Create(Box.Handle, &H100, New IntPtr(Keys.Enter), IntPtr.Zero))
    End Sub

    <Fact>
    Public Sub LoadShowsTheSettings()
        With My.Settings
            Assert.Equal({.BIOZDate.ToShortDateString, .BIOZTime.ToLongTimeString, CStr(.WPD0C), CStr(.WPD0H), CStr(.WPD0S)},
                         {Form.TextBox1.Text, Form.TextBox2.Text, Form.TextBox3.Text, Form.TextBox4.Text, Form.TextBox5.Text})
        End With
    End Sub

    <Fact>
    Public Sub TickMovesTheClockOnOneSecond()
        Dim Before = My.Settings.BIOZTime, GiveUp = Now.AddSeconds(5)
        ' Pumps messages until Timer4 ticks, failing rather than hanging if none comes within five
        ' seconds.
        Do While My.Settings.BIOZTime = Before AndAlso Now < GiveUp
            Application.DoEvents()
        Loop
        Assert.Equal(Before.AddSeconds(1), My.Settings.BIOZTime)
        Assert.Equal(My.Settings.BIOZDate.ToShortDateString & " " & My.Settings.BIOZTime.ToLongTimeString, Form.Label3.Text)
    End Sub

    <Fact>
    Public Sub EnterStoresTheTypedValue()
        TypeAndPressEnter(Form.TextBox3, "300")
        Assert.Equal(300S, My.Settings.WPD0C)
    End Sub

    <Fact>
    Public Sub EnterWithATextThatDoesNotConvertThrows()
        Assert.Throws(Of InvalidCastException)(Sub() TypeAndPressEnter(Form.TextBox3, "abc"))
    End Sub

    <Fact>
    Public Sub SaveKeepsTheValuesAtTheirDefault()
        ' BIOZDate is left at its default, so saving and reloading checks that it is not lost.
        My.Settings.WPD0C = 300
        My.Settings.Save()
        My.Settings.Reload()
        Assert.Equal(#7/1/2023 5:45:00 PM#, My.Settings.BIOZDate)
    End Sub
End Class
