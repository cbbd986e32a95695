Imports System.Drawing
Imports System.ComponentModel
Imports System.Windows.Forms

''' <summary>
''' Displays the second page of the betting chapter and lets the user move anywhere in the tutorial.
''' The Go to menu entries and the Back and Continue buttons all follow one pattern: construct the
''' target page, show it, then close this form. Moving through these paths therefore replaces this
''' page instead of stacking windows. The Help menu entries open side windows without closing this
''' page, and each is guarded by a shared flag. Hover handlers restyle the two buttons, and the
''' Weblinks entry hands a web address to the operating system shell.
''' </summary>
Public Class C2_3_P2

    Public Sub New()
        ' InitializeComponent must follow the base constructor, because assigning the WithEvents
        ' fields there is what attaches every method below that has a Handles clause; none of them
        ' fires until it has run.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New C2_3_P1
        frm.Show()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New C2_4_P1
        frm.Show()
        Me.Close()
    End Sub

    Private Sub C2_3_P2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' This "MAIN INTERFACE" entry only closes this page and opens no other form.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' This and each chapter link after it show the new page before Me.Close runs, so a tutorial
    ''' window is already on screen when this one closes. The local variable goes out of scope at
    ''' once, but the shown form stays open.
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Dim frm As New _1_1_Intro
        frm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Dim frm As New _1_2_Definition_of_hands
        frm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Dim frm As New _1_3_HoldemRules
        frm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Dim frm As New C2_1_P1
        frm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Dim frm As New C2_2_P1
        frm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The "2.3 Betting" entry opens C2_3_P1, the chapter's first page, not this second page, so
    ''' choosing the current chapter from the menu restarts it at page one.
    ''' </summary>
    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Dim frm As New C2_3_P1
        frm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem38.Click
        Dim frm As New C2_4_P1
        frm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        Dim frm As New C3_1_P1
        frm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click
        Dim frm As New C3_2_P1
        frm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem34.Click
        Dim frm As New C3_3_P1
        frm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        Dim frm As New C3_4_P1
        frm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        Dim frm As New C3_5_P1
        frm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        Dim frm As New C3_6_P1
        frm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem35.Click
        Dim frm As New C4_1o2_P1
        frm.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Both "4.1 Intro" (MenuItem35) and "4.2 Flop play" (MenuItem25) open C4_1o2_P1, so the two
    ''' entries land on the same page.
    ''' </summary>
    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem25.Click
        Dim frm As New C4_1o2_P1
        frm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        Dim frm As New C4_3_P1
        frm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
        Dim frm As New C4_4_P1
        frm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
        Dim frm As New C5_1_P1
        frm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        Dim frm As New C5_2_P1
        frm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem32.Click
        Dim frm As New C5_3_P1
        frm.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' help_short, glossary_short and sw_info_short are flags declared outside this class. The
    ''' value 0 lets the window open, and the handler then stores 1, so later clicks on any page
    ''' that checks the same flag do nothing until other code sets it back to 0. The form is
    ''' constructed before the check, so a click while the flag is 1 still builds a window that is
    ''' never shown.
    ''' </summary>
    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        Dim frm As New help
        If help_short = 0 Then
            frm.Show()
            help_short = 1
            frm.Activate()
        End If
    End Sub

    ''' <summary>
    ''' This uses the same guard as Help, with glossary_short; here Activate runs before the flag is
    ''' set, which changes nothing because both happen within one click.
    ''' </summary>
    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Dim frm As New Dictionary
        If glossary_short = 0 Then
            frm.Show()
            frm.Activate()
            glossary_short = 1
        End If
    End Sub

    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        Dim frm As New SW_Info
        If sw_info_short = 0 Then
            frm.Show()
            frm.Activate()
            sw_info_short = 1
        End If
    End Sub

    ''' <summary>
    ''' Continue moves forward to C2_4_P1, the same page the "2.4 Bluffing" menu entry opens.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim frm As New C2_4_P1
        frm.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Back returns to C2_3_P1, the first page of this chapter.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim frm As New C2_3_P1
        frm.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' MouseMove fires repeatedly while the pointer is over the button, so these assignments are
    ''' reapplied on every move; they give Continue a flat, white-on-black look.
    ''' </summary>
    Private Sub Button26_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove
        Button26.FlatStyle = FlatStyle.Flat
        Button26.BackColor = System.Drawing.Color.Black
        Button26.ForeColor = System.Drawing.Color.White

    End Sub

    ''' <summary>
    ''' This restores exactly the designer's starting style (Popup, silver text), so the button
    ''' looks the same after a hover as it did before.
    ''' </summary>
    Private Sub Button26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button26.MouseLeave
        Button26.FlatStyle = FlatStyle.Popup
        Button26.BackColor = System.Drawing.Color.Black
        Button26.ForeColor = System.Drawing.Color.Silver
    End Sub

    ''' <summary>
    ''' Back gets the same hover look as Continue.
    ''' </summary>
    Private Sub Button1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        Button1.FlatStyle = FlatStyle.Flat
        Button1.BackColor = System.Drawing.Color.Black
        Button1.ForeColor = System.Drawing.Color.White
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.FlatStyle = FlatStyle.Popup
        Button1.BackColor = System.Drawing.Color.Black
        Button1.ForeColor = System.Drawing.Color.Silver
    End Sub

    ''' <summary>
    ''' Process.Start with a web address asks the shell to open it in the default browser while this
    ''' page stays open; if the launch fails, the exception surfaces from this handler.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        System.Diagnostics.Process.Start("http://www.poker-reviews.example/reviews.htm")
    End Sub
End Class
