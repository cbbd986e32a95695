''' <summary>
''' Second half of the page's partial class, holding its event handlers. Every navigation handler
''' builds the target page, shows it and then closes this one, so only one lesson page stays open at
''' a time. The help, glossary and info windows instead open beside the page.
''' </summary>
Public Class C2_3_P1

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim back As New C2_2_P2
        back.Show()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim to_read As New C2_3_P2
        to_read.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Left empty: all layout, menu text and the illustration are set up by InitializeComponent,
    ''' which the constructor calls.
    ''' </summary>
    Private Sub C2_3_P1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
    ''' <summary>
    ''' "MAIN INTERFACE" opens no form of its own; it only closes this page.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Close()
    End Sub
#Region "Menu items"
    ''' <summary>
    ''' Each chapter entry follows the same three steps. The next page is shown before this one
    ''' closes, so there is no moment with neither page on screen.
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Dim new_form As New _1_1_Intro
        new_form.Show()
        Me.Close()
    End Sub
    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Dim new_form As New _1_2_Definition_of_hands
        new_form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Dim new_form As New _1_3_HoldemRules
        new_form.Show()
        Me.Close()
    End Sub
    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Dim new_form As New C2_1_P1
        new_form.Show()
        Me.Close()
    End Sub
    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Dim new_form As New C2_2_P1
        new_form.Show()
        Me.Close()
    End Sub
    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' "2.3 Betting" is this lesson, so choosing it opens a fresh copy of this page and closes the
    ''' current one, starting the lesson from its first page again.
    ''' </summary>
    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Dim new_form As New C2_3_P1
        new_form.Show()
        Me.Close()
    End Sub
    Private Sub MenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem38.Click
        Dim new_form As New C2_4_P1
        new_form.Show()
        Me.Close()
    End Sub
    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        Dim new_form As New C3_1_P1
        new_form.Show()
        Me.Close()
    End Sub
    Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click
        Dim new_form As New C3_2_P1
        new_form.Show()
        Me.Close()
    End Sub
    Private Sub MenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem34.Click
        Dim new_form As New C3_3_P1
        new_form.Show()
        Me.Close()
    End Sub
    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        Dim new_form As New C3_4_P1
        new_form.Show()
        Me.Close()
    End Sub
    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        Dim new_form As New C3_5_P1
        new_form.Show()
        Me.Close()
    End Sub
    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        Dim new_form As New C3_6_P1
        new_form.Show()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Entries 4.1 Intro and 4.2 Flop play both open C4_1o2_P1, so the two menu items lead to the
    ''' same page.
    ''' </summary>
    Private Sub MenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem35.Click
        Dim new_form As New C4_1o2_P1
        new_form.Show()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Same target as MenuItem35 above.
    ''' </summary>
    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem25.Click
        Dim new_form As New C4_1o2_P1
        new_form.Show()
        Me.Close()
    End Sub
    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        Dim new_form As New C4_3_P1
        new_form.Show()
        Me.Close()
    End Sub
    Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
        Dim new_form As New C4_4_P1
        new_form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
        Dim new_form As New C5_1_P1
        new_form.Show()
        Me.Close()
    End Sub
    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        Dim new_form As New C5_2_P1
        new_form.Show()
        Me.Close()
    End Sub
    Private Sub MenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem32.Click
        Dim new_form As New C5_3_P1
        new_form.Show()
        Me.Close()
    End Sub
    ''' <summary>
    ''' help_short is shared state that is not declared on this page. The help window is shown only
    ''' while the flag is 0, and the flag is then set to 1, so further clicks do nothing until
    ''' something sets it back to 0.
    ''' </summary>
    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        Dim new_form As New help
        If help_short = 0 Then
            new_form.Show()
            help_short = 1
            new_form.Activate()
        End If
    End Sub
    ''' <summary>
    ''' The glossary follows the same rule as help, using glossary_short: it opens only when the
    ''' flag is 0 and sets it to 1 after showing.
    ''' </summary>
    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Dim new_form As New Dictionary
        If glossary_short = 0 Then
            new_form.Show()
            new_form.Activate()
            glossary_short = 1
        End If
    End Sub
    ''' <summary>
    ''' The program information window follows the same rule, using sw_info_short.
    ''' </summary>
    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        Dim new_form As New SW_Info
        If sw_info_short = 0 Then
            new_form.Show()
            new_form.Activate()
            sw_info_short = 1
        End If
    End Sub
#End Region

    ''' <summary>
    ''' "Continue" moves forward to the second page of lesson 2.3.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click

            Dim new_form As New C2_3_P2
            new_form.Show()
            Me.Close()
    End Sub

    ''' <summary>
    ''' "Back" returns to the second page of lesson 2.2, the page before this lesson.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim new_form As New C2_2_P2
        new_form.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Hover effect: the button flattens and its text turns white while the mouse is over it.
    ''' MouseMove fires repeatedly, but the values it sets never change.
    ''' </summary>
    Private Sub Button26_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove
        Button26.FlatStyle = FlatStyle.Flat
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Puts back the Popup style and silver text that the designer set, so the button looks the
    ''' same as before the mouse entered.
    ''' </summary>
    Private Sub Button26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button26.MouseLeave
        Button26.FlatStyle = FlatStyle.Popup
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.Silver
    End Sub

    ''' <summary>
    ''' Same hover effect as Button26, applied to "Back".
    ''' </summary>
    Private Sub Button1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        Button1.FlatStyle = FlatStyle.Flat
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Restores the designer's Popup style and silver text for "Back".
    ''' </summary>
    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.FlatStyle = FlatStyle.Popup
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.Silver
    End Sub

    ''' <summary>
    ''' Hands the address to the Windows shell, which opens it in the default web browser. This page
    ''' stays open and shown.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        System.Diagnostics.Process.Start("http://www.cardroom-guide.example/reviews.htm")
    End Sub
End Class
