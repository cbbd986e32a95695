''' <summary>
''' Each navigation handler builds the target page's form, shows it, then closes this one. So only
''' one tutorial page stays open while the help, glossary and info windows sit beside it.
''' </summary>
Public Class C4_4_P2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run before the form is used, because it creates every control and
    ''' menu item that the WithEvents handlers below are wired to.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim NewForm As New C5_1_P1
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim NewForm As New C4_4_P1
        NewForm.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Nothing happens on load; the picture, buttons and menu are all set up by InitializeComponent
    ''' in the constructor.
    ''' </summary>
    Private Sub C4_4_P2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Unlike the other Go to entries, this one creates no new form and only closes the current
    ''' page.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Me.Close()
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        '1_1_Intro
        Dim NewForm As New _1_1_Intro
        ' Show comes before Close, so the next page is already on screen when this one goes away.
        ' The same two-step order is used by every chapter handler that follows.
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        '1_2_Definition_of_hands
        Dim NewForm As New _1_2_Definition_of_hands
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        '1_3_HoldemRules
        Dim NewForm As New _1_3_HoldemRules
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Dim NewForm As New C2_1_P1
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Dim NewForm As New C2_2_P1
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        '2.3 Betting
        Dim NewForm As New C2_3_P1
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem38.Click
        Dim NewForm As New C2_4_P1
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        '3.1 Intro
        Dim NewForm As New C3_1_P1
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click
        '3.2 Flush draws
        Dim NewForm As New C3_2_P1
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem34.Click
        '3.3 Straight draws
        Dim NewForm As New C3_3_P1
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        '3.4 Other draws
        Dim NewForm As New C3_4_P1
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        '3.5 Summary
        Dim NewForm As New C3_5_P1
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        '3.6 Advanced
        Dim NewForm As New C3_6_P1
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem35.Click
        '4.1 Intro
        Dim NewForm As New C4_1o2_P1
        ' Both the 4.1 Intro and 4.2 Flop play entries open C4_1o2_P1, so the two menu choices
        ' land on the same page.
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem25.Click
        'Intro 4.2 Flop play
        Dim NewForm As New C4_1o2_P1
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        '4.3 Turn play
        Dim NewForm As New C4_3_P1
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
        '4.4 River play
        Dim NewForm As New C4_4_P1
        ' Choosing the chapter this page belongs to reopens its first page, C4_4_P1, rather than
        ' staying here on the second page.
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
        '5.1 Shorthanded games
        Dim NewForm As New C5_1_P1
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        '5.2 Bankroll and advancing
        Dim NewForm As New C5_2_P1
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem32.Click
        '5.3 Responsible playing
        Dim NewForm As New C5_3_P1
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        ' A help form is constructed on every click, but it is shown only while help_short is 0.
        ' Setting the flag to 1 means later clicks create a form that is never shown, so at most
        ' one help window opens until the flag returns to 0.
        Dim Newform As New help
        If help_short = 0 Then
            Newform.Show()
            help_short = 1
            Newform.Activate()
        End If
    End Sub

    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        ' The glossary form opens under the same one-at-a-time rule, gated by glossary_short. Here
        ' the flag is set after Activate, which brings the new window to the front.
        Dim Newform As New Dictionary
        If glossary_short = 0 Then
            Newform.Show()
            Newform.Activate()
            glossary_short = 1
        End If
    End Sub

    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        ' The program info window is limited to one open copy by sw_info_short, just as the help
        ' and glossary windows are.
        Dim Newform As New SW_Info
        If sw_info_short = 0 Then
            Newform.Show()
            Newform.Activate()
            sw_info_short = 1
        End If
    End Sub

    'buttons
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        '5.1 Shorthanded games
        Dim NewForm As New C5_1_P1
        ' Continue moves forward to 5.1 Shorthanded games, the section after 4.4. Back moves to
        ' the page before this one.
        NewForm.Show()
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Back returns to C4_4_P1, the first page of this river play section.
        Dim NewForm As New C4_4_P1
        NewForm.Show()
        Me.Close()
    End Sub


    Private Sub Button26_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove
        ' MouseMove fires over and over while the pointer is on the button, so these hover
        ' settings are simply set again each time. The highlight is a flat style with white text.
        Button26.FlatStyle = FlatStyle.Flat
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.White
    End Sub

    Private Sub Button26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button26.MouseLeave
        ' Leaving restores Popup style and Silver text, the same values the designer sets, so the
        ' button looks as it did before the hover.
        Button26.FlatStyle = FlatStyle.Popup
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.Silver
    End Sub

    Private Sub Button1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        ' Same hover highlight as the Continue button, so both navigation buttons react alike.
        Button1.FlatStyle = FlatStyle.Flat
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.White
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        ' Same restore step as the Continue button, putting back the designer's Popup and Silver
        ' settings.
        Button1.FlatStyle = FlatStyle.Popup
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.Silver
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Passing a web address to Process.Start makes the Windows shell open it in the default
        ' browser. The tutorial window stays open.
        System.Diagnostics.Process.Start("http://www.zalrefen.com/reviews.htm")
    End Sub
End Class
