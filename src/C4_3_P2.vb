''' <summary>
''' Page two of the 4.3 turn-play lesson. Each navigation handler builds a fresh instance of the
''' target page, shows it and closes this one, so no page object is reused and nothing on a page
''' survives moving away and back.
''' </summary>
Public Class C4_3_P2

    ''' <summary>
    ''' The WithEvents fields are assigned inside InitializeComponent, so the Handles clauses below
    ''' are wired up only once that call has run. Controls and menu items are not usable before
    ''' then.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim C4_3_P3 As New C4_3_P3
        C4_3_P3.Show()
        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim C4_3_P1 As New C4_3_P1
        C4_3_P1.Show()
        Me.Close()
    End Sub

    Private Sub C4_3_P2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' MAIN INTERFACE only closes this page. No other form is opened from this handler.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The chapter jumps all follow the same order: create the page, Show it, then Close this form.
    ''' Showing first means a lesson window is already on screen when this one goes away.
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Dim _1_1_Intro As New _1_1_Intro
        _1_1_Intro.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Dim _1_2_Definition_of_hands As New _1_2_Definition_of_hands
        _1_2_Definition_of_hands.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Dim _1_3_HoldemRules As New _1_3_HoldemRules()
        _1_3_HoldemRules.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Dim C2_1_P1 As New C2_1_P1
        C2_1_P1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Dim C2_2_P1 As New C2_2_P1
        C2_2_P1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Dim C2_3_P1 As New C2_3_P1
        C2_3_P1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem38.Click
        Dim C2_4_P1 As New C2_4_P1
        C2_4_P1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        Dim C3_1_P1 As New C3_1_P1
        C3_1_P1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click
        Dim C3_2_P1 As New C3_2_P1
        C3_2_P1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem34.Click
        Dim C3_3_P1 As New C3_3_P1
        C3_3_P1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        Dim C3_4_P1 As New C3_4_P1
        C3_4_P1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        Dim C3_5_P1 As New C3_5_P1
        C3_5_P1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        Dim C3_6_P1 As New C3_6_P1
        C3_6_P1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem35.Click
        Dim C4_1o2_P1 As New C4_1o2_P1
        C4_1o2_P1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem25.Click
        Dim C4_1o2_P1 As New C4_1o2_P1
        C4_1o2_P1.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The 4.3 entry goes to C4_3_P1, the first page of this chapter, rather than reopening this
    ''' page.
    ''' </summary>
    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        Dim C4_3_P1 As New C4_3_P1
        C4_3_P1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
        Dim C4_4_P1 As New C4_4_P1
        C4_4_P1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
        Dim C5_1_P1 As New C5_1_P1
        C5_1_P1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        Dim C5_2_P1 As New C5_2_P1
        C5_2_P1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem32.Click
        Dim C5_3_P1 As New C5_3_P1
        C5_3_P1.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The help window opens only while the shared flag help_short is 0. Setting it to 1 straight
    ''' after Show stops later clicks from opening a second copy until something sets it back to 0.
    ''' </summary>
    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        Dim _help As New help
        If help_short = 0 Then
            _help.Show()
            help_short = 1
            _help.Activate()
        End If
    End Sub

    ''' <summary>
    ''' Follows the same show-once rule as help, with glossary_short as its flag. Here Activate runs
    ''' before the flag is set, but the order has no effect because the flag is only read before
    ''' Show.
    ''' </summary>
    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Dim _dictionary As New Dictionary
        If glossary_short = 0 Then
            _dictionary.Show()
            _dictionary.Activate()
            glossary_short = 1
        End If
    End Sub

    ''' <summary>
    ''' Follows the same show-once rule, keyed on sw_info_short, for the SW Info window.
    ''' </summary>
    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        Dim _sw_info As New SW_Info
        If sw_info_short = 0 Then
            _sw_info.Show()
            _sw_info.Activate()
            sw_info_short = 1
        End If
    End Sub


    ''' <summary>
    ''' Continue moves forward to page three of 4.3.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim C4_3_P3 As New C4_3_P3
        C4_3_P3.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Back returns to page one of 4.3.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim C4_3_P1 As New C4_3_P1
        C4_3_P1.Show()
        Me.Close()
    End Sub


    ''' <summary>
    ''' MouseMove fires repeatedly while the pointer is over the button. Repeating these assignments
    ''' is harmless because they just set the same Flat style and white text again.
    ''' </summary>
    Private Sub Button26_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove
        Button26.FlatStyle = FlatStyle.Flat
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Restores the Popup style, black back colour and silver text that the designer gives the
    ''' button, so after a hover it looks as it did at load.
    ''' </summary>
    Private Sub Button26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button26.MouseLeave
        Button26.FlatStyle = FlatStyle.Popup
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.Silver
    End Sub

    ''' <summary>
    ''' This hover pair mirrors the Button26 pair exactly. A style change made to one pair has to be
    ''' copied to the other to keep Back and Continue looking alike.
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
    ''' Under .NET Framework, Process.Start with a URL hands it to the shell, which opens the
    ''' registered default browser. If no handler is registered it throws a Win32Exception, and this
    ''' handler does not catch it.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        System.Diagnostics.Process.Start("http://www.poker-reviews.example/reviews.htm")
    End Sub
End Class
