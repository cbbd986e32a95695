''' <summary>
''' Each handler below that jumps to another page builds a fresh instance of the target form, shows
''' it, and then closes this one. Showing first means a window is already on screen when this page
''' goes away.
''' </summary>
Public Class C1_3_P5


    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim C1_3_P4 As New C1_3_P4
        C1_3_P4.Show()
        Me.Close()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim form As New C2_1_P1
        form.Show()
        Me.Close()

    End Sub

    Private Sub C1_3_P5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Closes this page without opening anything. Unlike the other jump items, it creates no main
    ''' interface form itself, so the reader sees whatever window is still open.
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


    ''' <summary>
    ''' Opens _1_3_HoldemRules, a separate form for the first page of this same chapter, rather than
    ''' reusing the current page.
    ''' </summary>
    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Dim form As New _1_3_HoldemRules
        form.Show()

        Me.Close()
    End Sub


    ''' <summary>
    ''' 2.1 Position opens C2_1_P1, the same page that the Continue button opens.
    ''' </summary>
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
    ''' Both 4.1 Intro and 4.2 Flop play (the next handler) open C4_1o2_P1, so the two items lead to
    ''' the same page.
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
    ''' Unlike the page jumps, this leaves the current page open. A new help form is built on every
    ''' click, but it is shown only while help_short is 0. Example: the first click finds 0, shows
    ''' the form and sets help_short to 1. A second click still builds a form but never shows it,
    ''' and this handler never sets the flag back to 0.
    ''' </summary>
    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        Dim form As System.Windows.Forms.Form
        form = New help
        If help_short = 0 Then
            form.Show()
            help_short = 1
            form.Activate()
        End If
    End Sub

    ''' <summary>
    ''' Same guard as help, using glossary_short: the Dictionary form is shown at most once while
    ''' the flag stays 1. Here the flag is set after Activate, which makes no difference because
    ''' everything runs on the UI thread.
    ''' </summary>
    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Dim form As System.Windows.Forms.Form
        form = New Dictionary
        If glossary_short = 0 Then
            form.Show()
            form.Activate()
            glossary_short = 1
        End If
    End Sub

    ''' <summary>
    ''' Same pattern with sw_info_short: SW_Info is built on every click and shown only when the
    ''' flag is 0, and the flag is then set to 1.
    ''' </summary>
    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        Dim form As System.Windows.Forms.Form
        form = New SW_Info
        If sw_info_short = 0 Then
            form.Show()
            form.Activate()
            sw_info_short = 1
        End If
    End Sub

    ''' <summary>
    ''' Continue moves forward to C2_1_P1. This is the only forward link on the page apart from the
    ''' menu.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim form As New C2_1_P1
        form.Show()

        Me.Close()
    End Sub

    ''' <summary>
    ''' Back returns to C1_3_P4, the previous page of this chapter, again as a new instance.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim form As New C1_3_P4
        form.Show()

        Me.Close()
    End Sub

    ''' <summary>
    ''' MouseMove fires repeatedly while the pointer moves over the button, so these same values are
    ''' set again on every move. The button shows white text on a flat face as a hover effect.
    ''' </summary>
    Private Sub Button26_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove
        Button26.FlatStyle = FlatStyle.Flat
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Restores exactly the Popup style and Silver text set in InitializeComponent, so the button
    ''' looks as it did at startup once the pointer leaves. BackColor is Black in both states.
    ''' </summary>
    Private Sub Button26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button26.MouseLeave
        Button26.FlatStyle = FlatStyle.Popup
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.Silver
    End Sub

    ''' <summary>
    ''' Same hover effect for Back as for Continue. Each button keeps its own pair of handlers, so
    ''' changing one button's look does not affect the other.
    ''' </summary>
    Private Sub Button1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        Button1.FlatStyle = FlatStyle.Flat
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Restores Back to its designer look of Popup style with Silver text.
    ''' </summary>
    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.FlatStyle = FlatStyle.Popup
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.Silver
    End Sub

    ''' <summary>
    ''' On .NET Framework, Process.Start with a URL goes through the shell and opens the page in the
    ''' default browser. The lesson page stays open, and any failure to launch is not caught here.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        System.Diagnostics.Process.Start("http://www.cardroom-guide.example/reviews.htm")
    End Sub
End Class
