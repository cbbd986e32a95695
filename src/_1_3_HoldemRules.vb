Imports System.Drawing
Imports System.Windows.Forms

''' <summary>
''' One lesson page. Each navigation handler builds the target page, shows it, then closes this
''' form, so only one lesson window stays open at a time.
''' </summary>
Public Class _1_3_HoldemRules

    ''' <summary>
    ''' InitializeComponent creates the controls and attaches the WithEvents handlers below, so it
    ''' must run before any of them is used.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim H_R = New C1_3_P2()
        H_R.Show()
        Me.Close()

    End Sub

    Private Sub _1_3_HoldemRules_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim D = New _1_2_Definition_of_hands()
        D.Show()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Unlike the other menu handlers, this one opens no page and only closes this form.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem5.Click

        Me.Close()

    End Sub

    Private Sub MenuItem6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem6.Click

        Dim D = New _1_1_Intro()
        D.Show()
        Me.Close()

    End Sub

    Private Sub MenuItem7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem7.Click

        Dim D = New _1_2_Definition_of_hands()
        D.Show()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Opens a fresh copy of this same page and closes the current one, so the page starts again
    ''' from its designer state, with scrolling and button styles reset.
    ''' </summary>
    Private Sub MenuItem8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem8.Click

        Dim D = New _1_3_HoldemRules()
        D.Show()
        Me.Close()

    End Sub

    Private Sub MenuItem10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem10.Click

        Dim B = New C2_1_P1()
        B.Show()
        Me.Close()

    End Sub

    Private Sub MenuItem11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem11.Click

        Dim B = New C2_2_P1()
        B.Show()
        Me.Close()

    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub MenuItem12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem12.Click

        Dim B = New C2_3_P1()
        B.Show()
        Me.Close()

    End Sub

    Private Sub MenuItem38_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem38.Click

        Dim B = New C2_4_P1()
        B.Show()
        Me.Close()

    End Sub

    Private Sub MenuItem13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem13.Click

        Dim B = New C3_1_P1()
        B.Show()
        Me.Close()

    End Sub

    Private Sub MenuItem33_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem33.Click

        Dim B = New C3_2_P1()
        B.Show()
        Me.Close()

    End Sub

    Private Sub MenuItem34_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem34.Click

        Dim B = New C3_3_P1()
        B.Show()
        Me.Close()

    End Sub

    Private Sub MenuItem23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem23.Click

        Dim B = New C3_4_P1()
        B.Show()
        Me.Close()

    End Sub

    Private Sub MenuItem14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem14.Click

        Dim B = New C3_5_P1()
        B.Show()
        Me.Close()

    End Sub

    Private Sub MenuItem24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem24.Click

        Dim B = New C3_6_P1()
        B.Show()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Both the 4.1 and 4.2 entries open the same C4_1o2_P1 form, so the two sections share one
    ''' starting page.
    ''' </summary>
    Private Sub MenuItem35_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem35.Click

        Dim B = New C4_1o2_P1()
        B.Show()
        Me.Close()

    End Sub

    Private Sub MenuItem25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem25.Click

        Dim B = New C4_1o2_P1()
        B.Show()
        Me.Close()

    End Sub

    Private Sub MenuItem26_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem26.Click

        Dim B = New C4_3_P1()
        B.Show()
        Me.Close()

    End Sub

    Private Sub MenuItem27_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem27.Click

        Dim B = New C4_4_P1()
        B.Show()
        Me.Close()

    End Sub

    Private Sub MenuItem30_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem30.Click

        Dim B = New C5_1_P1()
        B.Show()
        Me.Close()

    End Sub

    Private Sub MenuItem31_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem31.Click

        Dim B = New C5_2_P1()
        B.Show()
        Me.Close()

    End Sub

    Private Sub MenuItem32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem32.Click

        Dim B = New C5_3_P1()
        B.Show()
        Me.Close()

    End Sub

    ''' <summary>
    ''' The help window is shown only while help_short is 0, and the flag is then set to 1, so
    ''' further clicks show no second copy while it stays 1. A help instance is still constructed on
    ''' every click.
    ''' </summary>
    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click

        Dim H_W = New help
        If help_short = 0 Then
            H_W.Show()
            help_short = 1
            H_W.Activate()
        End If

    End Sub

    ''' <summary>
    ''' Works like the help handler, using glossary_short. The flag is set only after Show and
    ''' Activate, whereas the help handler sets it before Activate. Neither order affects the result
    ''' here.
    ''' </summary>
    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click

        Dim H_W = New Dictionary()
        If glossary_short = 0 Then
            H_W.Show()
            H_W.Activate()
            glossary_short = 1
        End If

    End Sub

    ''' <summary>
    ''' Works like the glossary handler, using sw_info_short as the guard.
    ''' </summary>
    Private Sub MenuItem42_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem42.Click

        Dim H_W = New SW_Info()
        If sw_info_short = 0 Then
            H_W.Show()
            H_W.Activate()
            sw_info_short = 1
        End If

    End Sub

    ''' <summary>
    ''' Continue moves forward to the second part of this lesson, C1_3_P2. The next page is shown
    ''' before this form closes, so a window is always on screen.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click

        Dim H_R = New C1_3_P2()
        H_R.Show()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Back returns to lesson 1.2, the same target as the 1.2 menu entry.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim D = New _1_2_Definition_of_hands()
        D.Show()
        Me.Close()

    End Sub

    ''' <summary>
    ''' This is the hover style. MouseMove fires again on every pointer move over the button, but
    ''' setting the same three values each time changes nothing after the first event.
    ''' </summary>
    Private Sub Button26_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove

        Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button26.BackColor = System.Drawing.Color.Black
        Button26.ForeColor = System.Drawing.Color.White

    End Sub

    ''' <summary>
    ''' Restores the designer values (Popup, Black, Silver). If the button's look in the designer
    ''' changes, these values must change with it, or the button will not return to its original
    ''' style after a hover.
    ''' </summary>
    Private Sub Button26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button26.MouseLeave

        Button26.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Button26.BackColor = System.Drawing.Color.Black
        Button26.ForeColor = System.Drawing.Color.Silver

    End Sub

    ''' <summary>
    ''' Mirrors the Continue button's leave handler and likewise must match Button1's designer
    ''' settings.
    ''' </summary>
    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave

        Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Button1.BackColor = System.Drawing.Color.Black
        Button1.ForeColor = System.Drawing.Color.Silver

    End Sub

    ''' <summary>
    ''' Same hover style as Continue, so the two buttons react the same way.
    ''' </summary>
    Private Sub Button1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove

        Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button1.BackColor = System.Drawing.Color.Black
        Button1.ForeColor = System.Drawing.Color.White

    End Sub

    ''' <summary>
    ''' On .NET Framework, Process.Start with a URL string goes through the shell, so the page opens
    ''' in the user's default browser. This form stays open. If no handler is registered for the
    ''' URL, Process.Start throws and nothing catches it here.
    ''' </summary>
    Private Sub MenuItem4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem4.Click

        System.Diagnostics.Process.Start("http://www.cardroomguide.example/reviews.htm")

    End Sub
End Class
