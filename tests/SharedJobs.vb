''' <summary>
''' The jobs that both windows do alike, compiled into each program's tests against its own Form1:
''' clock, date and URL box. Each test raises a control's own event (ControlEvents.Raise), so the
''' form's Handles clauses are what runs.
''' </summary>
Partial Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New Form1()

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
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
    Public Sub UrlBoxOpensHttpAndTheTextAsTypedAndNothingWhenEmpty()
        form.Show() ' a button clicks only while it can be selected
        form.TextBox1.Text = "www.example.test/a.htm"
        Assert.Equal("http://www.example.test/a.htm", Opened(AddressOf form.Button1.PerformClick))
        form.TextBox1.Text = ""
        Assert.Equal("", Opened(AddressOf form.Button1.PerformClick))
    End Sub

End Class
