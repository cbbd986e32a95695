Partial Public Class C1_3_P2

    ''' <summary>
    ''' Builds the page. The designer's InitializeComponent must run before anything else here,
    ''' because every handler below uses the buttons and menu items it creates and connects through
    ''' their Handles clauses.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frmchild As New _1_3_HoldemRules()
        frmchild.Show()
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frmchild As New sub1_3_1()
        frmchild.Show()
        Me.Close()
    End Sub

    Private Sub C1_3_P2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Closes this page without opening another one, so whatever window is still open decides what
    ''' the user sees next.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Every chapter item follows the same pattern: create a new instance of the target page, show
    ''' it, then close this page. Pages are therefore never reused, and the new window is on screen
    ''' before this one goes away. To add a chapter, copy this shape and add a Handles clause for
    ''' the new menu item.
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Dim frmchild As New _1_1_Intro()
        frmchild.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Dim frmchild As New _1_2_Definition_of_hands()
        frmchild.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Dim frmchild As New _1_3_HoldemRules()
        frmchild.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Dim frmchild As New C2_1_P1()
        frmchild.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Dim frmchild As New C2_2_P1()
        frmchild.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Dim frmchild As New C2_3_P1()
        frmchild.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem38.Click
        Dim frmchild As New C2_4_P1()
        frmchild.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        Dim frmchild As New C3_1_P1()
        frmchild.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click
        Dim frmchild As New C3_2_P1()
        frmchild.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem34.Click
        Dim frmchild As New C3_3_P1()
        frmchild.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        Dim frmchild As New C3_4_P1()
        frmchild.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        Dim frmchild As New C3_5_P1()
        frmchild.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        Dim frmchild As New C3_6_P1()
        frmchild.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The menu items "4.1 Intro" and "4.2 Flop play" both open C4_1o2_P1, so both lead to the same
    ''' page.
    ''' </summary>
    Private Sub MenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem35.Click
        Dim frmchild As New C4_1o2_P1()
        frmchild.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem25.Click
        Dim frmchild As New C4_1o2_P1
        frmchild.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        Dim frmchild As New C4_3_P1()
        frmchild.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
        Dim frmchild As New C4_4_P1()
        frmchild.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
        Dim frmchild As New C5_1_P1()
        frmchild.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        Dim frmchild As New C5_2_P1()
        frmchild.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem32.Click
        Dim frmchild As New C5_3_P1()
        frmchild.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shows the help window only while the shared help_short flag is 0, then sets the flag to 1,
    ''' so later clicks on any page that checks this flag show nothing. The help instance is built
    ''' before the test, so on a repeat click it is created and left unshown. Nothing in this form
    ''' sets the flag back to 0.
    ''' </summary>
    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        Dim frmchild As New help

        If help_short = 0 Then
            frmchild.Show()
            help_short = 1
            frmchild.Activate()

        End If
    End Sub

    ''' <summary>
    ''' Uses the same one-window rule as the help item, keyed on glossary_short. Activate brings the
    ''' new glossary window to the front once it is shown.
    ''' </summary>
    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Dim frmchild As New Dictionary
        If glossary_short = 0 Then
            frmchild.Show()
            frmchild.Activate()
            glossary_short = 1
        End If
    End Sub

    ''' <summary>
    ''' Uses the same rule for the SW Info window, keyed on sw_info_short. The flag is set only
    ''' after Show and Activate have both run.
    ''' </summary>
    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        Dim frmchild As New SW_Info

        If sw_info_short = 0 Then
            frmchild.Show()
            frmchild.Activate()
            sw_info_short = 1
        End If
    End Sub

    ''' <summary>
    ''' Continue moves forward to sub1_3_1, showing the next page before this one closes, as the
    ''' menu items do.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim frmchild As New sub1_3_1()
        frmchild.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Back returns to _1_3_HoldemRules, the same page the "1.3 Hold'em rules" menu item opens.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim frmchild As New _1_3_HoldemRules()
        frmchild.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' MouseMove fires over and over while the pointer moves across the button, so these values are
    ''' reapplied each time. Together they give the hover look: flat style with white text on black.
    ''' </summary>
    Private Sub Button26_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove
        Me.Button26.FlatStyle = FlatStyle.Flat
        Me.Button26.BackColor = Color.Black
        Me.Button26.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Restores exactly the designer's starting look (Popup style, black background, silver text).
    ''' If the designer values change, change these too, or the button will not return to its
    ''' resting look after a hover.
    ''' </summary>
    Private Sub Button26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button26.MouseLeave
        Me.Button26.FlatStyle = FlatStyle.Popup
        Me.Button26.BackColor = Color.Black
        Me.Button26.ForeColor = Color.Silver
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    ''' <summary>
    ''' Back gets the same hover highlight as Continue, and its values must match those of Button26
    ''' for the two buttons to look alike.
    ''' </summary>
    Private Sub Button1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        Me.Button1.FlatStyle = FlatStyle.Flat
        Me.Button1.BackColor = Color.Black
        Me.Button1.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Back's resting look must also match its designer values: Popup style, black background,
    ''' silver text.
    ''' </summary>
    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Me.Button1.FlatStyle = FlatStyle.Popup
        Me.Button1.BackColor = Color.Black
        Me.Button1.ForeColor = Color.Silver
    End Sub

    ''' <summary>
    ''' Process.Start passes the address to the Windows shell, which opens it in the default browser
    ''' while this form stays open. Any exception raised by the start is not caught in this handler.
    ''' </summary>
    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        System.Diagnostics.Process.Start("http://www.poker-reviews.example/reviews.htm")
    End Sub
End Class
