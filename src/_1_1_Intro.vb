''' <summary>
''' One page of the tutorial. Each navigation handler creates the target page, shows it, then closes
''' this form, so only one lesson page stays open at a time. The help, glossary and info handlers
''' open a separate window and leave this page open.
''' </summary>
Public Class _1_1_Intro

    ''' <summary>
    ''' InitializeComponent builds every control and menu item. Code that touches Button26 or the
    ''' menu items must run after this call, or those fields are still Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'Dieser Aufruf ist für den Windows Form Designer erforderlich.
        InitializeComponent()

        'Fügen Sie Initialisierungen nach dem Aufruf von InitializeComponent() hinzu

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim t As New sub1_1_1()
        t.Show()
        Me.Close()
    End Sub

    Private Sub _1_1_Intro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' MAIN INTERFACE only closes this page and creates no other form, unlike the other Go to
    ''' entries.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Me.Close()
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Dim t As New _1_1_Intro()
        t.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Dim t As New _1_2_Definition_of_hands()
        t.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Dim t As New _1_3_HoldemRules()
        t.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Dim t As New C2_1_P1()
        t.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Dim t As New C2_2_P1()
        t.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Dim t As New C2_3_P1()
        t.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem38.Click
        Dim t As New C2_4_P1()
        t.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        Dim t As New C3_1_P1()
        t.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click
        Dim t As New C3_2_P1()
        t.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem34.Click
        Dim t As New C3_3_P1()
        t.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        Dim t As New C3_4_P1()
        t.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        Dim t As New C3_5_P1()
        t.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        Dim t As New C3_6_P1()
        t.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The 4.1 Intro entry and the 4.2 Flop play entry (MenuItem25) both open C4_1o2_P1. Changing
    ''' the target of one leaves the other as it is.
    ''' </summary>
    Private Sub MenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem35.Click
        Dim t As New C4_1o2_P1()
        t.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem25.Click
        Dim t As New C4_1o2_P1()
        t.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        Dim t As New C4_3_P1()
        t.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
        Dim t As New C4_4_P1()
        t.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
        Dim t As New C5_1_P1()
        t.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        Dim t As New C5_2_P1()
        t.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem32.Click
        Dim t As New C5_3_P1()
        t.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The help form is created on every click but shown only while help_short is 0. Setting the
    ''' flag to 1 right after Show means a second click while it is 1 does not open another help
    ''' window. The flag lives outside this class, so every page that uses it shares the same
    ''' one-window state.
    ''' </summary>
    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        Dim t As New help()
        If help_short = 0 Then
            t.Show()
            help_short = 1
            t.Activate()
        End If

    End Sub

    ''' <summary>
    ''' This uses the same one-window gate as help, with glossary_short. Here the flag is set after
    ''' Activate instead of before it, which has no effect on the result because both run in the
    ''' same click.
    ''' </summary>
    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Dim t As New Dictionary()
        If glossary_short = 0 Then
            t.Show()
            t.Activate()
            glossary_short = 1
        End If

    End Sub

    ''' <summary>
    ''' SW_Info is gated by sw_info_short in the same way. A click while the flag is 1 creates a
    ''' form but never shows it.
    ''' </summary>
    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        Dim t As New SW_Info()
        If sw_info_short = 0 Then
            t.Show()
            t.Activate()
            sw_info_short = 1
        End If

    End Sub

    ''' <summary>
    ''' Continue moves forward to the next page of 1.1, sub1_1_1.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim t As New sub1_1_1()
        t.Show()
        Me.Close()

    End Sub

    ''' <summary>
    ''' MouseMove fires again and again while the pointer moves over the button, so the hover style
    ''' is reapplied on each event. Flat style with white text marks the button as hovered.
    ''' </summary>
    Private Sub Button26_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove
        Button26.FlatStyle = Windows.Forms.FlatStyle.Flat
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.White

    End Sub

    ''' <summary>
    ''' This restores Popup style with silver text, the values the designer sets at startup. If the
    ''' designer look changes, these values must change with it or the button will look different
    ''' after the first hover.
    ''' </summary>
    Private Sub Button26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button26.MouseLeave
        Button26.FlatStyle = Windows.Forms.FlatStyle.Popup
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.Silver

    End Sub

    ''' <summary>
    ''' Process.Start hands the URL to the shell, which opens it in the default browser. This form
    ''' stays open because Close is not called.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        System.Diagnostics.Process.Start("http://www.cardroom-guide.example/reviews.htm")
    End Sub

End Class
