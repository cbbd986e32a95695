Option Strict Off
Option Explicit On 
''' <summary>
''' One lesson page in which every wired handler does one of four things: it swaps this form for
''' another page by opening the target and closing itself, opens a help window guarded by a shared
''' flag, restyles a button on hover, or starts the reviews site in the browser.
''' </summary>
Public Class sub1_1_1

    ''' <summary>
    ''' InitializeComponent creates the controls and menu items and assigns the WithEvents fields,
    ''' which is what attaches the Handles clauses below, so any setup code that touches controls
    ''' must come after this call.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim a As sub1_1_2
        a = New sub1_1_2
        a.Show()
        Me.Close()
    End Sub


    Private Sub sub1_1_1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim a As _1_1_Intro
        a = New _1_1_Intro
        a.Show()
        Me.Close()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim a As sub1_1_2
        a = New sub1_1_2
        a.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' MAIN INTERFACE only closes this page and opens no other form, so what the user sees next is
    ''' whatever other window is still open.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Every chapter jump follows one pattern: build the target page, show it, then close this one.
    ''' Showing first keeps a window on screen during the switch, and Close disposes this modeless
    ''' form because nothing here keeps a reference to it.
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Dim a As _1_1_Intro
        a = New _1_1_Intro
        a.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Dim a As _1_2_Definition_of_hands
        a = New _1_2_Definition_of_hands
        a.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Dim a As _1_3_HoldemRules
        a = New _1_3_HoldemRules
        a.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Dim a As C2_1_P1
        a = New C2_1_P1
        a.Show()
        Me.Close()
    End Sub


    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Dim a As C2_2_P1
        a = New C2_2_P1
        a.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Dim a As C2_3_P1
        a = New C2_3_P1
        a.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem38.Click
        Dim a As C2_4_P1
        a = New C2_4_P1
        a.Show()
        Me.Close()

    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        Dim a As C3_1_P1
        a = New C3_1_P1
        a.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click
        Dim a As C3_2_P1
        a = New C3_2_P1
        a.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem34.Click
        Dim a As C3_3_P1
        a = New C3_3_P1
        a.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        Dim a As C3_4_P1
        a = New C3_4_P1
        a.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        Dim a As C3_5_P1
        a = New C3_5_P1
        a.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        Dim a As C3_6_P1
        a = New C3_6_P1
        a.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The menu entries 4.1 Intro and 4.2 Flop play both open C4_1o2_P1, so the two chapters land
    ''' on the same page.
    ''' </summary>
    Private Sub MenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem35.Click
        Dim a As C4_1o2_P1
        a = New C4_1o2_P1
        a.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' This handler has the same target as MenuItem35, so pointing either chapter at a different
    ''' page means changing this handler too.
    ''' </summary>
    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem25.Click
        Dim a As C4_1o2_P1
        a = New C4_1o2_P1
        a.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        Dim a As C4_3_P1
        a = New C4_3_P1
        a.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
        Dim a As C4_4_P1
        a = New C4_4_P1
        a.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
        Dim a As C5_1_P1
        a = New C5_1_P1
        a.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        Dim a As C5_2_P1
        a = New C5_2_P1
        a.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem32.Click
        Dim a As C5_3_P1
        a = New C5_3_P1
        a.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Help, Glossary and SW Info use a one-window guard: a shared flag at 0 means the window has
    ''' not been opened from here, and showing the window sets the flag to 1.
    ''' </summary>
    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        Dim a As help
        ' The help form is built before the flag test, so a repeat click still constructs an
        ' instance, which is then never shown.
        a = New help()
        ' Nothing in this form sets help_short back to 0, so after the first Show every later
        ' click takes the Exit Sub branch.
        If help_short = 0 Then
            a.Show()
            help_short = 1
            a.Activate()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Dim a As Dictionary
        a = New Dictionary()

        ' This uses the same guard as the help item, with glossary_short. Here Activate runs
        ' before the flag is set, which gives the same result because both steps run in one click.
        If glossary_short = 0 Then
            a.Show()
            a.Activate()
            glossary_short = 1
        Else
            Exit Sub

        End If
    End Sub

    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        Dim a As SW_Info
        a = New SW_Info()

        ' sw_info_short gates the SW Info window in the same way. At 1 the click returns without
        ' showing anything, and the SW_Info instance built above is dropped.
        If sw_info_short = 0 Then
            a.Show()
            a.Activate()
            sw_info_short = 1
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Continue (Button26's caption) opens sub1_1_2 and closes this page, using the same
    ''' show-then-close order as the menu jumps.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim a As sub1_1_2
        a = New sub1_1_2
        a.Show()
        Me.Close()
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim a As _1_1_Intro
        a = New _1_1_Intro
        a.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' MouseMove fires repeatedly while the pointer moves over the button, so these assignments are
    ''' simply repeated with the same values. The flat style and white text give the hover look.
    ''' </summary>
    Private Sub Button26_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove
        Button26.FlatStyle = FlatStyle.Flat
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Leaving restores Popup with Silver text, the same values the designer sets at startup, so
    ''' the button returns exactly to its resting look.
    ''' </summary>
    Private Sub Button26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button26.MouseLeave
        Button26.FlatStyle = FlatStyle.Popup
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.Silver
    End Sub

    ''' <summary>
    ''' Back (Button2's caption) opens _1_1_Intro, the same page as the 1.1 Intro menu entry.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim a As _1_1_Intro
        a = New _1_1_Intro
        a.Show()
        Me.Close()
    End Sub

    Private Sub Button2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Button2.FlatStyle = FlatStyle.Popup
        Button2.BackColor = Color.Black
        Button2.ForeColor = Color.Silver
    End Sub

    ''' <summary>
    ''' This mirrors Button26's hover styling, so both navigation buttons react the same way; keep
    ''' the pair in step if either look changes.
    ''' </summary>
    Private Sub Button2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button2.MouseMove
        Button2.FlatStyle = FlatStyle.Flat
        Button2.BackColor = Color.Black
        Button2.ForeColor = Color.White
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

    End Sub

    Private Sub MenuItem43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' With a URL string, Process.Start hands the address to the shell, which opens it in the
        ' default browser. Any exception it raises is not caught in this handler.
        System.Diagnostics.Process.Start("http://www.cardroom-guide.example/reviews.htm")
    End Sub

End Class
