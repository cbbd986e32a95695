Option Strict Off
Option Explicit On
Partial Public Class sub1_3_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent builds every menu item, button and picture that the handlers below refer
    ''' to, so it has to run before the form is shown or any event can fire.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()


        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim form As New C1_3_P4
        form.Show()
        Call Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim form As New C1_3_P2
        form.Show()
        Call Me.Close()
    End Sub

    Private Sub sub1_3_1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' The "MAIN INTERFACE" entry only closes this page and does not create another form, unlike
    ''' the other Go to entries.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Call Me.Close()
    End Sub

    ''' <summary>
    ''' Every Go to entry follows the same pattern: it creates a new instance of the target page,
    ''' shows it, then closes this one. Show comes first so the target window is up before this page
    ''' goes away. Because this page was shown modelessly, Close also disposes it, so returning here
    ''' always builds a fresh instance.
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Dim form As New _1_1_Intro
        form.Show()
        Call Me.Close()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Dim form As New _1_2_Definition_of_hands
        form.Show()
        Call Me.Close()
    End Sub

    ''' <summary>
    ''' The "1.3 Hold'em rules" entry opens the chapter's own start form rather than this page, even
    ''' though this page's title is also "1.3 Hold'em rules".
    ''' </summary>
    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Dim form As New _1_3_HoldemRules
        form.Show()
        Call Me.Close()
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Dim form As New C2_1_P1
        form.Show()
        Call Me.Close()
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Dim form As New C2_2_P1
        form.Show()
        Call Me.Close()
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Dim form As New C2_3_P1
        form.Show()
        Call Me.Close()
    End Sub

    Private Sub MenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem38.Click
        Dim form As New C2_4_P1
        form.Show()
        Call Me.Close()
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        Dim form As New C3_1_P1
        form.Show()
        Call Me.Close()
    End Sub

    Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click
        Dim form As New C3_2_P1
        form.Show()
        Call Me.Close()
    End Sub

    Private Sub MenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem34.Click
        Dim form As New C3_3_P1
        form.Show()
        Call Me.Close()
    End Sub

    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        Dim form As New C3_4_P1
        form.Show()
        Call Me.Close()
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        Dim form As New C3_5_P1
        form.Show()
        Call Me.Close()
    End Sub

    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        Dim form As New C3_6_P1
        form.Show()
        Call Me.Close()
    End Sub

    ''' <summary>
    ''' The "4.1 Intro" entry and the "4.2 Flop play" entry (MenuItem25) both open C4_1o2_P1, so
    ''' both land on the same combined page.
    ''' </summary>
    Private Sub MenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem35.Click
        Dim form As New C4_1o2_P1
        form.Show()
        Call Me.Close()
    End Sub

    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem25.Click
        Dim form As New C4_1o2_P1
        form.Show()
        Call Me.Close()
    End Sub

    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        Dim form As New C4_3_P1
        form.Show()
        Call Me.Close()
    End Sub

    Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
        Dim form As New C4_4_P1
        form.Show()
        Call Me.Close()
    End Sub

    Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
        Dim form As New C5_1_P1
        form.Show()
        Call Me.Close()
    End Sub

    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        Dim form As New C5_2_P1
        form.Show()
        Call Me.Close()
    End Sub

    Private Sub MenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem32.Click
        Dim form As New C5_3_P1
        form.Show()
        Call Me.Close()
    End Sub

    ''' <summary>
    ''' The Help window is guarded by the shared flag Module1.help_short. At 0 the window is shown
    ''' and the flag is set to 1. At any other value nothing is shown, and the instance created on
    ''' the line above is simply discarded. This handler never sets the flag back to 0.
    ''' </summary>
    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        Dim form As New help
        If Module1.help_short = 0 Then
            form.Show()
            Module1.help_short = 1
            form.Activate()
        End If
    End Sub

    ''' <summary>
    ''' The Glossary entry uses the same guard with Module1.glossary_short, so at most one glossary
    ''' window is opened while the flag stays at 1.
    ''' </summary>
    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Dim form As New Dictionary
        If Module1.glossary_short = 0 Then
            form.Show()
            form.Activate()
            Module1.glossary_short = 1
        End If
    End Sub

    ''' <summary>
    ''' The SW Info entry uses the same guard with Module1.sw_info_short. Other pages' handlers may
    ''' read and set these module-level flags too, so the limit applies across pages and not just to
    ''' this form.
    ''' </summary>
    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        Dim form As New SW_Info
        If Module1.sw_info_short = 0 Then
            form.Show()
            form.Activate()
            Module1.sw_info_short = 1
        End If
    End Sub

    ''' <summary>
    ''' The "Continue" button is wired through Handles and moves forward to C1_3_P4, closing this
    ''' page after the new one is shown.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim form As New C1_3_P4
        form.Show()
        Call Me.Close()
    End Sub

    ''' <summary>
    ''' The "Back" button moves to C1_3_P2 in the same show-then-close order.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim form As New C1_3_P2
        form.Show()
        Call Me.Close()

    End Sub


    ''' <summary>
    ''' MouseMove fires repeatedly while the pointer moves over the button, so this reassigns the
    ''' same hover look each time: flat style with white text.
    ''' </summary>
    Private Sub Button26_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove
        Button26.FlatStyle = FlatStyle.Flat
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Leaving the button restores Popup style and Silver text, the same values InitializeComponent
    ''' sets, so the button looks as it did at startup.
    ''' </summary>
    Private Sub Button26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button26.MouseLeave
        Button26.FlatStyle = FlatStyle.Popup
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.Silver
    End Sub

    ''' <summary>
    ''' Button1 gets the same hover treatment as Button26, so both navigation buttons behave alike.
    ''' </summary>
    Private Sub Button1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        Button1.FlatStyle = FlatStyle.Flat
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' This restores Button1 to the designer's starting look.
    ''' </summary>
    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.FlatStyle = FlatStyle.Popup
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.Silver
    End Sub


    ''' <summary>
    ''' Under .NET Framework, Process.Start with a URL goes through the shell, which opens the
    ''' address in the default browser. Any exception from starting it is not caught in this
    ''' handler.
    ''' </summary>
    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        System.Diagnostics.Process.Start("http://www.poker-reviews.example/reviews.htm")
    End Sub
End Class
