''' <summary>
''' Handles the second page of the advanced drawing-hands section of the course. The Back and
''' Continue buttons move to the pages on either side of this one, and the "Go to" menu opens the
''' first page of any chapter. Every move creates the target form, shows it and then closes this
''' one, so only one course page is open at a time and no state passes between pages. The Help menu
''' opens help, glossary and program-info windows beside the page, each guarded by a flag so that a
''' repeated click does not open a second copy while the flag is 1. The two buttons also restyle
''' themselves while the pointer is over them, and the Weblinks item hands a web address to the
''' shell.
''' </summary>
Public Class C3_6_P2

    ''' <summary>
    ''' InitializeComponent must run first because it assigns the WithEvents menus and buttons that
    ''' the Handles clauses below attach to, so any setup code belongs after it.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim C3_6_P3 As New C3_6_P3
        C3_6_P3.Show()
        Me.Close()

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim C3_6_P1 As New C3_6_P1
        C3_6_P1.Show()
        Me.Close()

    End Sub

    Private Sub C3_6_P2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' "MAIN INTERFACE" only closes this page and opens nothing itself, unlike every other Go to
    ''' item.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Each chapter item follows the same order: it shows the new page before closing this one, so
    ''' a page window stays on screen throughout the switch.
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

        Dim _1_3_HoldemRules As New _1_3_HoldemRules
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

    ''' <summary>
    ''' "4.1 Intro" here and "4.2 Flop play" in MenuItem25 both open the same form, C4_1o2_P1.
    ''' </summary>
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

    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click

        Dim C4_3_P1 As New C4_3_P1
        C4_3_P1.Show()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Opens C4_4_P1 for "4.4 River play", even though the local variable is named C4_3_P1.
    ''' </summary>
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
    ''' A new help form is built on every click, but it is shown only while help_short is 0. The
    ''' flag is then set to 1, so later clicks leave the open window alone and the new instance is
    ''' never shown.
    ''' </summary>
    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click

        Dim help As New help

        If help_short = 0 Then

            help.Show()
            help_short = 1
            help.Activate()

        End If

    End Sub

    ''' <summary>
    ''' Uses the same guard as the help item, with glossary_short and the Dictionary form, but here
    ''' the flag is set after Activate rather than before it.
    ''' </summary>
    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click

        Dim glossary As New Dictionary

        If glossary_short = 0 Then

            glossary.Show()
            glossary.Activate()
            glossary_short = 1

        End If

    End Sub

    ''' <summary>
    ''' The program-info window is guarded the same way, by sw_info_short.
    ''' </summary>
    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click

        Dim sw_info As New SW_Info

        If sw_info_short = 0 Then

            sw_info.Show()
            sw_info.Activate()
            sw_info_short = 1

        End If

    End Sub

    ''' <summary>
    ''' Continue moves forward to C3_6_P3, using the same show-then-close order as the menu items.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click

        Dim C3_6_P3 As New C3_6_P3
        C3_6_P3.Show()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Back returns to C3_6_P1, the previous page of this section.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim C3_6_P1 As New C3_6_P1
        C3_6_P1.Show()
        Me.Close()

    End Sub

    ''' <summary>
    ''' MouseMove fires on every movement of the pointer over the button, so these assignments
    ''' repeat while it hovers. They switch the button to a flat style with white text as the
    ''' highlight.
    ''' </summary>
    Private Sub Button26_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove

        Button26.FlatStyle = FlatStyle.Flat
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.White

    End Sub

    ''' <summary>
    ''' Restores the Popup style, black background and silver text that the designer gives the
    ''' button, so it looks as it did on load once the pointer leaves. If that style changes, change
    ''' the designer and this handler together.
    ''' </summary>
    Private Sub Button26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button26.MouseLeave

        Button26.FlatStyle = FlatStyle.Popup
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.Silver

    End Sub

    ''' <summary>
    ''' Uses the same hover highlight for the Back button as for Continue.
    ''' </summary>
    Private Sub Button1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove

        Button1.FlatStyle = FlatStyle.Flat
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.White

    End Sub

    ''' <summary>
    ''' Returns Back to its designer look, just as the MouseLeave handler for Continue does.
    ''' </summary>
    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave

        Button1.FlatStyle = FlatStyle.Popup
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.Silver


    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click

        ' Process.Start with a web address lets the shell open it in the default browser. This
        ' page stays open.
        System.Diagnostics.Process.Start("http://www.lowlimitpro.com/reviews.htm")

    End Sub
End Class
