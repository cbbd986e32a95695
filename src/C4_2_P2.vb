''' <summary>
''' Drives one page of a tutorial built from separate forms. Each navigation handler creates the
''' target page, shows it and then closes this one, so only one page form is open at a time.
''' Continue and Back step to the neighbouring pages, and the Go to menu jumps to a page for each
''' section. The Help menu opens help, glossary and info windows alongside the page, each guarded by
''' a flag so it opens only while that flag is 0. The two buttons change style while the mouse is
''' over them and return to their designer look when it leaves.
''' </summary>
Public Class C4_2_P2

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim form1 As New C4_1o2_P1
        form1.Show()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim form1 As New C4_2_P3
        form1.Show()
        Me.Close()
    End Sub

    Private Sub C4_2_P2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Unlike the other Go to items, this handler opens no new form; it only closes this page.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click

        Me.Close()
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        ' Show runs before Close here and in every navigation handler below, so a tutorial window
        ' stays on screen throughout the switch; the same create, show and close steps repeat with
        ' only the target class changing.
        Dim form1 As New _1_1_Intro
        form1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Dim form1 As New _1_2_Definition_of_hands
        form1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Dim form1 As New _1_3_HoldemRules
        form1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Dim form1 As New C2_1_P1
        form1.Show()
        Me.Close()

    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Dim form1 As New C2_2_P1
        form1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Dim form1 As New C2_3_P1
        form1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem38.Click
        Dim form1 As New C2_4_P1
        form1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        Dim form1 As New C3_1_P1
        form1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click
        Dim form1 As New C3_2_P1
        form1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem34.Click
        Dim form1 As New C3_3_P1
        form1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        Dim form1 As New C3_4_P1
        form1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        Dim form1 As New C3_5_P1
        form1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        Dim form1 As New C3_6_P1
        form1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem35.Click
        Dim form1 As New C4_1o2_P1
        form1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem25.Click
        ' The 4.1 and 4.2 items both open C4_1o2_P1, the page that Back also opens, so choosing
        ' 4.2 does not reopen this form.
        Dim form1 As New C4_1o2_P1
        form1.Show()
        Me.Close()

    End Sub

    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        Dim form1 As New C4_3_P1
        form1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
        Dim form1 As New C4_4_P1
        form1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
        Dim form1 As New C5_1_P1
        form1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        Dim form1 As New C5_2_P1
        form1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem32.Click
        Dim form1 As New C5_3_P1
        form1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        Dim myForm2 As New help
        ' help_short works as an open-once flag: at 0 the form is shown and the flag is set to 1,
        ' and while it is not 0 later clicks show nothing.
        If (help_short = 0) Then
            myForm2.Show()
            help_short = 1
            myForm2.Activate()
        End If
    End Sub

    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Dim myform As New Dictionary()
        ' This uses the same guard as Help, keyed on glossary_short. Dictionary here is a class
        ' with Show and Activate, which is how the glossary window is shown, so it cannot be the
        ' generic collection. Activate runs before the flag is set, but nothing between those two
        ' lines reads the flag, so the result is the same as in Help.
        If (glossary_short = 0) Then
            myform.Show()
            myform.Activate()
            glossary_short = 1

        End If
    End Sub

    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        Dim myForm2 As New SW_Info
        ' sw_info_short guards the info window in the same way, so repeated clicks while it is 1
        ' leave the existing window alone.
        If (sw_info_short = 0) Then
            myForm2.Show()
            myForm2.Activate()
            sw_info_short = 1
        End If
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        ' Continue moves forward to C4_2_P3 and closes this page.
        Dim form1 As New C4_2_P3
        form1.Show()
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Back returns to C4_1o2_P1, the same target as the 4.1 menu item.
        Dim form1 As New C4_1o2_P1
        form1.Show()
        Me.Close()
    End Sub


    Private Sub Button26_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove
        ' MouseMove fires again and again while the pointer moves over the button, so these
        ' assignments repeat many times, but they always leave it Flat with white text on black.
        Me.Button26.FlatStyle = Windows.Forms.FlatStyle.Flat
        Me.Button26.BackColor = Color.Black
        Me.Button26.ForeColor = Color.White
    End Sub

    Private Sub Button26_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.MouseLeave
        ' Restores the Popup style and silver text that InitializeComponent sets, undoing the
        ' hover look when the pointer leaves.
        Me.Button26.FlatStyle = Windows.Forms.FlatStyle.Popup
        Me.Button26.BackColor = Color.Black
        Me.Button26.ForeColor = Color.Silver
    End Sub

    Private Sub Button1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        ' Button1 gets the same hover treatment as Continue, so the two buttons look alike on
        ' hover.
        Me.Button1.FlatStyle = Windows.Forms.FlatStyle.Flat
        Me.Button1.BackColor = Color.Black
        Me.Button1.ForeColor = Color.White
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        ' Brings Back to its designer style, matching the Continue button's leave handler.
        Me.Button1.FlatStyle = Windows.Forms.FlatStyle.Popup
        Me.Button1.BackColor = Color.Black
        Me.Button1.ForeColor = Color.Silver
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Process.Start passes the address to the shell, which opens it in the system's default
        ' browser while this page stays open.
        System.Diagnostics.Process.Start("http://www.pokerreviews.example/reviews.htm")
    End Sub
End Class
