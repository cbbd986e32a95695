''' <summary>
''' Each page change builds a fresh instance of the target form, shows it, then closes this one. No
''' page object is reused and nothing carries over between pages. The "-" separators and the
''' numbered chapter headings in the Go to menu have no handlers, so only the indented section
''' entries navigate.
''' </summary>
Public Class C3_3_P6

    ''' <summary>
    ''' InitializeComponent must run before anything touches the controls. It creates the menu,
    ''' buttons, picture and label and assigns them to the WithEvents fields, which is what attaches
    ''' the Handles clauses below.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim nextform As New C3_4_P1
        nextform.Show()
        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim nextform As New C3_3_P5
        nextform.Show()
        Me.Close()

    End Sub

    Private Sub Button5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button5.MouseMove
        Dim oldImage As Image = Button5.Image
        Button5.Image = Nothing
        If oldImage IsNot Nothing Then oldImage.Dispose()
        Button5.ForeColor = System.Drawing.Color.White
    End Sub

    Private Sub Button2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button2.MouseMove
        Dim oldImage As Image = Button2.Image
        Button2.Image = Nothing
        If oldImage IsNot Nothing Then oldImage.Dispose()
        Button2.ForeColor = System.Drawing.Color.White
    End Sub

    Private Sub Button2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Button2.ForeColor = System.Drawing.Color.Black
        Button2.Image = Image.FromFile("c:\Företaget\VB\Images\ej kort\silver60%.jpg")
    End Sub

    Private Sub Button5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseLeave
        Button5.ForeColor = System.Drawing.Color.Black
        Button5.Image = Image.FromFile("c:\Företaget\VB\Images\ej kort\silver60%.jpg")
    End Sub

    Private Sub C3_3_P6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Main interface opens no new form; it only closes this page.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The chapter menu handlers all follow the same order: show the target page first, then close
    ''' this one, so a page is always on screen during the switch. Each one opens the first page of
    ''' the chosen section.
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Dim nextform As New _1_1_Intro
        nextform.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Dim nextform As New _1_2_Definition_of_hands
        nextform.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Dim nextform As New _1_3_HoldemRules
        nextform.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Dim nextform As New C2_1_P1
        nextform.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Dim nextform As New C2_2_P1
        nextform.Show()
        Me.Close()
    End Sub


    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Dim nextform As New C2_3_P1
        nextform.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem38.Click
        Dim nextform As New C2_4_P1
        nextform.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        Dim nextform As New C3_1_P1
        nextform.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click
        Dim nextform As New C3_2_P1
        nextform.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem34.Click
        Dim nextform As New C3_3_P1
        nextform.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' This opens the same page as the Continue button, because 3.4 Other draws follows this last
    ''' straight-draw page.
    ''' </summary>
    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        Dim nextform As New C3_4_P1
        nextform.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        Dim nextform As New C3_5_P1
        nextform.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        Dim nextform As New C3_6_P1
        nextform.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Both 4.1 Intro and 4.2 Flop play open C4_1o2_P1, so the two menu entries land on one shared
    ''' page.
    ''' </summary>
    Private Sub MenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem35.Click
        Dim nextform As New C4_1o2_P1
        nextform.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem25.Click
        Dim nextform As New C4_1o2_P1
        nextform.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        Dim nextform As New C4_3_P1
        nextform.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
        Dim nextform As New C4_4_P1
        nextform.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
        Dim nextform As New C5_1_P1
        nextform.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        Dim nextform As New C5_2_P1
        nextform.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem32.Click
        Dim nextform As New C5_3_P1
        nextform.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' help_short gates the help window. At 0 the form is shown, brought to the front and the flag
    ''' becomes 1. Any other value matches no Case, so later clicks do nothing. A help instance is
    ''' still constructed on every click, but it is displayed only in the 0 case.
    ''' </summary>
    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        Dim nextform As New help
        Select Case help_short
            'if the form hasn´t already been loaded...
            Case 0
                'Load that form!
                nextform.Show()
                'change value to avoid that it´ll be loaded again...
                help_short = 1
                nextform.Activate()
        End Select
    End Sub

    ''' <summary>
    ''' This works like the help entry but uses glossary_short and the Dictionary form. Activate
    ''' runs before the flag is set here; the order has no visible effect, since both happen in the
    ''' same click.
    ''' </summary>
    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Dim nextform As New Dictionary
        Select Case glossary_short
            'if the form hasn´t already been loaded...
            Case 0
                'Load that form!
                nextform.Show()
                nextform.Activate()
                'change value to avoid that it´ll be loaded again...
                glossary_short = 1
        End Select
    End Sub

    ''' <summary>
    ''' This is the same show-once pattern, keyed on sw_info_short. After the first click sets the
    ''' flag to 1, the SW_Info form is not opened again from here.
    ''' </summary>
    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        Dim nextform As New SW_Info
        Select Case sw_info_short
            'if the form hasn´t already been loaded...
            Case 0
                'Load that form!
                nextform.Show()
                nextform.Activate()
                'change value to avoid that it´ll be loaded again...
                sw_info_short = 1
        End Select
    End Sub

    ''' <summary>
    ''' Continue moves forward out of section 3.3 to the first page of 3.4.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim nextform As New C3_4_P1
        nextform.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Back returns to C3_3_P5, the previous page of the straight-draw section.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim nextform As New C3_3_P5
        nextform.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' MouseMove fires repeatedly while the pointer is over the button. Writing the same three
    ''' values each time is harmless, because the result does not depend on how often it runs.
    ''' </summary>
    Private Sub Button26_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove
        Button26.FlatStyle = FlatStyle.Flat
        Button26.BackColor = System.Drawing.Color.Black
        Button26.ForeColor = System.Drawing.Color.White
    End Sub

    ''' <summary>
    ''' This restores exactly the designer values for Button26 (Popup, black back, silver text). If
    ''' the designer look changes, these lines must change with it, or the button will switch style
    ''' after the first hover.
    ''' </summary>
    Private Sub Button26_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.MouseLeave
        Button26.FlatStyle = FlatStyle.Popup
        Button26.BackColor = System.Drawing.Color.Black
        Button26.ForeColor = System.Drawing.Color.Silver
    End Sub

    ''' <summary>
    ''' This is the same hover highlight as Continue: a flat style with white text on black.
    ''' </summary>
    Private Sub Button1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        Button1.FlatStyle = FlatStyle.Flat
        Button1.BackColor = System.Drawing.Color.Black
        Button1.ForeColor = System.Drawing.Color.White
    End Sub

    ''' <summary>
    ''' This resets Back to its designer appearance. It must stay in step with the Button1 settings
    ''' in InitializeComponent, just as the Continue handler does.
    ''' </summary>
    Private Sub Button1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.FlatStyle = FlatStyle.Popup
        Button1.BackColor = System.Drawing.Color.Black
        Button1.ForeColor = System.Drawing.Color.Silver
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Passing a URL to Process.Start hands it to the shell, which opens it in the default
        ' browser. The application does not wait for the page or track the browser process.
        System.Diagnostics.Process.Start("http://www.poker-reviews.example/reviews.htm")
    End Sub
End Class
