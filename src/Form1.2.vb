''' <summary>
''' Shows a window of link labels that each hand one fixed web address to the shell through
''' Process.Start when clicked, plus a text box and Button1 that open whatever address the user
''' types. Label4 is one shared status line: every link label, Button1 and Label6 write a hint into
''' it on MouseEnter and blank it on MouseLeave, so it only describes the control under the pointer.
''' Timer1 keeps Label6 showing the time, and hovering Label6 puts the date in the status line. All
''' events reach these handlers through Handles clauses on the designer's controls; no handler here
''' calls another.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' The base Form constructor runs before InitializeComponent, and the controls that the Handles
    ''' clauses below bind to only exist once InitializeComponent has run, so any per-instance setup
    ''' that touches a control must come after that call.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    ''' <summary>
    ''' A URL string passed to Process.Start is opened by the shell with the handler registered for
    ''' its scheme. The link data in e is not read, so a click anywhere on the label's link area
    ''' gives the same result.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.yahoo.co.jp/")
    End Sub

    ''' <summary>
    ''' Each link label follows this pattern: one label, one hard-coded address. The matching
    ''' MouseEnter handler further down repeats the address in its hint, so changing a destination
    ''' here means editing that hint string too, or the status line will show the old address.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("http://www.google.co.jp/")
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        System.Diagnostics.Process.Start("http://www.goo.ne.jp/")
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        System.Diagnostics.Process.Start("http://www.excite.co.jp/")
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        System.Diagnostics.Process.Start("http://www.fresheye.com/")
    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        System.Diagnostics.Process.Start("http://www.infoseek.co.jp/")
    End Sub

    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        System.Diagnostics.Process.Start("http://www.naver.co.jp/")
    End Sub

    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        System.Diagnostics.Process.Start("http://auctions.yahoo.co.jp/")
    End Sub

    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        System.Diagnostics.Process.Start("http://www.bidders.co.jp/")
    End Sub

    ''' <summary>
    ''' The address includes a path after the host, and the hover hint for LinkLabel10 repeats that
    ''' path, so the two stay in step only if both strings are edited together.
    ''' </summary>
    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        System.Diagnostics.Process.Start("http://www.rakuten.co.jp/auction/")
    End Sub

    Private Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        System.Diagnostics.Process.Start("http://www.biglobe.ne.jp/")
    End Sub

    Private Sub LinkLabel12_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        System.Diagnostics.Process.Start("http://www.nifty.com/")
    End Sub

    Private Sub LinkLabel13_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        System.Diagnostics.Process.Start("http://www.jp.aol.com/")
    End Sub

    Private Sub LinkLabel14_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        System.Diagnostics.Process.Start("http://www.iij.ad.jp/")
    End Sub

    Private Sub LinkLabel15_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        System.Diagnostics.Process.Start("http://www.ocn.ne.jp/")
    End Sub

    Private Sub LinkLabel16_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        System.Diagnostics.Process.Start("http://www.so-net.ne.jp/")
    End Sub

    Private Sub LinkLabel17_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel17.LinkClicked
        System.Diagnostics.Process.Start("http://www.odn.ne.jp/")
    End Sub

    Private Sub LinkLabel18_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel18.LinkClicked
        System.Diagnostics.Process.Start("http://www.asahi-net.or.jp/")
    End Sub

    Private Sub LinkLabel19_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel19.LinkClicked
        System.Diagnostics.Process.Start("http://www.dion.ne.jp/")
    End Sub

    Private Sub LinkLabel20_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel20.LinkClicked
        System.Diagnostics.Process.Start("http://www.wakwak.com/")
    End Sub

    Private Sub LinkLabel21_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel21.LinkClicked
        System.Diagnostics.Process.Start("http://www.2ch.net/")
    End Sub

    Private Sub LinkLabel22_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel22.LinkClicked
        System.Diagnostics.Process.Start("http://www.megabbs.com/")
    End Sub

    Private Sub LinkLabel23_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel23.LinkClicked
        System.Diagnostics.Process.Start("http://www.1ch.tv/")
    End Sub

    Private Sub LinkLabel24_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel24.LinkClicked
        System.Diagnostics.Process.Start("http://www.amezor.to/")
    End Sub

    ''' <summary>
    ''' Unlike most addresses in this class, this one has no trailing slash, and the LinkLabel25
    ''' hover hint repeats it in the same form.
    ''' </summary>
    Private Sub LinkLabel25_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel25.LinkClicked
        System.Diagnostics.Process.Start("http://ame.x0.com")
    End Sub

    Private Sub LinkLabel26_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel26.LinkClicked
        System.Diagnostics.Process.Start("http://www.reuters.co.jp/")
    End Sub

    Private Sub LinkLabel27_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel27.LinkClicked
        System.Diagnostics.Process.Start("http://www.asahi.com/")
    End Sub

    Private Sub LinkLabel28_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel28.LinkClicked
        System.Diagnostics.Process.Start("http://www.kyodo.co.jp/")
    End Sub

    Private Sub LinkLabel29_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel29.LinkClicked
        System.Diagnostics.Process.Start("http://www.forest.impress.co.jp/")
    End Sub

    Private Sub LinkLabel30_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel30.LinkClicked
        System.Diagnostics.Process.Start("http://www.vector.co.jp/")
    End Sub

    ''' <summary>
    ''' This handler sits ahead of LinkLabel31's, but position in the class has no effect: each
    ''' Handles clause binds its own control wherever the method is written.
    ''' </summary>
    Private Sub LinkLabel32_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel32.LinkClicked
        System.Diagnostics.Process.Start("http://www.oricon.co.jp/")
    End Sub

    Private Sub LinkLabel31_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel31.LinkClicked
        System.Diagnostics.Process.Start("http://www.ongakudb.com/")
    End Sub

    Private Sub LinkLabel33_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel33.LinkClicked
        System.Diagnostics.Process.Start("http://www.rittor-music.co.jp/")
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' LinkLabel34 opens its address like the others, but its hover hint further down describes the
    ''' destination instead of repeating the address.
    ''' </summary>
    Private Sub LinkLabel34_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel34.LinkClicked
        System.Diagnostics.Process.Start("http://www.software-support.example/")
    End Sub

    ''' <summary>
    ''' Button1 is the only path that opens an address not fixed in code; the address comes from
    ''' TextBox1 at the moment of the click.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The text is used as typed, with no trimming. http:// goes before it unless it already
        ' begins with a scheme, and an empty box opens nothing.
        Dim str As String = TextBox1.Text
        If str = "" Then Exit Sub
        If Not System.Text.RegularExpressions.Regex.IsMatch(str, "^[A-Za-z][A-Za-z0-9+.-]*://") Then str = "http://" & str
        ' The string is handed to the shell unchanged; if the shell cannot open it, Process.Start
        ' throws, and nothing in this handler catches the exception.
        System.Diagnostics.Process.Start(str)
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' The hint is the same address the click handler opens, followed by a phrase saying the link
    ''' will jump there. Label4 is written by every hover handler in this class, so the last control
    ''' entered decides what it shows.
    ''' </summary>
    Private Sub LinkLabel1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel1.MouseEnter
        Label4.Text = "http://www.yahoo.co.jp/にジャンプします。"
    End Sub

    ''' <summary>
    ''' Leave sets the line to an empty string rather than restoring earlier text, so once the
    ''' pointer is over no hinted control the status line is blank.
    ''' </summary>
    Private Sub LinkLabel1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel1.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel2.MouseEnter
        Label4.Text = "http://www.google.co.jp/にジャンプします。"
    End Sub

    Private Sub LinkLabel2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel2.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel3.MouseEnter
        Label4.Text = "http://www.goo.ne.jp/にジャンプします。"
    End Sub

    Private Sub LinkLabel3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel3.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel4.MouseEnter
        Label4.Text = "http://www.excite.co.jp/にジャンプします。"
    End Sub

    Private Sub LinkLabel4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel4.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel5.MouseEnter
        Label4.Text = "http://www.fresheye.com/にジャンプします。"
    End Sub

    Private Sub LinkLabel5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel5.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel6_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel6.MouseEnter
        Label4.Text = "http://www.infoseek.co.jp/にジャンプします。"
    End Sub

    Private Sub LinkLabel6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel6.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel7.MouseEnter
        Label4.Text = "http://www.naver.co.jp/にジャンプします。"
    End Sub

    Private Sub LinkLabel7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel7.MouseLeave
        Label4.Text = ""
    End Sub

    ''' <summary>
    ''' The hover pairs for labels 11 to 20 come before those for 8 to 10; the Handles clause, not
    ''' the order, ties each pair to its label.
    ''' </summary>
    Private Sub LinkLabel11_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel11.MouseEnter
        Label4.Text = "http://www.biglobe.ne.jp/にジャンプします。"
    End Sub

    Private Sub LinkLabel11_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel11.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel12_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel12.MouseEnter
        Label4.Text = "http://www.nifty.com/にジャンプします。"
    End Sub

    Private Sub LinkLabel12_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel12.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel13_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel13.MouseEnter
        Label4.Text = "http://www.jp.aol.com/にジャンプします。"
    End Sub

    Private Sub LinkLabel13_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel13.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel14_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel14.MouseEnter
        Label4.Text = "http://www.iij.ad.jp/にジャンプします。"
    End Sub

    Private Sub LinkLabel14_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel14.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel15_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel15.MouseEnter
        Label4.Text = "http://www.ocn.ne.jp/にジャンプします。"
    End Sub

    Private Sub LinkLabel15_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel15.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel16_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel16.MouseEnter
        Label4.Text = "http://www.so-net.ne.jp/にジャンプします。"
    End Sub

    Private Sub LinkLabel16_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel16.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel17_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel17.MouseEnter
        Label4.Text = "http://www.odn.ne.jp/にジャンプします。"
    End Sub

    Private Sub LinkLabel17_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel17.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel18_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel18.MouseEnter
        Label4.Text = "http://www.asahi-net.or.jp/にジャンプします。"
    End Sub

    Private Sub LinkLabel18_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel18.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel19_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel19.MouseEnter
        Label4.Text = "http://www.dion.ne.jp/にジャンプします。"
    End Sub

    Private Sub LinkLabel19_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel19.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel20_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel20.MouseEnter
        Label4.Text = "http://www.wakwak.com/にジャンプします。"
    End Sub

    Private Sub LinkLabel20_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel20.MouseLeave
        Label4.Text = ""
    End Sub

    ''' <summary>
    ''' Same enter-and-clear pair as the others; the hint repeats the address that
    ''' LinkLabel8_LinkClicked opens, so the two strings must be changed together.
    ''' </summary>
    Private Sub LinkLabel8_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel8.MouseEnter
        Label4.Text = "http://auctions.yahoo.co.jp/にジャンプします。"
    End Sub

    Private Sub LinkLabel8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel8.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel9_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel9.MouseEnter
        Label4.Text = "http://www.bidders.co.jp/にジャンプします。"
    End Sub

    Private Sub LinkLabel9_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel9.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel10_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel10.MouseEnter
        Label4.Text = "http://www.rakuten.co.jp/auction/にジャンプします。"
    End Sub

    Private Sub LinkLabel10_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel10.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel32_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel32.MouseEnter
        Label4.Text = "http://www.oricon.co.jp/にジャンプします。"
    End Sub

    Private Sub LinkLabel32_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel32.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel31_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel31.MouseEnter
        Label4.Text = "http://www.ongakudb.com/にジャンプします。"
    End Sub

    Private Sub LinkLabel31_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel31.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel33_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel33.MouseEnter
        Label4.Text = "http://www.rittor-music.co.jp/にジャンプします。"
    End Sub

    Private Sub LinkLabel33_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel33.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel21_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel21.MouseEnter
        Label4.Text = "http://www.2ch.net/にジャンプします。"
    End Sub

    Private Sub LinkLabel21_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel21.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel22_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel22.MouseEnter
        Label4.Text = "http://www.megabbs.com/にジャンプします。"
    End Sub

    Private Sub LinkLabel22_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel22.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel23_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel23.MouseEnter
        Label4.Text = "http://www.1ch.tv/にジャンプします。"
    End Sub

    Private Sub LinkLabel23_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel23.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel24_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel24.MouseEnter
        Label4.Text = "http://www.amezor.to/にジャンプします。"
    End Sub

    Private Sub LinkLabel24_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel24.MouseLeave
        Label4.Text = ""
    End Sub

    ''' <summary>
    ''' This hint matches the LinkLabel25 address without a trailing slash, so the suffix follows
    ''' the host name directly.
    ''' </summary>
    Private Sub LinkLabel25_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel25.MouseEnter
        Label4.Text = "http://ame.x0.comにジャンプします。"
    End Sub

    Private Sub LinkLabel25_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel25.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel26_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel26.MouseEnter
        Label4.Text = "http://www.reuters.co.jp/にジャンプします。"
    End Sub

    Private Sub LinkLabel26_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel26.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel27_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel27.MouseEnter
        Label4.Text = "http://www.asahi.com/にジャンプします。"
    End Sub

    Private Sub LinkLabel27_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel27.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel28_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel28.MouseEnter
        Label4.Text = "http://www.kyodo.co.jp/にジャンプします。"
    End Sub

    Private Sub LinkLabel28_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel28.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel29_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel29.MouseEnter
        Label4.Text = "http://www.forest.impress.co.jp/にジャンプします。"
    End Sub

    Private Sub LinkLabel29_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel29.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel30_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel30.MouseEnter
        Label4.Text = "http://www.vector.co.jp/にジャンプします。"
    End Sub

    Private Sub LinkLabel30_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel30.MouseLeave
        Label4.Text = ""
    End Sub

    ''' <summary>
    ''' Unlike the other link hints, this text names no address; it tells the user that the newest
    ''' release can be obtained through this link.
    ''' </summary>
    Private Sub LinkLabel34_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel34.MouseEnter
        Label4.Text = "Handy LINK　の最新版を入手することができます。"
    End Sub

    Private Sub LinkLabel34_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel34.MouseLeave
        Label4.Text = ""
    End Sub

    ''' <summary>
    ''' The hint refers to the text box as the direct URL box; the button's click handler is what
    ''' reads it.
    ''' </summary>
    Private Sub Button1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        Label4.Text = "URLダイレクトBOXに入力したURLにジャンプします。"
    End Sub

    ''' <summary>
    ''' Clears the line the same way the link labels do, so Button1 leaves nothing behind once the
    ''' pointer moves off it.
    ''' </summary>
    Private Sub Button1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Label4.Text = ""
    End Sub
    ''' <summary>
    ''' TimeString returns the current system time as a 24-hour hours:minutes:seconds string, so at
    ''' five past two in the afternoon, nine seconds past the minute, Label6 reads "  14:05:09". The
    ''' two leading spaces pad the text inside the label. The text is rebuilt on every tick, so how
    ''' often the clock changes depends on the timer's interval.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label6.Text = "  " & TimeString()
    End Sub

    ''' <summary>
    ''' Load does no work, so Label6 keeps whatever text it already had until Timer1 first ticks.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' The handler creates an automation server by its ProgID and shows it to the user.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' A Dim with no As clause and no initializer declares Object, so the property access below
        ' is late bound and is resolved only at run time; this compiles only with Option Strict
        ' Off.
        Dim objExcel
        ' CreateObject starts a new instance of the COM server registered under this ProgID and
        ' throws if no such server is registered.
        objExcel = CreateObject("Excel.Application")
        ' Setting Visible through the late-bound reference makes the started application appear.
        ' The local reference goes out of scope when the method returns, and nothing here closes
        ' the application.
        objExcel.Visible = True
    End Sub

    ''' <summary>
    ''' Follows the same steps as Button9_Click with a different ProgID: a late-bound Object, a new
    ''' server instance from CreateObject, then Visible set so it appears.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim objWord
        objWord = CreateObject("Word.Application")
        objWord.Visible = True
    End Sub

    ''' <summary>
    ''' DateString returns the system date as month, day and four-digit year separated by hyphens,
    ''' put after a label word meaning date and an ideographic space. The value is read once on
    ''' entry and is not refreshed while the pointer stays over Label6, unlike the time the timer
    ''' writes into the clock.
    ''' </summary>
    Private Sub Label6_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.MouseEnter
        Label4.Text = "日付　" & DateString()
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub

    ''' <summary>
    ''' Blanks the status line like every other hover pair, so the date only shows while the pointer
    ''' is over the clock.
    ''' </summary>
    Private Sub Label6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.MouseLeave
        Label4.Text = ""
    End Sub
End Class
