''' <summary>
''' The SP window's own jobs (start, hover hints, fixed links) through the real Form1; the
''' jobs both windows do alike are in SharedJobs.vb. Each test raises a control's own event
''' (ControlEvents.Raise), so the Handles clauses in Form1.vb are what runs.
''' </summary>
Partial Public Class Form1Tests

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
    Public Sub FixedLinksOpenTheirAddress()
        Assert.Equal("http://www.flash-theater.example/huruhata24.htm", Opened(Sub() Raise(form.LinkLabel8, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(form.LinkLabel8.Links(0)))))
        Assert.Equal("http://www.flash-theater.example/cyomenikkiiriguchi1.htm", Opened(Sub() Raise(form.PictureBox12, "OnClick", EventArgs.Empty)))
    End Sub

End Class
