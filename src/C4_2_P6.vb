Option Strict Off
Option Explicit On
''' <summary>
''' Displays one page of the tutorial, a fixed picture with Back and Continue buttons, and moves the
''' user to other pages. Every page change builds a new instance of the target form, shows it and
''' then closes this one, so this form never reopens itself. The Help submenu opens its windows
''' alongside this page. Each of those windows is gated by a shared flag that this code sets to 1
''' and never clears, so each opens at most once. Mouse handlers restyle the two buttons while the
''' pointer is over them, and the weblink item passes a URL to the shell.
''' </summary>
Public Class C4_2_P6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent creates the picture, buttons and menu and assigns the WithEvents fields,
    ''' so it must run before any Handles-wired handler can fire.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim passer As New C4_3_P1
        passer.Show()
        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim passer As New C4_2_P5
        passer.Show()
        Me.Close()
    End Sub

    Private Sub C4_2_P6_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        ' Unlike the chapter items, this opens no page of its own; it only closes this form.
        Me.Close()
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Dim passer As New _1_1_Intro
        passer.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Dim passer As New _1_2_Definition_of_hands
        passer.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Dim passer As New _1_3_HoldemRules
        passer.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Dim passer As New C2_1_P1
        passer.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Dim passer As New C2_2_P1
        passer.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Dim passer As New C2_3_P1
        passer.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem38.Click
        Dim passer As New C2_4_P1
        passer.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        Dim passer As New C3_1_P1
        passer.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click
        Dim passer As New C3_2_P1
        passer.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem34.Click
        Dim passer As New C3_3_P1
        passer.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        Dim passer As New C3_4_P1
        passer.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        Dim passer As New C3_5_P1
        passer.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        Dim passer As New C3_6_P1
        passer.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem35.Click
        ' This has the same target as MenuItem25 (4.2 Flop play): both the 4.1 and 4.2 chapter
        ' entries open C4_1o2_P1.
        Dim passer As New C4_1o2_P1
        passer.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem25.Click
        Dim passer As New C4_1o2_P1
        passer.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        Dim passer As New C4_3_P1
        passer.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
        Dim passer As New C4_4_P1
        passer.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
        Dim passer As New C5_1_P1
        passer.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        Dim passer As New C5_2_P1
        passer.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem32.Click
        Dim passer As New C5_3_P1
        passer.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        ' The help form is constructed on every click, before the flag is checked; when help_short
        ' is already 1 the new instance is never shown and nothing visible happens.
        Dim passer As New help
        If (help_short = 0) Then
            passer.Show()
            ' Setting the flag to 1 blocks all later opens from this page and from any other code
            ' reading the same flag, since this file never resets it to 0.
            help_short = 1
            passer.Activate()
        End If

    End Sub

    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        ' This follows the same once-only rule as Help, using glossary_short; a second click
        ' builds a Dictionary form but leaves it unshown.
        Dim passer As New Dictionary
        If (glossary_short = 0) Then
            passer.Show()
            passer.Activate()
            glossary_short = 1
        End If

    End Sub

    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        ' This is once-only as above, keyed on sw_info_short.
        Dim passer As New SW_Info
        If (sw_info_short = 0) Then
            passer.Show()
            passer.Activate()
            sw_info_short = 1
        End If
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        ' Continue moves forward to C4_3_P1; the form is shown before Me.Close, so a page window
        ' is already open when this one goes away.
        Dim passer As New C4_3_P1
        passer.Show()
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Back returns to C4_2_P5 in the same show-then-close order.
        Dim passer As New C4_2_P5
        passer.Show()
        Me.Close()
    End Sub

    Private Sub Button26_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove
        ' MouseMove fires repeatedly while the pointer is over the button; these assignments are
        ' identical each time, so repeating them only re-applies the hover look of flat style and
        ' white text.
        Button26.FlatStyle = FlatStyle.Flat
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.White

    End Sub

    Private Sub Button26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button26.MouseLeave
        ' Restores exactly the designer's starting look (Popup, black, silver), so the button
        ' returns to its idle style after every hover.
        Button26.FlatStyle = FlatStyle.Popup
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.Silver

    End Sub

    Private Sub Button1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        ' Same hover styling as Continue, applied to Back.
        Button1.FlatStyle = FlatStyle.Flat
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.White
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        ' Back's idle style, again matching the values set in InitializeComponent.
        Button1.FlatStyle = FlatStyle.Popup
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.Silver
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Process.Start hands the URL to the shell, which opens it in the user's default browser;
        ' this form stays open, and any exception from the start is not caught here.
        System.Diagnostics.Process.Start("http://www.cardroom-guide.example/reviews.htm")
    End Sub
End Class
