''' <summary>
''' The SP window's jobs, through the real Form1: each test raises a control's own event
''' (ControlEvents.Raise), so the Handles clauses in Form1.vb are what runs.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New Form1()

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    <Fact>
    Public Sub StartBuildsTheWindowWithItsPicturesIconAndTitle()
        Assert.Equal("サンプル座Mania2  ( Handy LINK SP 1.01 )", form.Text)
        Assert.NotNull(form.Icon)
        For Each picture As PictureBox In New PictureBox() {form.PictureBox1, form.PictureBox2, form.PictureBox3, form.PictureBox4, form.PictureBox5, form.PictureBox6, form.PictureBox7, form.PictureBox8, form.PictureBox9, form.PictureBox10, form.PictureBox11, form.PictureBox12, form.PictureBox13}
            Assert.NotNull(picture.Image)
        Next
    End Sub

    <Fact>
    Public Sub HoverWritesTheHintIntoLabel4AndLeaveClearsIt()
        Raise(form.LinkLabel1, "OnMouseEnter", EventArgs.Empty)
        Assert.Equal("LINK", form.Label4.Text)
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
    Public Sub FixedLinksOpenTheirAddress()
        Assert.Equal("http://www.flash-theater.example/huruhata24.htm", Opened(Sub() Raise(form.LinkLabel8, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(form.LinkLabel8.Links(0)))))
        Assert.Equal("http://www.flash-theater.example/cyomenikkiiriguchi1.htm", Opened(Sub() Raise(form.PictureBox12, "OnClick", EventArgs.Empty)))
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
