Option Strict Off
Option Explicit On
''' <summary>
''' One tutorial page (section 3.4) as a Windows form. Every navigation handler replaces this window
''' with a newly built target page instead of reusing an open one, so no page instance is kept once
''' the user moves on.
''' </summary>
Public Class C3_4_P1

    ''' <summary>
    ''' The Handles clauses below only take effect once InitializeComponent has assigned the
    ''' WithEvents menu and button fields, so nothing should touch those controls before this call.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim form As New C3_5_P1
        form.Show()
        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim form As New C3_3_P6
        form.Show()
        Me.Close()
    End Sub

    Private Sub C3_4_P1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' This is the only navigation entry that closes the page without opening a replacement form.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        ' Returns to main interface
        Me.Close()
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        ' Each chapter entry follows the same order: build the target page, show it, then close
        ' this one. The next page is therefore already on screen when this window goes away, and
        ' since it is not owned by this form, it stays open after Me.Close.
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

    ''' <summary>
    ''' Opens a new instance of this same page and closes the current one, which brings the page
    ''' back to the state the designer sets.
    ''' </summary>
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
    ''' This entry (4.1 Intro) and MenuItem25 (4.2 Flop play) both open C4_1o2_P1, so the two menu
    ''' lines lead to the same page.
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
    ''' help_short is a flag declared outside this class. At 0 the help window may be opened, and it
    ''' is set to 1 right after showing, so later clicks here open nothing more while it stays 1.
    ''' </summary>
    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        ' The window is built before the flag check, so when help_short is already 1 a new
        ' instance is created and left unshown.
        Dim HelpWindow As New help
        If help_short = 0 Then
            HelpWindow.Show()
            help_short = 1
            HelpWindow.Activate()
        End If
    End Sub

    ''' <summary>
    ''' Same once-only rule as Help, with glossary_short as the flag. Here Activate runs before the
    ''' flag is set, which makes no difference to the result.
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
    ''' Same once-only rule for the program info window, guarded by sw_info_short.
    ''' </summary>
    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        Dim InfoWindow As New SW_Info
        If sw_info_short = 0 Then
            InfoWindow.Show()
            InfoWindow.Activate()
            sw_info_short = 1
        End If
    End Sub
    ''' <summary>
    ''' Continue button: goes forward to C3_5_P1, the same page the 3.5 Summary menu entry opens.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim form As New C3_5_P1
        form.Show()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Back button: returns to C3_3_P6, using the same show-then-close order as the menu entries.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim form As New C3_3_P6
        form.Show()
        Me.Close()
    End Sub
    ''' <summary>
    ''' MouseMove fires on every pointer movement over the button, so these assignments repeat while
    ''' hovering. They give the highlighted look: flat style with white text.
    ''' </summary>
    Private Sub Button26_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove
        Button26.FlatStyle = FlatStyle.Flat
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.White
    End Sub
    ''' <summary>
    ''' Restores the look the designer sets (Popup style, silver text on black), so the button
    ''' returns to its resting appearance when the pointer leaves.
    ''' </summary>
    Private Sub Button26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button26.MouseLeave
        Button26.FlatStyle = FlatStyle.Popup
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.Silver
    End Sub
    Private Sub Button1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        Button1.FlatStyle = FlatStyle.Flat
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.White
    End Sub
    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.FlatStyle = FlatStyle.Popup
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.Silver
    End Sub

    ''' <summary>
    ''' On .NET Framework, Process.Start with a URL hands it to the shell, which opens it in the
    ''' default browser. This form stays open.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        System.Diagnostics.Process.Start("http://www.cardroom-guide.example/reviews.htm")
    End Sub
End Class
