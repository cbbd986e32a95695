''' <summary>
''' Each tutorial page is its own form. The navigation handlers create the target page, show it, and
''' then close this one, so only the newest page stays open. The Help menu's three windows open
''' alongside this page instead, each guarded by a shared flag.
''' </summary>
Public Class C4_3_P1

    ''' <summary>
    ''' InitializeComponent builds the labels, buttons and menu tree, and loads the illustration and
    ''' icon from the form's resources, so it has to run before any control or menu item is used.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'Next Page
        Dim f3 As New C4_3_P2
        f3.Show()

        Me.Close()

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim f3 As New C4_2_P6 'Previous page
        f3.Show()

        Me.Close()
    End Sub

    Private Sub C4_3_P1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


    ''' <summary>
    ''' Only closes this page and opens no other form, unlike the chapter entries below.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Me.Close()
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        ' Every chapter jump follows this pattern. A fresh instance of the target page is created
        ' each time rather than reusing an open one. It is shown before this page closes, so a
        ' window stays on screen throughout, and Close then disposes this modeless form.
        Dim f3 As New _1_1_Intro
        f3.Show()

        Me.Close()

    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Dim f3 As New _1_2_Definition_of_hands
        f3.Show()

        Me.Close()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Dim f3 As New _1_3_HoldemRules
        f3.Show()

        Me.Close()
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Dim f3 As New C2_1_P1
        f3.Show()

        Me.Close()
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Dim f3 As New C2_2_P1
        f3.Show()

        Me.Close()
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Dim f3 As New C2_3_P1
        f3.Show()

        Me.Close()
    End Sub

    Private Sub MenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem38.Click
        Dim f3 As New C2_4_P1
        f3.Show()

        Me.Close()
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        Dim f3 As New C3_1_P1
        f3.Show()

        Me.Close()
    End Sub

    Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click
        Dim f3 As New C3_2_P1
        f3.Show()

        Me.Close()
    End Sub

    Private Sub MenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem34.Click
        Dim f3 As New C3_3_P1
        f3.Show()

        Me.Close()
    End Sub

    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        Dim f3 As New C3_4_P1
        f3.Show()

        Me.Close()
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        Dim f3 As New C3_5_P1
        f3.Show()

        Me.Close()
    End Sub

    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        Dim f3 As New C3_6_P1
        f3.Show()

        Me.Close()
    End Sub

    Private Sub MenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem35.Click
        Dim f3 As New C4_1o2_P1
        f3.Show()

        Me.Close()
    End Sub

    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem25.Click
        Dim f3 As New C4_1o2_P1
        f3.Show()

        Me.Close()
    End Sub

    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        ' Points at this page's own class, so choosing it replaces the current window with a new
        ' copy that starts from its designer state.
        Dim f3 As New C4_3_P1
        f3.Show()

        Me.Close()
    End Sub

    Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
        Dim f3 As New C4_4_P1
        f3.Show()

        Me.Close()
    End Sub

    Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
        Dim f3 As New C5_1_P1
        f3.Show()

        Me.Close()
    End Sub

    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        Dim f3 As New C5_2_P1
        f3.Show()

        Me.Close()
    End Sub

    Private Sub MenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem32.Click
        Dim f3 As New C5_3_P1
        f3.Show()

        Me.Close()
    End Sub

    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        ' help_short is state shared with other code. The window is shown and the flag set to 1
        ' only while the flag is 0, so once it is 1, further clicks create a form that is never
        ' shown.
        Dim f3 As New help
        If help_short = 0 Then
            f3.Show()
            help_short = 1
            f3.Activate()
        End If
    End Sub

    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        ' Dictionary here is the project's glossary form, which is why Show and Activate are
        ' called on it. It is gated the same way as Help, through glossary_short.
        Dim f3 As New Dictionary
        If glossary_short = 0 Then
            f3.Show()
            f3.Activate()
            glossary_short = 1
        End If
    End Sub

    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        ' Same one-window gate as the other two Help entries, using sw_info_short.
        Dim f3 As New SW_Info
        If sw_info_short = 0 Then
            f3.Show()
            f3.Activate()
            sw_info_short = 1
        End If
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        ' The Continue button and the unattached Button2_Click both lead to C4_3_P2; only this
        ' handler is wired to a control.
        Dim f3 As New C4_3_P2
        f3.Show()

        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The Back button returns to C4_2_P6, the same target as Button5_Click, which is not wired
        ' to any control.
        Dim f3 As New C4_2_P6
        f3.Show()

        Me.Close()
    End Sub

    ''' <summary>
    ''' MouseMove fires on every pointer movement over the button, so these three assignments repeat
    ''' with the same values while the pointer stays; the result is a flat, white-text highlight.
    ''' </summary>
    Private Sub Button26_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove
        Button26.FlatStyle = FlatStyle.Flat
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Restores exactly the style, back colour and text colour set in InitializeComponent, so the
    ''' button looks as it did at startup once the pointer leaves.
    ''' </summary>
    Private Sub Button26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button26.MouseLeave
        Button26.FlatStyle = FlatStyle.Popup
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.Silver
    End Sub

    ''' <summary>
    ''' Same hover highlight as Button26, applied to the Back button.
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

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Process.Start with a web address hands it to the Windows shell, which opens it in the
        ' default browser. This page stays open, and no exception from the call is caught here.
        System.Diagnostics.Process.Start("http://www.zalrefen.com/reviews.htm")
    End Sub
End Class
