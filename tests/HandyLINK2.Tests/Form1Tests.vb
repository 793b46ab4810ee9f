''' <summary>
''' The 2.00 window's jobs, through the real Form1: each test raises a control's own event
''' (ControlEvents.Raise), so the Handles clauses in Form1.2.vb are what runs.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New Form1()

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    <Fact>
    Public Sub StartBuildsTheWindowWithItsPicturesIconAndTitle()
        Assert.Equal("Handy LINK 2.00", form.Text)
        Assert.NotNull(form.Icon)
        For Each picture As PictureBox In New PictureBox() {form.PictureBox1, form.PictureBox2, form.PictureBox3}
            Assert.NotNull(picture.Image)
        Next
    End Sub

    <Fact>
    Public Sub HoverWritesTheHintIntoLabel4AndLeaveClearsIt()
        Raise(form.LinkLabel2, "OnMouseEnter", EventArgs.Empty)
        Assert.Equal("http://www.google.co.jp/にジャンプします。", form.Label4.Text)
        Raise(form.LinkLabel34, "OnMouseEnter", EventArgs.Empty)
        Assert.Equal("Handy LINK　の最新版を入手することができます。", form.Label4.Text)
        Raise(form.LinkLabel34, "OnMouseLeave", EventArgs.Empty)
        Assert.Equal("", form.Label4.Text)
    End Sub

    <Fact>
    Public Sub ClockTickWritesTwoSpacesAndTheTime()
        Dim before As String = "  " & Date.Now.ToString("HH:mm:ss")
        Raise(form.Timer1, "OnTick", EventArgs.Empty)
        Dim after As String = "  " & Date.Now.ToString("HH:mm:ss")
        Assert.Contains(form.Label6.Text, New String() {before, after})
    End Sub

    <Fact>
    Public Sub HoverOnTheClockShowsTheDate()
        Dim before As String = "日付　" & Date.Today.ToString("MM-dd-yyyy")
        Raise(form.Label6, "OnMouseEnter", EventArgs.Empty)
        Dim after As String = "日付　" & Date.Today.ToString("MM-dd-yyyy")
        Assert.Contains(form.Label4.Text, New String() {before, after})
    End Sub

    <Fact>
    Public Sub FixedLinkOpensItsAddress()
        Assert.Equal("http://ame.x0.com", Opened(Sub() Raise(form.LinkLabel25, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(form.LinkLabel25.Links(0)))))
    End Sub

    <Fact>
    Public Sub UrlBoxOpensHttpAndTheTextAsTyped()
        form.Show() ' a button clicks only while it can be selected
        form.TextBox1.Text = "www.example.test/a.htm"
        Assert.Equal("http://www.example.test/a.htm", Opened(AddressOf form.Button1.PerformClick))
        form.TextBox1.Text = ""
        Assert.Equal("http://", Opened(AddressOf form.Button1.PerformClick))
    End Sub

End Class
