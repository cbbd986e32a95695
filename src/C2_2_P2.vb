''' <summary>
''' Shows one lesson image from the starting-hands part of the Hold'em tutorial and moves the user
''' to other pages. Every navigation handler follows the same pattern: it creates a new instance of
''' the target page, shows it, then closes this one. Only the newly shown page stays open, and no
''' state carries over between visits. The help, glossary and program-info windows are guarded by
''' shared flags in Module1, so each opens only while its flag is 0. The Back and Continue buttons
''' switch their style and text colour on hover and return to their designer look when the pointer
''' leaves.
''' </summary>
Public Class C2_2_P2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent creates the menu, both buttons, the picture and the label. Any added
    ''' code that touches those controls must come after it, or the fields are still Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim C2_2_P1 As New C2_2_P1
        C2_2_P1.Show()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim C2_3_P1 As New C2_3_P1
        C2_3_P1.Show()
        Me.Close()
    End Sub

    Private Sub C2_2_P2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Only closes this page and opens no other form here. Whatever window is behind it is what the
    ''' user sees next.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each chapter handler maps one menu entry to one page's form, for example "1.1 Intro" to
    ''' _1_1_Intro. The entry text is set in InitializeComponent, so changing a target means keeping
    ''' the text and the handler in step.
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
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

    ''' <summary>
    ''' The "2.2 Starting hands" entry opens C2_2_P1, the first page of this section. It is the same
    ''' form the Back button opens.
    ''' </summary>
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
    ''' Both the "4.1 Intro" entry and the "4.2 Flop play" entry (MenuItem25) open C4_1o2_P1.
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
    ''' A help form is created on every click but shown only when help_short is 0. After the flag is
    ''' set to 1, later clicks build a form and discard it unshown until other code puts the flag
    ''' back to 0.
    ''' </summary>
    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        Dim help As New help
        If Module1.help_short = 0 Then
            help.Show()
            Module1.help_short = 1
            help.Activate()
        End If
    End Sub

    ''' <summary>
    ''' Same guard as the help item, using glossary_short. Here Activate runs before the flag is
    ''' set, which makes no difference to the result.
    ''' </summary>
    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Dim Dictionary As New Dictionary
        If Module1.glossary_short = 0 Then
            Dictionary.Show()
            Dictionary.Activate()
            Module1.glossary_short = 1
        End If
    End Sub

    ''' <summary>
    ''' Same one-at-a-time guard, using sw_info_short for the program-info window.
    ''' </summary>
    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        Dim SW_Info As New SW_Info
        If Module1.sw_info_short = 0 Then
            SW_Info.Show()
            SW_Info.Activate()
            Module1.sw_info_short = 1
        End If
    End Sub

    ''' <summary>
    ''' Continue goes to C2_3_P1, the same page as the "2.3 Betting" menu entry. The new page is
    ''' shown before Close runs, so a window is always open during the switch.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim C2_3_P1 As New C2_3_P1
        C2_3_P1.Show()
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim C2_2_P1 As New C2_2_P1
        C2_2_P1.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' MouseMove fires repeatedly while the pointer moves over the button, so these same values are
    ''' reassigned each time. That is harmless because they don't change.
    ''' </summary>
    Private Sub Button26_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove
        Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button26.BackColor = System.Drawing.Color.Black
        Button26.ForeColor = System.Drawing.Color.White


    End Sub

    ''' <summary>
    ''' Restores exactly the Popup style, black background and silver text set in
    ''' InitializeComponent. If the designer values change, these must change too, or the button
    ''' will look different after the first hover.
    ''' </summary>
    Private Sub Button26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button26.MouseLeave
        Button26.FlatStyle = System.Windows.Forms.FlatStyle.Popup

        Button26.BackColor = System.Drawing.Color.Black
        Button26.ForeColor = System.Drawing.Color.Silver

    End Sub

    Private Sub Button1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button1.BackColor = System.Drawing.Color.Black
        Button1.ForeColor = System.Drawing.Color.White
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Button1.BackColor = System.Drawing.Color.Black
        Button1.ForeColor = System.Drawing.Color.Silver

    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Process.Start with a web address hands it to the Windows shell, which opens it in the
        ' default browser. This form stays open.
        System.Diagnostics.Process.Start("http://www.lowlimitpro.com/reviews.htm")
    End Sub
End Class
