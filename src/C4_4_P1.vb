''' <summary>
''' Shows one lesson page (a title, a picture, and Back and Continue buttons) and routes the user to
''' other forms. Every navigation handler follows the same order: build the target form, show it,
''' then close this one, so one lesson window replaces another instead of stacking. The Help menu
''' entries instead open companion windows beside the lesson, and shared flags set to 1 on first
''' open keep them from opening twice. Hover handlers switch the two buttons between a flat
''' white-text look and their popup silver resting look, and a weblink entry hands a web address to
''' the shell.
''' </summary>
Public Class C4_4_P1

    ''' <summary>
    ''' InitializeComponent builds the controls and menus, and assigning each WithEvents field there
    ''' attaches the Handles-marked methods below, so none of them can fire before it runs.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim form As New C4_4_P2()
        form.Show()
        Me.Close()

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim form As New C4_3_P3()
        form.Show()
        Me.Close()
    End Sub

    Private Sub C4_4_P1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Only closes this page and opens no replacement form, so what stays on screen afterwards is
    ''' decided outside this class.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Menu jumps use the same show-then-close order, and each visit gets a new instance of the
    ''' target form.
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
    ''' Entries 4.1 and 4.2 both open C4_1o2_P1, so the two menu items lead to the same page.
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
    ''' A help form is constructed on every click but shown only while help_short is 0. The flag is
    ''' then set to 1, so later clicks here do nothing unless something sets it back to 0. Unlike
    ''' lesson jumps, this page stays open.
    ''' </summary>
    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        Dim form As New help
        If help_short = 0 Then
            form.Show()
            help_short = 1
            form.Activate()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Uses the same one-window guard as Help, keyed on glossary_short; the form is shown and
    ''' activated before the flag flips, which has the same effect.
    ''' </summary>
    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Dim form As New Dictionary
        If glossary_short = 0 Then
            form.Show()
            form.Activate()
            glossary_short = 1
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Uses the same guard again, keyed on sw_info_short.
    ''' </summary>
    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        Dim form As New SW_Info
        If sw_info_short = 0 Then
            form.Show()
            form.Activate()
            sw_info_short = 1
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Continue moves forward to the next page of lesson 4.4 in the show-then-close order.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim form As New C4_4_P2
        form.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Back returns to the last page of lesson 4.3.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim form As New C4_3_P3
        form.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' MouseMove fires repeatedly while the pointer is over the button, reassigning the same values
    ''' each time, which leaves the result unchanged.
    ''' </summary>
    Private Sub Button26_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove
        Button26.FlatStyle = Windows.Forms.FlatStyle.Flat
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Restores exactly the FlatStyle and colors the designer gives Button26, so leaving undoes the
    ''' hover look; BackColor is black in both states.
    ''' </summary>
    Private Sub Button26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button26.MouseLeave
        Button26.FlatStyle = Windows.Forms.FlatStyle.Popup
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.Silver
    End Sub
    ''' <summary>
    ''' Gives the Back button the same hover look as Continue.
    ''' </summary>
    Private Sub Button1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        Button1.FlatStyle = Windows.Forms.FlatStyle.Flat
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Restores Back's designer look, Popup with silver text.
    ''' </summary>
    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.FlatStyle = Windows.Forms.FlatStyle.Popup
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.Silver
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Process.Start hands the address to the Windows shell, which opens it in the default
        ' browser, and this form stays open.
        Process.Start("http://www.cardroomguide.example/reviews.htm")
    End Sub
End Class
