Partial Public Class C4_2_P3

    ''' <summary>
    ''' Builds the page through InitializeComponent. The Handles clauses below take effect as each
    ''' WithEvents control field is assigned there, so no control or handler exists until it has
    ''' run.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' Goes to the next page, C4_2_P4, the same target as Button26_Click.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The next page is shown before Close so a window is always on screen. Close disposes this
        ' modeless page, so nothing held on it carries over to the new one.
        Dim NewForm As New C4_2_P4()
        NewForm.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Goes back to the previous page, C4_2_P2, the same target as Button1_Click.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim NewForm As New C4_2_P2()
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub C4_2_P3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Only closes this page and opens nothing. What the user sees next depends on forms that are
    ''' already open.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Every chapter item from here follows one pattern: create the target page, show it, then
    ''' close this one. The item texts are set in InitializeComponent; for example, MenuItem6 reads
    ''' "1.1 Intro".
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Dim NewForm As New _1_1_Intro()
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Dim NewForm As New _1_2_Definition_of_hands()
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Dim NewForm As New _1_3_HoldemRules()
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Dim NewForm As New C2_1_P1()
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Dim NewForm As New C2_2_P1()
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Dim NewForm As New C2_3_P1()
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem38.Click
        Dim NewForm As New C2_4_P1()
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        Dim NewForm As New C3_1_P1()
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click
        Dim NewForm As New C3_2_P1()
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem34.Click
        Dim NewForm As New C3_3_P1()
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        Dim NewForm As New C3_4_P1()
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        Dim NewForm As New C3_5_P1()
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        Dim NewForm As New C3_6_P1()
        NewForm.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Both this item ("4.1 Intro") and MenuItem25 ("4.2 Flop play") open C4_1o2_P1.
    ''' </summary>
    Private Sub MenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem35.Click
        Dim NewForm As New C4_1o2_P1()
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem25.Click
        Dim NewForm As New C4_1o2_P1()
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        Dim NewForm As New C4_3_P1()
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
        Dim NewForm As New C4_4_P1()
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
        Dim NewForm As New C5_1_P1()
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        Dim NewForm As New C5_2_P1()
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem32.Click
        Dim NewForm As New C5_3_P1()
        NewForm.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' help_short acts as a once-only gate. On the first click it is 0, so the window is shown and
    ''' the flag becomes 1. On a second click it is 1, so nothing is shown. This page never sets the
    ''' flag back to 0, so Help opens again only after other code resets it.
    ''' </summary>
    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        ' A help form is constructed on every click, but it is shown only when the flag is 0.
        Dim NewForm As New help()
        If help_short = 0 Then
            NewForm.Show()
            help_short = 1
            NewForm.Activate()
        End If
    End Sub

    ''' <summary>
    ''' This uses the same once-only rule as the Help item, but with glossary_short and the
    ''' Dictionary window. This page never clears the flag.
    ''' </summary>
    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Dim NewForm As New Dictionary()
        If glossary_short = 0 Then
            NewForm.Show()
            NewForm.Activate()
            glossary_short = 1
        End If
    End Sub

    ''' <summary>
    ''' This uses the same once-only rule, but with sw_info_short and the SW_Info window. This page
    ''' never clears the flag.
    ''' </summary>
    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        Dim NewForm As New SW_Info()
        If sw_info_short = 0 Then
            NewForm.Show()
            NewForm.Activate()
            sw_info_short = 1
        End If
    End Sub

    ''' <summary>
    ''' The Continue button goes forward to C4_2_P4.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim NewForm As New C4_2_P4()
        NewForm.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The Back button returns to C4_2_P2.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim NewForm As New C4_2_P2()
        NewForm.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Hover highlight. MouseMove fires repeatedly while the pointer is over the button, and each
    ''' time it reassigns the same flat, white-on-black look.
    ''' </summary>
    Private Sub Button26_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove
        Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Restores the Popup style and Silver text that InitializeComponent gives the button, so
    ''' hovering leaves no lasting change.
    ''' </summary>
    Private Sub Button26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button26.MouseLeave
        Button26.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.Silver
    End Sub

    ''' <summary>
    ''' This is the same hover highlight as on Button26, applied to the Back button.
    ''' </summary>
    Private Sub Button1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Restores the Back button's look from InitializeComponent once the pointer leaves.
    ''' </summary>
    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.Silver
    End Sub

    ''' <summary>
    ''' Process.Start hands the URL to the shell, which opens it in the default browser. This page
    ''' then stays open. An exception thrown by Process.Start is not caught here.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        System.Diagnostics.Process.Start("http://www.cardroom-guide.example/reviews.htm")
    End Sub
End Class
