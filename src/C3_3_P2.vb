''' <summary>
''' Handles one page of the straight-draws lesson. The Back and Continue buttons and most Go to menu
''' entries each build the target page form, show it, and then close this one, so this page is
''' replaced rather than stacked. Help, Glossary and SW Info instead open side windows and leave
''' this page open. Each of those is guarded by a shared flag that must be 0 for the window to open
''' and is set to 1 once it does. Mouse handlers on the two buttons swap their style and text colour
''' for a hover effect, and the Weblinks entry hands a web address to the shell.
''' </summary>
Public Class C3_3_P2


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New C3_3_P3
        frm.Show()
        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New C3_3_P1
        frm.Show()
        Me.Close()
    End Sub

    Private Sub C3_3_P2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Unlike the other Go to entries, this one creates no form and only closes this page.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The chapter entries below all follow the same pattern: a fresh form instance is built each
    ''' time, and it is shown before this page closes.
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Dim frm As New _1_1_Intro
        frm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Dim frm As New _1_2_Definition_of_hands
        frm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Dim frm As New _1_3_HoldemRules
        frm.Show()
        Me.Close()
    End Sub
    Private Sub MenuItem10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Dim frm As New C2_1_P1
        frm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Dim frm As New C2_2_P1
        frm.Show()
        Me.Close()

    End Sub
    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Dim frm As New C2_3_P1
        frm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem38_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem38.Click
        Dim frm As New C2_4_P1
        frm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        Dim frm As New C3_1_P1
        frm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem33_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem33.Click
        Dim frm As New C3_2_P1
        frm.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The 3.3 entry goes to the first page of this same section, which is also where the Back
    ''' button leads.
    ''' </summary>
    Private Sub MenuItem34_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem34.Click
        Dim frm As New C3_3_P1
        frm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        Dim frm As New C3_4_P1
        frm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        Dim frm As New C3_5_P1
        frm.Show()
        Me.Close()

    End Sub

    Private Sub MenuItem24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        Dim frm As New C3_6_P1
        frm.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The 4.1 Intro entry and the 4.2 Flop play entry (MenuItem25) both open the same C4_1o2_P1
    ''' form.
    ''' </summary>
    Private Sub MenuItem35_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem35.Click
        Dim frm As New C4_1o2_P1
        frm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem25.Click
        Dim frm As New C4_1o2_P1
        frm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem26_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        Dim frm As New C4_3_P1
        frm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem27_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
        Dim frm As New C4_4_P1
        frm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem30_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
        Dim frm As New C5_1_P1
        frm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem31_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        Dim frm As New C5_2_P1
        frm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem32.Click
        Dim frm As New C5_3_P1
        frm.Show()
        Me.Close()

    End Sub

    ''' <summary>
    ''' The help window opens only while help_short is 0. Setting the flag to 1 makes later clicks
    ''' show nothing, so no second copy opens unless other code puts the flag back to 0.
    ''' </summary>
    Private Sub MenuItem18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        Dim frm As New help
        If help_short = 0 Then
            frm.Show()
            help_short = 1
            frm.Activate()
        End If


    End Sub

    ''' <summary>
    ''' Dictionary here is the glossary window, since it is shown and activated like a form. It uses
    ''' the same one-copy guard as Help, with glossary_short as the flag.
    ''' </summary>
    Private Sub MenuItem19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Dim frm As New Dictionary
        If glossary_short = 0 Then
            frm.Show()
            frm.Activate()
            glossary_short = 1
        End If

    End Sub

    ''' <summary>
    ''' Same one-copy guard for the program info window, using sw_info_short.
    ''' </summary>
    Private Sub MenuItem42_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        Dim frm As New SW_Info
        If sw_info_short = 0 Then
            frm.Show()
            frm.Activate()
            sw_info_short = 1
        End If
    End Sub

    ''' <summary>
    ''' Continue advances to page 3 of section 3.3, the page after this one.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim frm As New C3_3_P3
        frm.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Back returns to page 1 of section 3.3.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim frm As New C3_3_P1
        frm.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' MouseMove fires repeatedly while the pointer is over the button, so these assignments run on
    ''' every move. The flat style and white text mark the hover state.
    ''' </summary>
    Private Sub Button26_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove
        Button26.FlatStyle = FlatStyle.Flat
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.White

    End Sub

    ''' <summary>
    ''' Restores the look set in the designer: the Popup style with silver text.
    ''' Without this handler, the button would keep its hover style after the pointer leaves.
    ''' </summary>
    Private Sub Button26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button26.MouseLeave
        Button26.FlatStyle = FlatStyle.Popup
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.Silver
    End Sub

    ''' <summary>
    ''' Same hover pair as the Continue button, applied to Back: Flat with white text while hovered,
    ''' and Popup with silver text when the pointer leaves.
    ''' </summary>
    Private Sub Button1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        Button1.FlatStyle = FlatStyle.Flat
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.White
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.FlatStyle = FlatStyle.Popup
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.Silver

    End Sub

    ''' <summary>
    ''' Passing a web address to Process.Start lets the Windows shell open it in the default browser
    ''' instead of running a program.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        System.Diagnostics.Process.Start("http://www.pokerreviews.example/reviews.htm")
    End Sub
End Class
