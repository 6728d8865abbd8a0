' A launcher window: each of the numbered link labels opens one fixed web address when clicked,
' and a text box with a button opens whatever address the user types. Main creates the window on a
' single-threaded apartment thread and runs its message loop until the window closes. Every link
' label and the button also has a MouseEnter and MouseLeave pair that share Label4 as a status
' line. Entering writes a hint and leaving blanks it, so the line shows the hint of the control
' most recently entered. Each address is written twice, once in the click handler and again inside
' the matching hint text, so the two must be edited together to stay in step.
Partial Public Class Form1

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment for COM-backed features such as the
    ''' clipboard, drag and drop and the common dialogs. Main is the entry point, so the attribute
    ''' has to stay on this method.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        ' Application.Run shows the new form and then blocks, pumping window messages, until that
        ' form is closed; the program ends when Run returns.
        System.Windows.Forms.Application.Run(New Form1)
    End Sub

    ''' <summary>
    ''' Controls are created by InitializeComponent, so any code that reads TextBox1, Label4 or a
    ''' link label must be placed after that call. Before the call those fields are still Nothing.
    ''' </summary>
    Public Sub New()
        ' Initializes the Form base class before any controls are added to it.
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '初期化は InitializeComponent() 呼び出しの後で行います。

    End Sub

    ''' <summary>
    ''' Handlers that use Handles clauses are attached when their WithEvents control fields are
    ''' assigned, so no AddHandler call is needed. Process.Start is given a bare web address and
    ''' relies on shell execution to open it in the system's default browser. The call returns
    ''' without waiting for the browser, and nothing here catches an exception it raises.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.yahoo.co.jp/")

    End Sub

    ''' <summary>
    ''' Same pattern as LinkLabel1; this address must match the text written by
    ''' LinkLabel2_MouseEnter.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("http://www.google.co.jp/")
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        System.Diagnostics.Process.Start("http://www.goo.ne.jp/")
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        ' The link label number is the only thing tying this handler, its hover pair and its
        ' control together; renaming the control means updating all three Handles clauses.
        System.Diagnostics.Process.Start("http://www.excite.co.jp/")
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        System.Diagnostics.Process.Start("http://www.fresheye.com/")
    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        System.Diagnostics.Process.Start("http://www.infoseek.co.jp/")
    End Sub

    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        ' Opens the address as a new browser request each time, so repeated clicks open repeated
        ' pages or tabs as the browser decides.
        System.Diagnostics.Process.Start("http://www.naver.co.jp/")
    End Sub

    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        ' Links 8 to 10 form a group whose hover handlers appear later in the file than those of
        ' links 11 to 20; placement has no effect on behaviour.
        System.Diagnostics.Process.Start("http://auctions.yahoo.co.jp/")
    End Sub

    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        System.Diagnostics.Process.Start("http://www.bidders.co.jp/")
    End Sub

    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        ' This target carries a path after the host, and LinkLabel10_MouseEnter repeats the full
        ' path in its hint.
        System.Diagnostics.Process.Start("http://www.rakuten.co.jp/auction/")
    End Sub

    Private Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        System.Diagnostics.Process.Start("http://www.biglobe.ne.jp/")
    End Sub

    Private Sub LinkLabel12_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        ' Plain fixed-target handler; the sender and event arguments are not used, so the clicked
        ' link area inside the label does not change the destination.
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
        ' As with every link here, the destination is hard-coded; nothing reads it from the
        ' label's own text or link data.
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
        ' Same one-line pattern; changing the destination also means changing the matching hint in
        ' LinkLabel21_MouseEnter.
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

    Private Sub LinkLabel25_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel25.LinkClicked
        ' This address has no trailing slash, and its hint in LinkLabel25_MouseEnter leaves it out
        ' too, so the Japanese notice follows the host name directly.
        System.Diagnostics.Process.Start("http://ame.x0.com")
    End Sub

    Private Sub LinkLabel26_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel26.LinkClicked
        System.Diagnostics.Process.Start("http://www.reuters.co.jp/")
    End Sub

    Private Sub LinkLabel27_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel27.LinkClicked
        System.Diagnostics.Process.Start("http://www.asahi.com/")
    End Sub

    Private Sub LinkLabel28_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel28.LinkClicked
        ' Fixed-target handler of the same form as the ones above.
        System.Diagnostics.Process.Start("http://www.kyodo.co.jp/")
    End Sub

    Private Sub LinkLabel29_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel29.LinkClicked
        System.Diagnostics.Process.Start("http://www.forest.impress.co.jp/")

    End Sub

    Private Sub LinkLabel30_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel30.LinkClicked
        ' Its hover pair is LinkLabel30_MouseEnter and LinkLabel30_MouseLeave, found near the end
        ' of the file.
        System.Diagnostics.Process.Start("http://www.vector.co.jp/")
    End Sub

    ''' <summary>
    ''' LinkLabel32 is handled before LinkLabel31 in this file; Handles binds by control name, so
    ''' the order of declaration does not matter.
    ''' </summary>
    Private Sub LinkLabel32_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel32.LinkClicked
        System.Diagnostics.Process.Start("http://www.oricon.co.jp/")
    End Sub

    Private Sub LinkLabel31_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel31.LinkClicked
        System.Diagnostics.Process.Start("http://www.ongakudb.com/")
    End Sub

    Private Sub LinkLabel33_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel33.LinkClicked
        ' Last of the plain site links; LinkLabel34 below differs only in what its hover hint
        ' shows.
        System.Diagnostics.Process.Start("http://www.rittor-music.co.jp/")
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LinkLabel34_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel34.LinkClicked
        ' The hint for this link describes what it offers instead of showing the address, so this
        ' address appears only here.
        System.Diagnostics.Process.Start("http://www.support.example/")
    End Sub

    ''' <summary>
    ''' Reads the text box at click time, adds a scheme when none is present, and hands the result
    ''' to the shell to open.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The text is used exactly as typed, with no trimming. A leading space therefore fails the
        ' scheme pattern, and the address gets the prefix in front of the space.
        Dim adress As String = TextBox1.Text
        ' Label5 shows http:// before the box; an address that already has its own scheme keeps it.
        If Not System.Text.RegularExpressions.Regex.IsMatch(adress, "^[A-Za-z][A-Za-z0-9+.-]*://") Then adress = "http://" + adress
        System.Diagnostics.Process.Start(adress)
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' MouseEnter writes the target address followed by a Japanese notice into Label4, the one
    ''' status line shared by every hover handler in the form.
    ''' </summary>
    Private Sub LinkLabel1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel1.MouseEnter
        Label4.Text = "http://www.yahoo.co.jp/にジャンプします。"
    End Sub

    ''' <summary>
    ''' Blanks Label4 whichever control last wrote it, leaving the status line empty until the
    ''' pointer enters another control.
    ''' </summary>
    Private Sub LinkLabel1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel1.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel2.MouseEnter
        ' Hint text for LinkLabel2; the address part must match the string in
        ' LinkLabel2_LinkClicked.
        Label4.Text = "http://www.google.co.jp/にジャンプします。"
    End Sub

    Private Sub LinkLabel2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel2.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel3.MouseEnter
        ' Same enter-writes, leave-clears pattern as LinkLabel1.
        Label4.Text = "http://www.goo.ne.jp/にジャンプします。"
    End Sub

    Private Sub LinkLabel3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel3.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel4.MouseEnter
        ' Hint for LinkLabel4; only Label4.Text changes, so the label's own appearance is left to
        ' the control.
        Label4.Text = "http://www.excite.co.jp/にジャンプします。"
    End Sub

    Private Sub LinkLabel4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel4.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel5.MouseEnter
        Label4.Text = "http://www.fresheye.com/にジャンプします。"
    End Sub

    Private Sub LinkLabel5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel5.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel6.MouseEnter
        ' Hint for LinkLabel6, built by putting the address before the fixed notice.
        Label4.Text = "http://www.infoseek.co.jp/にジャンプします。"
    End Sub

    Private Sub LinkLabel6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel6.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel7.MouseEnter
        ' Hint for LinkLabel7; the next pair in the file jumps to LinkLabel11 because links 8 to
        ' 10 are handled further down.
        Label4.Text = "http://www.naver.co.jp/にジャンプします。"
    End Sub

    Private Sub LinkLabel7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel7.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel11_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel11.MouseEnter
        ' Start of the block for links 11 to 20, one enter and one leave handler for each link.
        Label4.Text = "http://www.biglobe.ne.jp/にジャンプします。"
    End Sub

    Private Sub LinkLabel11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel11.MouseLeave
        Label4.Text = ""

    End Sub

    Private Sub LinkLabel12_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel12.MouseEnter
        ' Address shown here must match the one opened by LinkLabel12_LinkClicked.
        Label4.Text = "http://www.nifty.com/にジャンプします。"

    End Sub

    Private Sub LinkLabel12_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel12.MouseLeave
        Label4.Text = ""

    End Sub

    Private Sub LinkLabel13_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel13.MouseEnter
        Label4.Text = "http://www.jp.aol.com/にジャンプします。"

    End Sub

    Private Sub LinkLabel13_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel13.MouseLeave
        Label4.Text = ""

    End Sub

    Private Sub LinkLabel14_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel14.MouseEnter
        ' Hint for LinkLabel14, written the same way as the others in this block.
        Label4.Text = "http://www.iij.ad.jp/にジャンプします。"

    End Sub

    Private Sub LinkLabel14_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel14.MouseLeave
        Label4.Text = ""

    End Sub

    Private Sub LinkLabel15_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel15.MouseEnter
        ' Hint for LinkLabel15; the leave handler that follows clears it again.
        Label4.Text = "http://www.ocn.ne.jp/にジャンプします。"
    End Sub

    Private Sub LinkLabel15_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel15.MouseLeave
        Label4.Text = ""

    End Sub

    Private Sub LinkLabel16_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel16.MouseEnter
        Label4.Text = "http://www.so-net.ne.jp/にジャンプします。"

    End Sub

    Private Sub LinkLabel16_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel16.MouseLeave
        Label4.Text = ""

    End Sub

    Private Sub LinkLabel17_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel17.MouseEnter
        ' Hint for LinkLabel17; the address is a literal copy of the click target, not read from
        ' it.
        Label4.Text = "http://www.odn.ne.jp/にジャンプします。"
    End Sub

    Private Sub LinkLabel17_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel17.MouseLeave
        Label4.Text = ""

    End Sub

    Private Sub LinkLabel18_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel18.MouseEnter
        Label4.Text = "http://www.asahi-net.or.jp/にジャンプします。"
    End Sub

    Private Sub LinkLabel18_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel18.MouseLeave
        Label4.Text = ""

    End Sub

    Private Sub LinkLabel19_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel19.MouseEnter
        ' Hint for LinkLabel19 in the same form.
        Label4.Text = "http://www.dion.ne.jp/にジャンプします。"

    End Sub

    Private Sub LinkLabel19_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel19.MouseLeave
        Label4.Text = ""

    End Sub

    Private Sub LinkLabel20_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel20.MouseEnter
        ' Last handler of the 11 to 20 block; the file then returns to links 8 to 10.
        Label4.Text = "http://www.wakwak.com/にジャンプします。"

    End Sub

    Private Sub LinkLabel20_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel20.MouseLeave
        Label4.Text = ""

    End Sub

    Private Sub LinkLabel8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel8.MouseEnter
        ' Hint for LinkLabel8, the first of the group whose click handlers sit between links 7 and
        ' 11.
        Label4.Text = "http://auctions.yahoo.co.jp/にジャンプします。"

    End Sub

    Private Sub LinkLabel8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel8.MouseLeave
        Label4.Text = ""

    End Sub

    Private Sub LinkLabel9_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel9.MouseEnter
        Label4.Text = "http://www.bidders.co.jp/にジャンプします。"

    End Sub

    Private Sub LinkLabel9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel9.MouseLeave
        Label4.Text = ""

    End Sub

    Private Sub LinkLabel10_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel10.MouseEnter
        ' Shows the full path, matching the target that LinkLabel10_LinkClicked opens.
        Label4.Text = "http://www.rakuten.co.jp/auction/にジャンプします。"
    End Sub

    Private Sub LinkLabel10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel10.MouseLeave
        Label4.Text = ""

    End Sub

    Private Sub LinkLabel32_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel32.MouseEnter
        ' Hover pairs for 32, 31 and 33 sit before those for 21 to 30; each still binds only to
        ' its named control.
        Label4.Text = "http://www.oricon.co.jp/にジャンプします。"

    End Sub

    Private Sub LinkLabel32_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel32.MouseLeave
        Label4.Text = ""

    End Sub

    Private Sub LinkLabel31_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel31.MouseEnter
        ' Hint for LinkLabel31.
        Label4.Text = "http://www.ongakudb.com/にジャンプします。"

    End Sub

    Private Sub LinkLabel31_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel31.MouseLeave
        Label4.Text = ""

    End Sub

    Private Sub LinkLabel33_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel33.MouseEnter
        ' Hint for LinkLabel33.
        Label4.Text = "http://www.rittor-music.co.jp/にジャンプします。"

    End Sub

    Private Sub LinkLabel33_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel33.MouseLeave
        Label4.Text = ""

    End Sub

    Private Sub LinkLabel21_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel21.MouseEnter
        ' Hint for LinkLabel21, starting the run of links 21 to 30.
        Label4.Text = "http://www.2ch.net/にジャンプします。"

    End Sub

    Private Sub LinkLabel21_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel21.MouseLeave
        Label4.Text = ""

    End Sub

    Private Sub LinkLabel22_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel22.MouseEnter
        ' Hint for LinkLabel22 in the shared format.
        Label4.Text = "http://www.megabbs.com/にジャンプします。"

    End Sub

    Private Sub LinkLabel22_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel22.MouseLeave
        Label4.Text = ""

    End Sub

    Private Sub LinkLabel23_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel23.MouseEnter
        ' Hint for LinkLabel23.
        Label4.Text = "http://www.1ch.tv/にジャンプします。"

    End Sub

    Private Sub LinkLabel23_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel23.MouseLeave
        Label4.Text = ""

    End Sub

    Private Sub LinkLabel24_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel24.MouseEnter
        ' Hint for LinkLabel24.
        Label4.Text = "http://www.amezor.to/にジャンプします。"

    End Sub

    Private Sub LinkLabel24_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel24.MouseLeave
        Label4.Text = ""
    End Sub

    Private Sub LinkLabel25_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel25.MouseEnter
        ' No slash separates the host from the notice here, matching the address opened by
        ' LinkLabel25_LinkClicked.
        Label4.Text = "http://ame.x0.comにジャンプします。"

    End Sub

    Private Sub LinkLabel25_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel25.MouseLeave
        Label4.Text = ""

    End Sub

    Private Sub LinkLabel26_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel26.MouseEnter
        ' Hint for LinkLabel26.
        Label4.Text = "http://www.reuters.co.jp/にジャンプします。"

    End Sub

    Private Sub LinkLabel26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel26.MouseLeave
        Label4.Text = ""

    End Sub

    Private Sub LinkLabel27_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel27.MouseEnter
        ' Hint for LinkLabel27; every hint in this file is a fixed literal, never computed.
        Label4.Text = "http://www.asahi.com/にジャンプします。"

    End Sub

    Private Sub LinkLabel27_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel27.MouseLeave
        Label4.Text = ""

    End Sub

    Private Sub LinkLabel28_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel28.MouseEnter
        ' Hint for LinkLabel28.
        Label4.Text = "http://www.kyodo.co.jp/にジャンプします。"

    End Sub

    Private Sub LinkLabel28_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel28.MouseLeave
        Label4.Text = ""

    End Sub

    Private Sub LinkLabel29_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel29.MouseEnter
        ' Hint for LinkLabel29.
        Label4.Text = "http://www.forest.impress.co.jp/にジャンプします。"

    End Sub

    Private Sub LinkLabel29_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel29.MouseLeave
        Label4.Text = ""

    End Sub

    Private Sub LinkLabel30_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel30.MouseEnter
        ' Hint for LinkLabel30, the last plain address hint.
        Label4.Text = "http://www.vector.co.jp/にジャンプします。"

    End Sub

    Private Sub LinkLabel30_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel30.MouseLeave
        Label4.Text = ""

    End Sub

    Private Sub LinkLabel34_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel34.MouseEnter
        ' Unlike the other hints, this text carries no address, so Label4 describes the link
        ' instead of showing where it goes.
        Label4.Text = "Handy LINK　の最新版を入手することができます。"

    End Sub

    Private Sub LinkLabel34_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel34.MouseLeave
        ' Clears the descriptive hint the same way the address hints are cleared.
        Label4.Text = ""

    End Sub

    Private Sub Button1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        ' Shows fixed text describing the direct-address box; it does not show what TextBox1
        ' currently holds, so no prefix or typed address appears here.
        Label4.Text = "URLダイレクトBOXに入力したURLにジャンプします。"
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        ' Blanks the status line when the pointer leaves the button, ending the last hover pair in
        ' the form.
        Label4.Text = ""
    End Sub

End Class
