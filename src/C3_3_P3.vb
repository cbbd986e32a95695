''' <summary>
''' One page of the straight-draws lesson; every handler that leaves the page builds a fresh form
''' instance, shows it, then closes this one, so no page object is reused or kept between visits.
''' </summary>
Public Class C3_3_P3

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim chapter_3_3_p4 As New C3_3_P4
        chapter_3_3_p4.Show()
        Me.Close()


    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim chapter_3_3_p2 As New C3_3_P2
        chapter_3_3_p2.Show()
        Me.Close()
    End Sub

    Private Sub C3_3_P3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Closes the page without opening another one, so the user lands on whichever window is still
    ''' open beneath it; this is the only navigation handler here that creates no form.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Each chapter item follows the same order: construct the target page, Show it, then Close
    ''' this form, so the next page is already on screen when this one goes away and the user never
    ''' sees a gap between pages.
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Dim sub_1_1 As New _1_1_Intro
        sub_1_1.Show()
        Me.Close()

    End Sub
    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Dim sub_1_2 As New _1_2_Definition_of_hands
        sub_1_2.Show()
        Me.Close()
    End Sub
    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Dim sub_1_3 As New _1_3_HoldemRules
        sub_1_3.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Dim sub_2_1 As New C2_1_P1
        sub_2_1.Show()
        Me.Close()
    End Sub
    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Dim chapter_2_2 As New C2_2_P1
        chapter_2_2.Show()
        Me.Close()
    End Sub
    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Dim chapter_2_3 As New C2_3_P1
        chapter_2_3.Show()
        Me.Close()
    End Sub
    Private Sub MenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem38.Click
        Dim chapter_2_4 As New C2_4_P1
        chapter_2_4.Show()
        Me.Close()
    End Sub
    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        Dim chapter_3_1 As New C3_1_P1
        chapter_3_1.Show()
        Me.Close()
    End Sub
    Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click
        Dim chapter_3_2 As New C3_2_P1
        chapter_3_2.Show()
        Me.Close()
    End Sub
    Private Sub MenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem34.Click
        Dim chapter_3_3 As New C3_3_P1
        chapter_3_3.Show()
        Me.Close()
    End Sub
    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        Dim chapter_3_4 As New C3_4_P1
        chapter_3_4.Show()
        Me.Close()
    End Sub
    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        Dim chapter_3_5 As New C3_5_P1
        chapter_3_5.Show()
        Me.Close()
    End Sub
    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        Dim chapter_3_6 As New C3_6_P1
        chapter_3_6.Show()
        Me.Close()
    End Sub
    ''' <summary>
    ''' The 4.1 item and the 4.2 item below both open C4_1o2_P1, so changing that target affects two
    ''' menu entries.
    ''' </summary>
    Private Sub MenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem35.Click
        Dim chapter_4_1 As New C4_1o2_P1
        chapter_4_1.Show()
        Me.Close()
    End Sub
    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem25.Click
        Dim chapter_4_2 As New C4_1o2_P1
        chapter_4_2.Show()
        Me.Close()
    End Sub
    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        Dim chapter_4_3 As New C4_3_P1
        chapter_4_3.Show()
        Me.Close()

    End Sub
    Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
        Dim chapter_4_4 As New C4_4_P1
        chapter_4_4.Show()
        Me.Close()
    End Sub
    Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
        Dim chapter_5_1 As New C5_1_P1
        chapter_5_1.Show()
        Me.Close()
    End Sub
    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        Dim chapter_5_2 As New C5_2_P1
        chapter_5_2.Show()
        Me.Close()
    End Sub
    Private Sub MenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem32.Click
        Dim chapter_5_3 As New C5_3_P1
        chapter_5_3.Show()
        Me.Close()
    End Sub
    ''' <summary>
    ''' help_short is a shared flag: at 0 the help window is shown and the flag becomes 1, after
    ''' which further clicks still construct a help form but never show it, keeping at most one help
    ''' window opened through this menu.
    ''' </summary>
    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click

        Dim helpscreen As New help

        If help_short = 0 Then
            helpscreen.Show()
            help_short = 1

            ' Activate runs after the flag is set; it only brings the just-shown window to the
            ' front and does not affect the guard.
            helpscreen.Activate()

        End If

    End Sub
    ''' <summary>
    ''' Same one-shot guard as the help item, using glossary_short and the Dictionary form; here
    ''' Activate comes before the flag is set.
    ''' </summary>
    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Dim glossaryscreen As New Dictionary

        If glossary_short = 0 Then
            glossaryscreen.Show()
            glossaryscreen.Activate()
            glossary_short = 1

        End If
    End Sub
    ''' <summary>
    ''' Same guard again, with sw_info_short and the SW_Info form.
    ''' </summary>
    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        Dim SW_screen As New SW_Info

        If sw_info_short = 0 Then
            SW_screen.Show()
            SW_screen.Activate()

            sw_info_short = 1
        End If
    End Sub

    ''' <summary>
    ''' Continue moves forward to page 4 of lesson 3.3 and Back below returns to page 2; both use
    ''' the same show-then-close order as the menu handlers.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim chapter_3_3_p4 As New C3_3_P4
        chapter_3_3_p4.Show()
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim chapter_3_3_p2 As New C3_3_P2
        chapter_3_3_p2.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' MouseMove fires repeatedly while the pointer moves over the button, so these assignments run
    ''' many times; they switch to a flat style with white text as the hover look, while the
    ''' background stays black.
    ''' </summary>
    Private Sub Button26_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove
        Button26.FlatStyle = FlatStyle.Flat
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Restores exactly the Popup style and Silver text set in the designer, so the hover and rest
    ''' states must be kept in step with those defaults if either is changed.
    ''' </summary>
    Private Sub Button26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button26.MouseLeave
        Button26.FlatStyle = FlatStyle.Popup
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.Silver
    End Sub

    ''' <summary>
    ''' Same hover pair as the Continue button, applied to the Back button.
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
    ''' Process.Start with a web address hands it to the shell, which opens it in the default
    ''' browser; this form stays open because nothing here closes it.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        System.Diagnostics.Process.Start("http://www.poker-reviews.example/reviews.htm")
    End Sub
End Class
