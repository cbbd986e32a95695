''' <summary>
''' Lesson page 2.4 shows the bluffing picture. It moves the user to other pages by creating the
''' target form, showing it and closing itself. Each such move leaves this page closed.
''' </summary>
Public Class C2_4_P1

    ''' <summary>
    ''' InitializeComponent, in the designer half of this partial class, creates the menu, buttons
    ''' and picture and assigns the WithEvents fields, which hooks up the Handles clauses below. Any
    ''' setup that touches those controls must come after it.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim CHAP2_3_P2 As New C2_3_P2
        CHAP2_3_P2.Show()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim CHAP3_1_P1 As New C3_1_P1
        CHAP3_1_P1.Show()
        Me.Close()
    End Sub


    Private Sub C2_4_P1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' MAIN INTERFACE opens no form, unlike every other Go to entry; it only closes this page.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Each chapter entry takes the same steps: build a fresh instance of the target page, show it,
    ''' then close this one. Showing first keeps a window on screen while this one goes away. A page
    ''' instance is never reused here; every click constructs a new one.
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Dim CHAP1_1_INTRO As New _1_1_Intro
        CHAP1_1_INTRO.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Dim CHAP1_2_Definition_of_hand As New _1_2_Definition_of_hands
        CHAP1_2_Definition_of_hand.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Dim CHAP1_3_Holdem_Rules As New _1_3_HoldemRules
        CHAP1_3_Holdem_Rules.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Dim CHAP2_1_P1 As New C2_1_P1
        CHAP2_1_P1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Dim CHAP2_2_P1 As New C2_2_P1
        CHAP2_2_P1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Dim CHAP2_3_P1 As New C2_3_P1
        CHAP2_3_P1.Show()
        Me.Close()
    End Sub


    ''' <summary>
    ''' The 2.4 Bluffing entry points at this same page. It opens a new copy of C2_4_P1 and closes
    ''' the current one, so the page comes back in its designer state.
    ''' </summary>
    Private Sub MenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem38.Click
        Dim CHAP2_4_P1 As New C2_4_P1
        CHAP2_4_P1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        Dim ch3_1_p1 As New C3_1_P1
        ch3_1_p1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click
        Dim ch3_2_p1 As New C3_2_P1
        ch3_2_p1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem34.Click
        Dim ch3_3_p1 As New C3_3_P1
        ch3_3_p1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        Dim ch3_4_p1 As New C3_4_P1
        ch3_4_p1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        Dim ch3_5_p1 As New C3_5_P1
        ch3_5_p1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        Dim ch3_6_p1 As New C3_6_P1
        ch3_6_p1.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' 4.1 Intro and 4.2 Flop play (MenuItem25 below) both open C4_1o2_P1, so the two menu entries
    ''' land on the same page.
    ''' </summary>
    Private Sub MenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem35.Click
        Dim ch_4_1o2_p1 As New C4_1o2_P1
        ch_4_1o2_p1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem25.Click
        Dim ch_4_1o2_p1 As New C4_1o2_P1
        ch_4_1o2_p1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        Dim ch_4_3_P1 As New C4_3_P1
        ch_4_3_P1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
        Dim ch4_4_p1 As New C4_4_P1
        ch4_4_p1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
        Dim ch5_1_P1 As New C5_1_P1
        ch5_1_P1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        Dim ch_5_2_P1 As New C5_2_P1
        ch_5_2_P1.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem32.Click
        Dim ch5_3_p1 As New C5_3_P1
        ch5_3_p1.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' help_short is not a member of this form, so its value outlives page changes. At 0, the help
    ''' window is shown, brought to the front with Activate, and the flag is set to 1. At 1, the
    ''' click shows nothing, which keeps repeated clicks from opening a second help window.
    ''' </summary>
    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        Dim help__ As New help
        If help_short = 0 Then
            help__.Show()
            help_short = 1
            help__.Activate()
        End If
    End Sub

    ''' <summary>
    ''' This is the same one-window guard as help, using glossary_short. Here the flag is set after
    ''' Activate, which makes no difference because nothing between the two reads it.
    ''' </summary>
    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Dim dictionary_ As New Dictionary
        If glossary_short = 0 Then
            dictionary_.Show()
            dictionary_.Activate()
            glossary_short = 1
        End If
    End Sub

    ''' <summary>
    ''' This is the same guard for the program info window, via sw_info_short.
    ''' </summary>
    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        Dim sw_info_form As New SW_Info
        If sw_info_short = 0 Then
            sw_info_form.Show()
            sw_info_form.Activate()
            sw_info_short = 1
        End If
    End Sub

    ''' <summary>
    ''' Continue goes to C3_1_P1, the same page as the 3.1 Intro menu entry, so the course runs from
    ''' 2.4 straight into chapter 3.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim ch3_1_p1 As New C3_1_P1
        ch3_1_p1.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Back goes to C2_3_P2, whereas the 2.3 Betting menu entry opens C2_3_P1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim ch2_3_p2 As New C2_3_P2
        ch2_3_p2.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' MouseMove fires repeatedly while the pointer is over the button and sets the flat style with
    ''' white text each time; repeating the same assignments changes nothing. MouseLeave below
    ''' restores Popup and Silver, the values the designer sets, so the button returns to its
    ''' starting look.
    ''' </summary>
    Private Sub Button26_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove
        Button26.FlatStyle = Windows.Forms.FlatStyle.Flat
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.White
    End Sub

    Private Sub Button26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button26.MouseLeave
        Button26.FlatStyle = Windows.Forms.FlatStyle.Popup
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.Silver
    End Sub

    ''' <summary>
    ''' Back uses the same hover pair as Continue. A change to the look belongs in both pairs to
    ''' keep the two buttons alike.
    ''' </summary>
    Private Sub Button1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        Button1.FlatStyle = Windows.Forms.FlatStyle.Flat
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.White
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.FlatStyle = Windows.Forms.FlatStyle.Popup
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.Silver
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

    End Sub

    ''' <summary>
    ''' Process.Start with a URL hands it to the Windows shell, which opens it with the default
    ''' browser. This page stays open, unlike with the Go to entries.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        System.Diagnostics.Process.Start("http://www.poker-reviews.example/reviews.htm")
    End Sub
End Class
