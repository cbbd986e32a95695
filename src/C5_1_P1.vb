''' <summary>
''' The handlers here attach through Handles clauses to the WithEvents fields declared in the
''' designer half of this partial class, so renaming a control there breaks the matching clause
''' here. Every navigation handler follows one pattern: construct the target page, show it, then
''' close this form, so only one chapter page stays open at a time.
''' </summary>
Public Class C5_1_P1

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim form As New C5_2_P1
        form.Show()
        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim form As New C4_4_P2
        form.Show()
        Me.Close()
    End Sub

    Private Sub C5_1_P1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' This opens nothing and only closes this page, leaving whichever window lies beneath it.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Me.Close()
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Dim form As New _1_1_Intro
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Dim form As New _1_2_Definition_of_hands
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Dim form As New _1_3_HoldemRules
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Dim form As New C2_1_P1
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Dim form As New C2_2_P1
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Dim form As New C2_3_P1
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem38.Click
        Dim form As New C2_4_P1
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        Dim form As New C3_1_P1
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click
        Dim form As New C3_2_P1
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem34.Click
        Dim form As New C3_3_P1
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        Dim form As New C3_4_P1
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        Dim form As New C3_5_P1
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        Dim form As New C3_6_P1
        form.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Both 4.1 Intro and 4.2 Flop play lead to the same page, C4_1o2_P1, so the two menu entries
    ''' behave identically.
    ''' </summary>
    Private Sub MenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem35.Click
        Dim form As New C4_1o2_P1
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem25.Click
        Dim form As New C4_1o2_P1
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        Dim form As New C4_3_P1
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
        Dim form As New C4_4_P1
        form.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Choosing this page's own chapter builds a fresh C5_1_P1 and closes the current one, so the
    ''' page restarts with new controls rather than staying as it was.
    ''' </summary>
    Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
        Dim form As New C5_1_P1
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        Dim form As New C5_2_P1
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem32.Click
        Dim form As New C5_3_P1
        form.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The help window is shown only while help_short is 0, and setting it to 1 right after Show
    ''' makes a second click do nothing. The flag must return to 0 before Help can open again. The
    ''' glossary and about handlers below use the same guard with their own flags.
    ''' </summary>
    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        Dim form As New help
        If help_short = 0 Then form.Show() : help_short = 1 : form.Activate()
    End Sub

    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Dim form As New Dictionary
        ' Activate runs before the flag is set here, the reverse of the help handler. The order
        ' does not change the result because both steps happen in the same click.
        If glossary_short = 0 Then form.Show() : form.Activate() : glossary_short = 1
    End Sub

    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        Dim form As New SW_Info
        If sw_info_short = 0 Then form.Show() : form.Activate() : sw_info_short = 1
    End Sub

    ''' <summary>
    ''' Continue moves forward to 5.2. The new page is shown before this one closes, so a window
    ''' stays on screen throughout the switch.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click

        Dim form As New C5_2_P1()
        form.Show()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Back opens C4_4_P2 and closes this page, in the same show-then-close order as Continue.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim form As New C4_4_P2()
        form.Show()
        Me.Close()

    End Sub

    ''' <summary>
    ''' MouseMove fires again and again while the pointer is over the button, so these assignments
    ''' repeat on every move. They only switch the button to the flat style with white text for
    ''' hovering.
    ''' </summary>
    Private Sub Button26_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove
        Me.Button26.FlatStyle = FlatStyle.Flat
        Me.Button26.BackColor = Color.Black
        Me.Button26.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' This restores the Popup style and Silver text that the designer sets. If those designer
    ''' values change, these must change with them, or the button will look different after the
    ''' first hover.
    ''' </summary>
    Private Sub Button26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button26.MouseLeave
        Me.Button26.FlatStyle = FlatStyle.Popup
        Me.Button26.BackColor = Color.Black
        Me.Button26.ForeColor = Color.Silver
    End Sub

    Private Sub Button1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        Me.Button1.FlatStyle = FlatStyle.Flat
        Me.Button1.BackColor = Color.Black
        Me.Button1.ForeColor = Color.White
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Me.Button1.FlatStyle = FlatStyle.Popup
        Me.Button1.BackColor = Color.Black
        Me.Button1.ForeColor = Color.Silver
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click

        ' Process.Start with a URL passes it to the shell, which opens it in the default browser.
        ' No result is checked, and a launch failure surfaces as an exception from this handler.
        System.Diagnostics.Process.Start("http://www.poker-reviews.example/reviews.htm")

    End Sub

End Class
