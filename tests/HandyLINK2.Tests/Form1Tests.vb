''' <summary>
''' The 2.00 window's own jobs (start, hover hints, fixed links) through the real Form1; the
''' jobs both windows do alike are in SharedJobs.vb. Each test raises a control's own event
''' (ControlEvents.Raise), so the Handles clauses in Form1.2.vb are what runs.
''' </summary>
Partial Public Class Form1Tests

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
    Public Sub FixedLinkOpensItsAddress()
        Assert.Equal("http://ame.x0.com", Opened(Sub() Raise(form.LinkLabel25, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(form.LinkLabel25.Links(0)))))
    End Sub

End Class
