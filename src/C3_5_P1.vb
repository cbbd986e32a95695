''' <summary>
''' Lesson page 3.5 as a form. Each navigation handler builds the target page, shows it and closes
''' this one. The Help, Glossary and SW Info windows rely instead on flags that are declared outside
''' this class.
''' </summary>
Public Class C3_5_P1

    ''' <summary>
    ''' InitializeComponent assigns the WithEvents fields, and that is what attaches the Handles
    ''' methods below; without it no button or menu item would respond.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim page As New C3_6_P1

        page.Show()
        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim page As New C3_4_P1

        page.Show()
        Me.Close()
    End Sub

    Private Sub C3_5_P1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' MAIN INTERFACE opens no form of its own; it only closes this page.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Me.Close()
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        ' Every chapter jump follows the same order: create the target page, show it, then close
        ' this one, so the new window is on screen before this form goes away.
        Dim page As New _1_1_Intro()
        page.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Dim page As New _1_2_Definition_of_hands()
        page.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Dim page As New _1_3_HoldemRules()
        page.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Dim page As New C2_1_P1()
        page.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Dim page As New C2_2_P1()
        page.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Dim page As New C2_3_P1()
        page.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem38.Click
        Dim page As New C2_4_P1()
        page.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        Dim page As New C3_1_P1()
        page.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click
        Dim page As New C3_2_P1()
        page.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem34.Click
        Dim page As New C3_3_P1()
        page.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        Dim page As New C3_4_P1()
        page.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        Dim page As New C3_5_P1()
        page.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        Dim page As New C3_6_P1()
        page.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem35.Click
        ' 4.1 Intro and 4.2 Flop play (MenuItem25) both open the same C4_1o2_P1 page.
        Dim page As New C4_1o2_P1()
        page.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem25.Click
        Dim page As New C4_1o2_P1()
        page.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        Dim page As New C4_3_P1()
        page.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
        Dim page As New C4_4_P1()
        page.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
        Dim page As New C5_1_P1()
        page.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        Dim page As New C5_2_P1()
        page.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem32.Click
        Dim page As New C5_3_P1()
        page.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        Dim help_1 As New help()
        ' help_short is shared state declared outside this class. A value of 0 lets the window
        ' open, and it is then set to 1, so later clicks here only construct a help form that is
        ' never shown.
        If (help_short = 0) Then
            help_1.Show()
            help_short = 1
            help_1.Activate()
        End If
    End Sub

    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Dim help_2 As New Dictionary()
        ' Same one-shot guard as Help, using glossary_short for the Dictionary window; here
        ' Activate runs before the flag is set.
        If (glossary_short = 0) Then
            help_2.Show()
            help_2.Activate()
            glossary_short = 1
        End If
    End Sub

    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        Dim help_3 As New SW_Info()
        ' sw_info_short guards the SW Info window in the same way.
        If (sw_info_short = 0) Then
            help_3.Show()
            help_3.Activate()
            sw_info_short = 1
        End If
    End Sub

    ''' <summary>
    ''' Continue moves forward to the next page, C3_6_P1.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim page As New C3_6_P1()
        page.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Back returns to the previous page, C3_4_P1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim page As New C3_4_P1()
        page.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' MouseMove fires on each pointer movement, so these assignments repeat while the pointer is
    ''' over the button; the Flat style with white text marks it as hot.
    ''' </summary>
    Private Sub Button26_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove
        Button26.FlatStyle = Windows.Forms.FlatStyle.Flat
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' MouseLeave restores Popup with silver text, the same values the designer gives the button,
    ''' so it looks as it did at start once the pointer leaves.
    ''' </summary>
    Private Sub Button26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button26.MouseLeave
        Button26.FlatStyle = Windows.Forms.FlatStyle.Popup
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.Silver
    End Sub

    ''' <summary>
    ''' Same hover pair for the Back button.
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

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Process.Start with a URL hands it to the shell, which opens it in the default browser;
        ' this form stays open.
        System.Diagnostics.Process.Start("http://www.poker-reviews.example/reviews.htm")
    End Sub
End Class
