''' <summary>
''' A single page of the tutorial that shows one illustration with Back and Continue buttons and a
''' "Go to" menu. Every navigation handler builds the target page form, shows it, then closes this
''' one, so only the newly opened page stays on screen. The help, glossary and info windows are
''' different: they stay open alongside the page. Each of them is guarded by a shared flag
''' (help_short, glossary_short, sw_info_short) that blocks a second copy while the flag is 1. The
''' two buttons swap their styling on hover to show they can be clicked.
''' </summary>
Public Class C4_2_P4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent assigns the WithEvents menu and button fields, and the Handles clauses
    ''' below attach to those fields only once they hold controls. Any setup that touches controls
    ''' must therefore come after this call.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim b As New C4_2_P5
        b.Show()
        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim b As New C4_2_P3
        b.Show()
        Me.Close()
    End Sub

    Private Sub C4_2_P4_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Unlike the other Go to items, this one opens no form and only closes this page.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Every chapter jump follows the same order: the new page is shown before Me.Close, so a page
    ''' window is already visible when this one goes away. Each jump lands on the first page of its
    ''' section.
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Dim z As New _1_1_Intro
        z.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Dim z As New _1_2_Definition_of_hands
        z.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Dim z As New _1_3_HoldemRules
        z.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Dim z As New C2_1_P1
        z.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Dim z As New C2_2_P1
        z.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Dim z As New C2_3_P1
        z.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem38.Click
        Dim z As New C2_4_P1
        z.Show()
        Me.Close()


    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        Dim z As New C3_1_P1
        z.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click
        Dim z As New C3_2_P1
        z.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem34.Click
        Dim z As New C3_3_P1
        z.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        Dim z As New C3_4_P1
        z.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        Dim z As New C3_5_P1
        z.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        Dim z As New C3_6_P1
        z.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Both the 4.1 item here and the 4.2 item below open C4_1o2_P1, so the two sections start on
    ''' the same form.
    ''' </summary>
    Private Sub MenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem35.Click
        Dim z As New C4_1o2_P1

        z.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem25.Click
        Dim z As New C4_1o2_P1
        z.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        Dim z As New C4_3_P1
        z.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
        Dim z As New C4_4_P1
        z.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
        Dim z As New C5_1_P1
        z.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        Dim z As New C5_2_P1
        z.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem32.Click
        Dim z As New C5_3_P1
        z.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The help window opens only while help_short is 0, and it is then set to 1. After that,
    ''' further clicks from any page that checks this flag show nothing until other code sets the
    ''' flag back to 0.
    ''' </summary>
    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        Dim help_window As New help

        If help_short = 0 Then
            help_window.Show()
            help_short = 1
            help_window.Activate()
        End If

    End Sub

    ''' <summary>
    ''' Follows the same single-instance rule as Help, using glossary_short. The flag is set after
    ''' Activate here, but nothing runs in between, so the order has no effect.
    ''' </summary>
    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Dim dictionary_window As New Dictionary

        If glossary_short = 0 Then
            dictionary_window.Show()
            dictionary_window.Activate()
            glossary_short = 1

        End If
    End Sub

    ''' <summary>
    ''' Follows the same single-instance rule, guarded by sw_info_short.
    ''' </summary>
    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        Dim sw_info_window As New SW_Info

        If sw_info_short = 0 Then
            sw_info_window.Show()
            sw_info_window.Activate()
            sw_info_short = 1

        End If
    End Sub

    ''' <summary>
    ''' Continue moves one page forward to C4_2_P5.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim z As New C4_2_P5
        z.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Back moves one page back to C4_2_P3.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim z As New C4_2_P3
        z.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' MouseMove fires repeatedly while the pointer moves over the button, so these assignments are
    ''' simply repeated with the same values. BackColor stays black, and only the border style and
    ''' text colour change.
    ''' </summary>
    Private Sub Button26_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove
        Button26.FlatStyle = FlatStyle.Flat
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.White

    End Sub
    ''' <summary>
    ''' Restores Popup and Silver, the exact values set in the designer, so the button looks as it
    ''' did at load once the pointer leaves.
    ''' </summary>
    Private Sub Button26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button26.MouseLeave
        Button26.FlatStyle = FlatStyle.Popup
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.Silver


    End Sub

    ''' <summary>
    ''' Same hover styling as Continue, applied to the Back button.
    ''' </summary>
    Private Sub Button1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        Button1.FlatStyle = FlatStyle.Flat
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.White

    End Sub
    ''' <summary>
    ''' Restores the Back button to its designer look.
    ''' </summary>
    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.FlatStyle = FlatStyle.Popup
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.Silver
    End Sub

    ''' <summary>
    ''' Process.Start with a URL hands it to the shell, which opens it in the system's default
    ''' browser. This page stays open.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        System.Diagnostics.Process.Start("http://www.cardroom-guide.example/reviews.htm")
    End Sub
End Class
