Option Strict Off
Option Explicit On
Partial Public Class sub1_1_2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the menu, buttons, picture and label through InitializeComponent. The Handles clauses
    ''' below bind to those WithEvents fields as it assigns them, so it must run before any event
    ''' can reach this page.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Novi_obrazac As New _1_2_Definition_of_hands()
        Novi_obrazac.Show()
        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Novi_obrazac As New sub1_1_1()
        Novi_obrazac.Show()
        Me.Close()
    End Sub

    Private Sub sub1_1_2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Closes this page without opening another form, unlike the other Go to entries.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each chapter entry follows the same pattern: build the target lesson form, show it, then
    ''' close this page, so one lesson page stays on screen. Show comes before Close, so the next
    ''' page is already open when this one goes away. Entries open the first page of a section; for
    ''' example, 2.1 Position opens C2_1_P1.
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Dim Novi_obrazac As New _1_1_Intro()
        Novi_obrazac.Show()
        Me.Close()
    End Sub
    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Dim Novi_obrazac As New _1_2_Definition_of_hands()
        Novi_obrazac.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Dim Novi_obrazac As New _1_3_HoldemRules()
        Novi_obrazac.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Dim Novi_obrazac As New C2_1_P1()
        Novi_obrazac.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Dim Novi_obrazac As New C2_2_P1()
        Novi_obrazac.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Dim Novi_obrazac As New C2_3_P1()
        Novi_obrazac.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem38.Click
        Dim Novi_obrazac As New C2_4_P1()
        Novi_obrazac.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        Dim Novi_obrazac As New C3_1_P1()
        Novi_obrazac.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click
        Dim Novi_obrazac As New C3_2_P1()
        Novi_obrazac.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem34.Click
        Dim Novi_obrazac As New C3_3_P1()
        Novi_obrazac.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        Dim Novi_obrazac As New C3_4_P1()
        Novi_obrazac.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        Dim Novi_obrazac As New C3_5_P1()
        Novi_obrazac.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        Dim Novi_obrazac As New C3_6_P1()
        Novi_obrazac.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' This entry (4.1 Intro) and MenuItem25 (4.2 Flop play) both open C4_1o2_P1, so both menu
    ''' lines land on the same page.
    ''' </summary>
    Private Sub MenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem35.Click
        Dim Novi_obrazac As New C4_1o2_P1()
        Novi_obrazac.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem25.Click
        Dim Novi_obrazac As New C4_1o2_P1()
        Novi_obrazac.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        Dim Novi_obrazac As New C4_3_P1()
        Novi_obrazac.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
        Dim Novi_obrazac As New C4_4_P1()
        Novi_obrazac.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
        Dim Novi_obrazac As New C5_1_P1()
        Novi_obrazac.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        Dim Novi_obrazac As New C5_2_P1()
        Novi_obrazac.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem32.Click
        Dim Novi_obrazac As New C5_3_P1()
        Novi_obrazac.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Help, Glossary and SW Info share one scheme. A flag declared outside this class is checked,
    ''' and the window is shown and brought to the front only while the flag is 0. The flag is then
    ''' set to 1, so later clicks do nothing while it stays 1, and nothing in this class resets it.
    ''' A new instance is built on every click but shown only when the flag allows it.
    ''' </summary>
    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        Dim Novi_obrazac As New help()
        'Form može samo jednom pokrenuti (ako je u kratkoročnoj memoriji)
        If help_short = 0 Then
            Novi_obrazac.Show()
            help_short = 1
            Novi_obrazac.Activate()
        End If

    End Sub

    ''' <summary>
    ''' Same once-only scheme as Help, keyed on glossary_short. Here the flag is set after Activate
    ''' rather than before, which makes no difference within this method.
    ''' </summary>
    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Dim Novi_obrazac As New Dictionary()
        'Form može samo jednom pokrenuti (ako je u kratkoročnoj memoriji)
        If glossary_short = 0 Then
            Novi_obrazac.Show()
            Novi_obrazac.Activate()
            glossary_short = 1
        End If
    End Sub

    ''' <summary>
    ''' Same once-only scheme, keyed on sw_info_short. While that flag is 1, clicking SW Info has no
    ''' visible effect.
    ''' </summary>
    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        Dim Novi_obrazac As New SW_Info()
        'Form može samo jednom pokrenuti (ako je u kratkoročnoj memoriji)
        If sw_info_short = 0 Then
            Novi_obrazac.Show()
            Novi_obrazac.Activate()
            sw_info_short = 1
        End If

    End Sub

    ''' <summary>
    ''' Continue moves forward to the next page, _1_2_Definition_of_hands, replacing this page.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim Novi_obrazac As New _1_2_Definition_of_hands()
        Novi_obrazac.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Back returns to the previous page of section 1.1, sub1_1_1, replacing this page.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Novi_obrazac As New sub1_1_1()
        Novi_obrazac.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Hover highlight: while the pointer moves over Continue, the button turns flat with white
    ''' text. MouseMove fires repeatedly, so the same values are simply assigned again on each move.
    ''' </summary>
    Private Sub Button26_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove
        Button26.FlatStyle = FlatStyle.Flat
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Restores the designer's look (Popup, silver text on black) when the pointer leaves, undoing
    ''' the hover highlight.
    ''' </summary>
    Private Sub Button26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button26.MouseLeave
        Button26.FlatStyle = FlatStyle.Popup
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.Silver
    End Sub

    ''' <summary>
    ''' Same hover highlight as Continue, applied to Back.
    ''' </summary>
    Private Sub Button1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        Button1.FlatStyle = FlatStyle.Flat
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Restores Back to its designer look, matching the Continue button's leave handler.
    ''' </summary>
    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.FlatStyle = FlatStyle.Popup
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.Silver
    End Sub

    ''' <summary>
    ''' Hands the web address to the operating system, which opens it in the default handler for web
    ''' links. This page stays open.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        System.Diagnostics.Process.Start("http://www.cardroomguide.example/reviews.htm")
    End Sub
End Class
