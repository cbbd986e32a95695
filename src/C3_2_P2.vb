Option Strict Off
Option Explicit On
''' <summary>
''' One page of the flush-draw lesson, shown as a fixed-size window whose menus, buttons and picture
''' are built by InitializeComponent. Each navigation handler creates a fresh instance of the target
''' page, shows it and then closes this one, so moving through the tutorial replaces this window
''' instead of stacking another, and no state passes between pages. The Help menu items open side
''' windows gated by shared flags. The Weblinks item hands a URL to the system.
''' </summary>
Public Class C3_2_P2
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' The handlers below that carry a Handles clause are bound to their WithEvents fields only
	''' once InitializeComponent has created those controls, so any setup that touches the controls
	''' must come after that call.
	''' </summary>
	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim C3_2_P3 As New C3_2_P3
        C3_2_P3.Show()
        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim C3_2_P1 As New C3_2_P1
        C3_2_P1.Show()
        Me.Close()
    End Sub

    Private Sub C3_2_P2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Only closes this page and, unlike the other Go to items, opens no form of its own.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Me.Close()
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        ' The new page is shown before this one closes, so the next page is already on screen when
        ' this window goes away.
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

    ''' <summary>
    ''' Goes back to the first page of this same lesson, as the Back button does.
    ''' </summary>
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
    ''' Both the 4.1 Intro and 4.2 Flop play menu items open this same page, so it serves as the
    ''' entry point for both.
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
    ''' help_short acts as an open-once gate: after this handler sets it to 1, later clicks do
    ''' nothing until it is set back to 0. The help form is created on every click but only shown
    ''' while the flag is 0.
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
    ''' The Glossary item opens a form of type Dictionary, gated by glossary_short in the same
    ''' open-once way as the Help item.
    ''' </summary>
    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Dim Glossary As New Dictionary
        If glossary_short = 0 Then
            Glossary.Show()
            Glossary.Activate()
            glossary_short = 1
        End If
    End Sub

    ''' <summary>
    ''' The same open-once gate applies here, using sw_info_short for the info window.
    ''' </summary>
    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        Dim SW_Info As New SW_Info
        If sw_info_short = 0 Then
            SW_Info.Show()
            SW_Info.Activate()
            sw_info_short = 1
        End If
    End Sub

    ''' <summary>
    ''' The Continue button moves forward to page 3 of this lesson.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim C3_2_P3 As New C3_2_P3
        C3_2_P3.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The Back button returns to page 1 of this lesson.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim C3_2_P1 As New C3_2_P1
        C3_2_P1.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' MouseMove fires repeatedly while the pointer moves over the button. Setting the same three
    ''' values each time leaves the look unchanged after the first event, so the hover style is flat
    ''' with white text.
    ''' </summary>
    Private Sub Button26_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove
        Button26.FlatStyle = FlatStyle.Flat
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Restores exactly the Popup style and Silver text set in InitializeComponent, so the button
    ''' looks as it did before the hover.
    ''' </summary>
    Private Sub Button26_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.MouseLeave
        Button26.FlatStyle = FlatStyle.Popup
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.Silver
    End Sub

    Private Sub Button1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        Button1.FlatStyle = FlatStyle.Flat
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.White
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.FlatStyle = FlatStyle.Popup
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.Silver
    End Sub

    ''' <summary>
    ''' Process.Start passes the URL to the shell, which opens it in the default browser. This page
    ''' stays open, and any exception from Process.Start is not caught in this handler.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        System.Diagnostics.Process.Start("http://www.pokerreviews.example/reviews.htm")
    End Sub
End Class
