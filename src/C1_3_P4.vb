''' <summary>
''' Every navigation handler on this page follows one pattern. It creates the target page form,
''' shows it, then closes this one, so leaving the page always ends it rather than hiding it. The
''' help, glossary and info items work differently: they leave this page open and guard their window
''' with a shared flag.
''' </summary>
Public Class C1_3_P4

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim form As New sub1_3_1
        form.Show()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim form As New C1_3_P5
        form.Show()
        Me.Close()
    End Sub

    Private Sub C1_3_P4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' The "MAIN INTERFACE" item opens no form of its own; it only closes this page.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' These handlers match the "Go to" menu entries built in the designer one for one. The
    ''' separators and chapter headings have no handler, so clicking them does nothing.
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Dim form As New _1_1_Intro
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Dim form As New _1_2_Definition_of_hands
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        ' The "1.3 Hold'em rules" entry opens the first page of this same chapter as a new form,
        ' even though this page already belongs to that chapter.
        Dim form As New _1_3_HoldemRules
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Dim form As New C2_1_P1
        form.Show()
        Me.Close()
    End Sub

  
    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Dim form As New C2_2_P1
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Dim form As New C2_3_P1
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem38.Click
        Dim form As New C2_4_P1
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        Dim form As New C3_1_P1
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click
        Dim form As New C3_2_P1
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem34.Click
        Dim form As New C3_3_P1
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        Dim form As New C3_4_P1
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        Dim form As New C3_5_P1
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        Dim form As New C3_6_P1
        form.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Both "4.1 Intro" and "4.2 Flop play" open the same page, C4_1o2_P1.
    ''' </summary>
    Private Sub MenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem35.Click
        Dim form As New C4_1o2_P1
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem25.Click
        Dim form As New C4_1o2_P1
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        Dim form As New C4_3_P1
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
        Dim form As New C4_4_P1
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
        Dim form As New C5_1_P1
        form.Show()
        Me.Close()
    End Sub


    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        Dim form As New C5_2_P1
        form.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem32.Click
        Dim form As New C5_3_P1
        form.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' A new help form is built on every click, but it is shown only while help_short is 0, and
    ''' then the flag is set to 1. Any later click builds an object that is never shown. For
    ''' example, the first click opens the window, and a second click made while the flag is still 1
    ''' shows nothing.
    ''' </summary>
    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click

        Dim form As New help

        If help_short = 0 Then
            form.Show()

            help_short = 1

            form.Activate()
        End If
    End Sub

    ''' <summary>
    ''' The glossary item uses the same guard with glossary_short. Here the flag is set after
    ''' Activate rather than before, which changes nothing because the whole handler runs in one
    ''' pass on the UI thread.
    ''' </summary>
    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click

        Dim form As New Dictionary

        If glossary_short = 0 Then
            form.Show()

            form.Activate()

            glossary_short = 1
        End If
    End Sub

    ''' <summary>
    ''' The program info item uses the same once-only guard, keyed on sw_info_short, with the same
    ''' order of steps as the glossary item.
    ''' </summary>
    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        Dim form As New SW_Info

        If sw_info_short = 0 Then
            form.Show()

            form.Activate()

            sw_info_short = 1
        End If
    End Sub

    ''' <summary>
    ''' Continue moves forward to the next page of this chapter, C1_3_P5.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim form As New C1_3_P5
        form.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Back returns to the page sub1_3_1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim form As New sub1_3_1
        form.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' MouseMove fires again and again while the pointer moves over the button, so these three
    ''' assignments repeat each time. Together they give the hover look of a flat button with white
    ''' text.
    ''' </summary>
    Private Sub Button26_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove
        Button26.FlatStyle = Windows.Forms.FlatStyle.Flat
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' This restores exactly the style the designer set (Popup, black background, silver text), so
    ''' hovering leaves no lasting change.
    ''' </summary>
    Private Sub Button26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button26.MouseLeave
        Button26.FlatStyle = Windows.Forms.FlatStyle.Popup
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.Silver
    End Sub

    ''' <summary>
    ''' Back uses the same pair of hover and leave handlers as the Continue button.
    ''' </summary>
    Private Sub Button1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        Button1.FlatStyle = Windows.Forms.FlatStyle.Flat
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.White
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.FlatStyle = Windows.Forms.FlatStyle.Popup
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.Silver
    End Sub

    ''' <summary>
    ''' Passing a web address to Process.Start has the shell open it in the default browser. This
    ''' page stays open, and no check is made on whether the launch worked.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        System.Diagnostics.Process.Start("http://www.poker-reviews.example/reviews.htm")
    End Sub
End Class
