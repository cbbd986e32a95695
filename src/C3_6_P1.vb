''' <summary>
''' A single page of the tutorial. Every navigation handler creates a new form, shows it, and then
''' closes this page, so only one chapter page is open at a time.
''' </summary>
Public Class C3_6_P1

    ''' <summary>
    ''' The designer builds the buttons, picture and menu in InitializeComponent, and that call must
    ''' run before any handler can use those controls.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim w As New C3_6_P2
        w.Show()
        Me.Close()
    End Sub


    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim w As New C3_5_P1
        w.Show()
        Me.Close()
    End Sub

    Private Sub C3_6_P1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Closes this page without opening another one, so whatever window is still open becomes the
    ''' one the user sees.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The same pattern appears in every menu handler below: create the target page, show it, then
    ''' close this one. Because the order is show first and close second, a window stays on screen
    ''' during the switch.
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Dim w As New _1_1_Intro
        w.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Dim w As New _1_2_Definition_of_hands
        w.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Dim w As New _1_3_HoldemRules
        w.Show()
        Me.Close()
    End Sub


    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Dim w As New C2_1_P1
        w.Show()
        Me.Close()
    End Sub


    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Dim w As New C2_2_P1
        w.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Dim w As New C2_3_P1
        w.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem38.Click
        Dim w As New C2_4_P1
        w.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        Dim w As New C3_1_P1
        w.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click
        Dim w As New C3_2_P1
        w.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem34.Click
        Dim w As New C3_3_P1
        w.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        Dim w As New C3_4_P1
        w.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        Dim w As New C3_5_P1
        w.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens a fresh instance of this same page, which resets it to its designer state.
    ''' </summary>
    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        Dim w As New C3_6_P1
        w.Show()
        Me.Close()
    End Sub


    ''' <summary>
    ''' Both this handler and MenuItem25 (the 4.2 Flop play entry) open C4_1o2_P1, so one form
    ''' serves both chapters.
    ''' </summary>
    Private Sub MenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem35.Click
        Dim w As New C4_1o2_P1
        w.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem25.Click
        Dim w As New C4_1o2_P1
        w.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        Dim w As New C4_3_P1
        w.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
        Dim w As New C4_4_P1
        w.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
        Dim w As New C5_1_P1
        w.Show()
        Me.Close()

    End Sub

    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        Dim w As New C5_2_P1
        w.Show()
        Me.Close()

    End Sub

    Private Sub MenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem32.Click
        Dim w As New C5_3_P1
        w.Show()
        Me.Close()

    End Sub

    ''' <summary>
    ''' A new help form is built on every click but is shown only when help_short is 0. After it is
    ''' shown, the flag is set to 1, so later clicks do nothing while the flag stays at 1.
    ''' </summary>
    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        Dim w As New help
        If help_short = 0 Then
            w.Show()
            help_short = 1
            w.Activate()

        End If


    End Sub

    ''' <summary>
    ''' Uses the same single-instance rule as MenuItem18, guarded by glossary_short. Here Activate
    ''' runs before the flag is set, which makes no difference because nothing happens between the
    ''' two steps.
    ''' </summary>
    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Dim w As New Dictionary
        If glossary_short = 0 Then
            w.Show()
            w.Activate()
            glossary_short = 1

        End If
    End Sub

    ''' <summary>
    ''' Uses the same single-instance rule, guarded by sw_info_short.
    ''' </summary>
    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        Dim w As New SW_Info
        If sw_info_short = 0 Then
            w.Show()
            w.Activate()
            sw_info_short = 1

        End If
    End Sub

    ''' <summary>
    ''' Continue button: moves forward to C3_6_P2.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim w As New C3_6_P2
        w.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Back button: returns to C3_5_P1, the page that the 3.5 Summary menu entry also opens.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim w As New C3_5_P1
        w.Show()
        Me.Close()

    End Sub
    ''' <summary>
    ''' MouseMove fires again and again while the pointer is over the button, so these assignments
    ''' repeat. Setting the same values each time is harmless and keeps the hover look of flat style
    ''' with white text.
    ''' </summary>
    Private Sub Button26_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove
        Button26.FlatStyle = FlatStyle.Flat
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Restores the Popup style and Silver text that the designer sets, so the button looks as it
    ''' did before the hover. If the designer colours change, these values must change with them.
    ''' </summary>
    Private Sub Button26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button26.MouseLeave
        Button26.FlatStyle = FlatStyle.Popup
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.Silver
    End Sub
    ''' <summary>
    ''' Gives the Back button the same hover look as Continue.
    ''' </summary>
    Private Sub Button1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        Button1.FlatStyle = FlatStyle.Flat
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Returns Back to its designer appearance when the pointer leaves the button.
    ''' </summary>
    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.FlatStyle = FlatStyle.Popup
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.Silver
    End Sub

    ''' <summary>
    ''' On .NET Framework, Process.Start passes the address to the shell by default, so the page
    ''' opens in the user's default browser while this tutorial page stays open.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        System.Diagnostics.Process.Start("http://www.pokerreviews.example/reviews.htm")


    End Sub


End Class
