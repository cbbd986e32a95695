''' <summary>
''' One page of the lesson course, titled "4.3 Turn play", showing a single picture with Back and
''' Continue buttons and a Go to menu; every way of leaving the page opens another form and then
''' closes this one, so only one lesson page is meant to be open at a time.
''' </summary>
Public Class C4_3_P3

    ''' <summary>
    ''' InitializeComponent creates the picture, buttons and menus, so any setup that touches those
    ''' controls has to come after this call.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim view As New C4_4_P1
        view.Show()
        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim view As New C4_3_P2
        view.Show()
        Me.Close()
    End Sub

    Private Sub C4_3_P3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' The MAIN INTERFACE item only closes this page and opens no other form itself.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each chapter item follows the same pattern: create the target page, show it, then close this
    ''' form, so a window stays on screen throughout the switch.
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Dim view As New _1_1_Intro
        view.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Dim view As New _1_2_Definition_of_hands
        view.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Dim view As New _1_3_HoldemRules
        view.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Dim view As New C2_1_P1
        view.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Dim view As New C2_2_P1
        view.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Dim view As New C2_3_P1
        view.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem38.Click
        Dim view As New C2_4_P1
        view.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        Dim view As New C3_1_P1
        view.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click
        Dim view As New C3_2_P1
        view.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem34.Click
        Dim view As New C3_3_P1
        view.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        Dim view As New C3_4_P1
        view.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        Dim view As New C3_5_P1
        view.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        Dim view As New C3_6_P1
        view.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The "4.1 Intro" item and the "4.2 Flop play" item below both open C4_1o2_P1, so the two
    ''' entries lead to the same page.
    ''' </summary>
    Private Sub MenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem35.Click
        Dim view As New C4_1o2_P1
        view.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem25.Click
        Dim view As New C4_1o2_P1
        view.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        Dim view As New C4_3_P1
        view.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
        Dim view As New C4_4_P1
        view.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
        Dim view As New C5_1_P1
        view.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        Dim view As New C5_2_P1
        view.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem32.Click
        Dim view As New C5_3_P1
        view.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' help_short is shared state that this form does not declare. A Help window is shown only
    ''' while it is 0, and the flag is then set to 1, so later clicks on any page that checks it
    ''' open nothing. A new help instance is created on every click but shown only in the 0 case.
    ''' </summary>
    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        Dim view As New help

        If (help_short = 0) Then
            view.Show()
            help_short = 1
            view.Activate()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Same guard as Help, using glossary_short: at 0 the glossary form is shown and brought to the
    ''' front and the flag becomes 1, while any other value makes the click do nothing visible.
    ''' </summary>
    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Dim view As New Dictionary

        If (glossary_short = 0) Then
            view.Show()
            view.Activate()
            glossary_short = 1
        Else
        End If
    End Sub

    ''' <summary>
    ''' Same guard again with sw_info_short, so a second program information window is not opened
    ''' while the flag stays 1.
    ''' </summary>
    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        Dim view As New SW_Info
        If (sw_info_short = 0) Then
            view.Show()
            view.Activate()
            sw_info_short = 1
        Else
        End If
    End Sub

    ''' <summary>
    ''' Continue moves on to C4_4_P1, the same page the "4.4 River play" menu item opens.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim view As New C4_4_P1
        view.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Back returns to C4_3_P2, the previous page of this section.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim view As New C4_3_P2
        view.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Hover styling. MouseMove fires repeatedly while the pointer moves over the button and simply
    ''' reassigns the same flat, white-on-black look each time.
    ''' </summary>
    Private Sub Button26_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove
        Button26.FlatStyle = FlatStyle.Flat
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Restores exactly the Popup style and silver text that InitializeComponent sets, so the
    ''' button looks unchanged once the pointer leaves.
    ''' </summary>
    Private Sub Button26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button26.MouseLeave
        Button26.FlatStyle = FlatStyle.Popup
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.Silver
    End Sub

    ''' <summary>
    ''' Same hover and leave pair as Button26, kept separate per button; a style change has to be
    ''' made in both pairs to keep Back and Continue matching.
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
    ''' Process.Start with a web address goes through the Windows shell, which opens it in the
    ''' default browser. This form stays open, unlike the page navigation handlers.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        System.Diagnostics.Process.Start("http://www.cardroom-guide.example/reviews.htm")
    End Sub
End Class
