''' <summary>
''' A window of fixed web links with a box for a typed address, where nearly every clickable control
''' hands one hard-coded address to System.Diagnostics.Process.Start so the page opens outside this
''' program. Label4 serves as one shared status line: each MouseEnter handler writes a hint into it
''' and each MouseLeave handler blanks it, so it shows only the hint of the control last entered.
''' Button1 reads TextBox1, adds a scheme when one is missing and launches the result the same way.
''' Timer1 rewrites Label6 with the current time on every tick, and hovering Label6 puts the date
''' into Label4. The form keeps no other state, so the handlers do not depend on each other or on
''' the order of events.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' The Handles clauses below are attached when InitializeComponent assigns the controls they
    ''' name, so no handler here can run before that call. Any setup that reads or changes controls
    ''' must go after it, or it will touch fields that are still Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化処理を追加します。

    End Sub

    ''' <summary>
    ''' Each LinkClicked handler ignores sender and e and launches a constant address. The target is
    ''' not read from the label's Text or its Links collection, so renaming a label on the form does
    ''' not change where it goes. To retarget a link, edit the string in its handler.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/1.htm")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/2.htm")
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/3.htm")
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/4.htm")
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/5.htm")
    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/6.htm")
    End Sub

    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/7.htm")
    End Sub

    ''' <summary>
    ''' Label numbers and page names do not follow each other. LinkLabel8 to LinkLabel10 open the
    ''' huruhata pages 24 to 26, while LinkLabel11 to LinkLabel13 return to the numbered pages 8 to
    ''' 10. Go by the string in each handler, not by the label number, when looking for a link.
    ''' </summary>
    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/huruhata24.htm")
    End Sub

    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/huruhata25.htm")
    End Sub

    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/huruhata26.htm")
    End Sub

    Private Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/8.htm")
    End Sub

    Private Sub LinkLabel12_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/9.htm")
    End Sub

    Private Sub LinkLabel13_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/10.htm")
    End Sub

    Private Sub LinkLabel14_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/bousaitosama.htm")
    End Sub

    Private Sub LinkLabel15_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/ochiganai.htm")
    End Sub

    Private Sub LinkLabel16_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/huruhata13.htm")
    End Sub

    Private Sub LinkLabel17_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel17.LinkClicked
        ' This handler and the next one use hosts that differ from the one most links share, so a
        ' change of the main host does not reach them.
        System.Diagnostics.Process.Start("http://www.flash-mirror.example/flash/15.htm")
    End Sub

    Private Sub LinkLabel18_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel18.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-archive.example/huruhata16.htm")
    End Sub

    Private Sub LinkLabel19_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel19.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/huruhata17.htm")
    End Sub

    Private Sub LinkLabel20_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel20.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/huruhata18.htm")
    End Sub

    Private Sub LinkLabel21_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel21.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/huruhata19.htm")
    End Sub

    Private Sub LinkLabel22_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel22.LinkClicked
        ' LinkLabel19 to LinkLabel22 open huruhata pages 17 to 20 in order, one page per label,
        ' after LinkLabel16 opened page 13.
        System.Diagnostics.Process.Start("http://www.flash-theater.example/huruhata20.htm")
    End Sub

    Private Sub LinkLabel23_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel23.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/huruhatakowai.htm")
    End Sub

    Private Sub LinkLabel24_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel24.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/huruhatakowai2.htm")
    End Sub

    Private Sub LinkLabel25_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel25.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/bana-koukoku.htm")
    End Sub

    Private Sub LinkLabel26_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel26.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/tamori4htm.htm")
    End Sub

    Private Sub LinkLabel27_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel27.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/tamorikowai.htm")
    End Sub

    Private Sub LinkLabel28_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel28.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/tanaka.htm")
    End Sub

    Private Sub LinkLabel29_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel29.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/tanaka2.htm")
    End Sub

    Private Sub LinkLabel30_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel30.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/tokoro.htm")
    End Sub

    ''' <summary>
    ''' The Handles clause, not the position in the file, binds a handler to its control, so
    ''' LinkLabel32 appearing before LinkLabel31 has no effect on behaviour. LinkLabel32 is also one
    ''' of the few links on the alternate archive host.
    ''' </summary>
    Private Sub LinkLabel32_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel32.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-archive.example/tamorihtm.htm")
    End Sub

    Private Sub LinkLabel31_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel31.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/tamorihtm1.htm")
    End Sub

    Private Sub LinkLabel33_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel33.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/tamori3htm.htm")
    End Sub


    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LinkLabel34_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel34.LinkClicked
        ' LinkLabel34 goes to a tools host rather than the page host, and its hover text below
        ' differs from the plain "LINK" hint that the page links show.
        System.Diagnostics.Process.Start("http://www.tools-home.example/main.htm")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Text is read once per click and passed on as typed, with no trimming. http:// goes before
        ' it unless it already begins with a scheme, and an empty box opens nothing.
        Dim str As String = Me.TextBox1.Text
        If str = "" Then Exit Sub
        If Not System.Text.RegularExpressions.Regex.IsMatch(str, "^[A-Za-z][A-Za-z0-9+.-]*://") Then str = "http://" + str
        ' Whatever Process.Start throws for an address it cannot launch is not caught here, so it
        ' leaves the click handler as an unhandled exception. TextBox1 keeps the raw text, because
        ' only the local copy was changed.
        System.Diagnostics.Process.Start(str)
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Every page link has the same pair of handlers: enter writes "LINK", leave writes an empty
    ''' string. Leave blanks Label4 rather than restoring what was there before, so the text always
    ''' belongs to the last control entered.
    ''' </summary>
    Private Sub LinkLabel1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel1.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    ''' <summary>
    ''' An empty string blanks the status line. The clock is kept in Label6, so clearing Label4 here
    ''' never removes the time.
    ''' </summary>
    Private Sub LinkLabel1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel1.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel2.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel2.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel3.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel3.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel4.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel4.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel5.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel5.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel6_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel6.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel6.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel7.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel7.MouseLeave
        Me.Label4.Text = ""
    End Sub

    ''' <summary>
    ''' Hover pairs are not in label order. This block runs 11 to 20, then 8 to 10, then 32, 31, 33
    ''' and 21 onward. Search by label name when you add or remove a link so that its enter and
    ''' leave pair stay together.
    ''' </summary>
    Private Sub LinkLabel11_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel11.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel11_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel11.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel12_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel12.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel12_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel12.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel13_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel13.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel13_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel13.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel14_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel14.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel14_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel14.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel15_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel15.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel15_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel15.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel16_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel16.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel16_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel16.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel17_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel17.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel17_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel17.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel18_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel18.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel18_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel18.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel19_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel19.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel19_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel19.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel20_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel20.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel20_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel20.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel8_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel8.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel8.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel9_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel9.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel9_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel9.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel10_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel10.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel10_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel10.MouseLeave
        Me.Label4.Text = ""
    End Sub

    ''' <summary>
    ''' Object and System.Object name the same type, so these signatures match the earlier ones that
    ''' spell out System.Object.
    ''' </summary>
    Private Sub LinkLabel32_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel32.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel32_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel32.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel31_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel31.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel31_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel31.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel33_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel33.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel33_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel33.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel21_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel21.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel21_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel21.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel22_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel22.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel22_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel22.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel23_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel23.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel23_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel23.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel24_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel24.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel24_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel24.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel25_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel25.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel25_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel25.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel26_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel26.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel26.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel27_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel27.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel27_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel27.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel28_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel28.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel28_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel28.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel29_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel29.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel29_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel29.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel30_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel30.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel30_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel30.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel34_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel34.MouseEnter
        ' The hint for LinkLabel34 says, in Japanese, that the latest version of this tool can be
        ' obtained there. It is the only link with its own wording, because this link leads to the
        ' tools host.
        Me.Label4.Text = "Handy LINK　の最新版を入手することができます。"
    End Sub

    Private Sub LinkLabel34_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel34.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub Button1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        ' The Japanese hint tells the user that the button jumps to the address typed in the box,
        ' which is what Button1_Click does.
        Me.Label4.Text = "URLダイレクトBOXに入力したURLにジャンプします。"
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Me.Label4.Text = ""
    End Sub
    ''' <summary>
    ''' Label6 holds the clock; each tick replaces its text completely, so the display is only as
    ''' fresh as the timer's interval.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' TimeString returns the current time as a 24-hour "HH:mm:ss" string. The two leading
        ' spaces only pad it inside the label.
        Me.Label6.Text = "  " + TimeString
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button9_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ExcelApplication As Object
        ' CreateObject starts a new instance of the COM server registered under this ProgID and
        ' throws if that ProgID is not registered on the machine.
        ExcelApplication = CreateObject("Excel.Application")
        ' The variable is typed Object, so setting Visible is a late-bound call. It compiles only
        ' with Option Strict Off and is resolved at run time against the COM object.
        ExcelApplication.Visible = True
    End Sub

    Private Sub Button10_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim WordApplication As Object
        ' Same late-bound launch as in Button9_Click, with a different ProgID. Setting Visible to
        ' True makes the started program show its window instead of staying hidden.
        WordApplication = CreateObject("Word.Application")
        WordApplication.Visible = True
    End Sub

    Private Sub Label6_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.MouseEnter
        ' DateString gives the current date as month-day-year with hyphens. The Japanese prefix
        ' labels it as the date and ends in a full-width space, so the date shows here while
        ' Label6 itself shows the time.
        Me.Label4.Text = "日付　" + DateString
    End Sub
    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub

    ''' <summary>
    ''' Clears the date hint in the same way the link handlers clear theirs.
    ''' </summary>
    Private Sub Label6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.MouseLeave
        Me.Label4.Text = ""
    End Sub

    ''' <summary>
    ''' LinkLabel38 opens the root of the page host, not a single page.
    ''' </summary>
    Private Sub LinkLabel38_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel38.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/")
    End Sub

    Private Sub Panel3_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel3.Paint

    End Sub

    ''' <summary>
    ''' LinkLabel39 continues the huruhata series with page 27. LinkLabel40 and LinkLabel41 further
    ''' down carry it on with 28 and 29.
    ''' </summary>
    Private Sub LinkLabel39_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel39.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/huruhata27.htm")
    End Sub

    Private Sub LinkLabel35_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel35.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/tokoro2.htm")
    End Sub

    Private Sub LinkLabel36_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel36.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/mari-1.htm")
    End Sub

    ''' <summary>
    ''' LinkLabel35 to LinkLabel37 open one named page each, and their hover pairs follow below in
    ''' the same "LINK" and blank pattern.
    ''' </summary>
    Private Sub LinkLabel37_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel37.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/ezison.htm")
    End Sub

    ''' <summary>
    ''' These hover pairs run 39, 38, 35, 36 and 37, which is again not label order.
    ''' </summary>
    Private Sub LinkLabel39_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel39.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel39_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel39.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel38_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel38.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel38_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel38.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel35_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel35.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel35_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel35.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel36_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel36.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel36_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel36.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel37_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel37.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel37_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel37.MouseLeave
        Me.Label4.Text = ""
    End Sub

    ''' <summary>
    ''' PictureBox12 uses Click rather than LinkClicked, so a click anywhere on the image opens the
    ''' page, not just a click on link text.
    ''' </summary>
    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        System.Diagnostics.Process.Start("http://www.flash-theater.example/cyomenikkiiriguchi1.htm")
    End Sub

    ''' <summary>
    ''' The images share the "LINK" hint with the link labels, so the status line does not say
    ''' whether the pointer is over an image or a label.
    ''' </summary>
    Private Sub PictureBox12_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox12.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub PictureBox12_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox12.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click
        ' PictureBox13 launches its fixed page the same way as PictureBox12 and ignores the click
        ' arguments.
        System.Diagnostics.Process.Start("http://www.flash-theater.example/hatutaikensentaku2.htm")

    End Sub

    Private Sub PictureBox13_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox13.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub PictureBox13_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox13.MouseLeave
        Me.Label4.Text = ""

    End Sub

    Private Sub Label2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub LinkLabel40_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel40.LinkClicked
        ' LinkLabel40 to LinkLabel42 follow the same constant-address pattern. Their enter
        ' handlers are grouped together, followed by their leave handlers, unlike the paired
        ' layout above.
        System.Diagnostics.Process.Start("http://www.flash-theater.example/huruhata28.htm")
    End Sub

    Private Sub LinkLabel41_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel41.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/huruhata29.htm")
    End Sub

    Private Sub LinkLabel42_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel42.LinkClicked
        System.Diagnostics.Process.Start("http://www.flash-theater.example/tokoro3wa.htm")
    End Sub
    ''' <summary>
    ''' Only the grouping of these three enter handlers differs from the pairs above; each one still
    ''' writes "LINK".
    ''' </summary>
    Private Sub LinkLabel40_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel40.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel41_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel41.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    Private Sub LinkLabel42_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel42.MouseEnter
        Me.Label4.Text = "LINK"
    End Sub

    ''' <summary>
    ''' Each label in 40 to 42 has its own leave handler that blanks Label4, so every enter here is
    ''' matched by a clear.
    ''' </summary>
    Private Sub LinkLabel40_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel40.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel41_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel41.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub LinkLabel42_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel42.MouseLeave
        Me.Label4.Text = ""
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Button2 opens a fixed page on the tools host. It ignores TextBox1, which only Button1
        ' reads.
        System.Diagnostics.Process.Start("http://www.tools-home.example/hlwe.htm")
    End Sub
End Class
