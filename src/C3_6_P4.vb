Partial Public Class C3_6_P4

    ''' <summary>
    ''' Shows one illustrated page of chapter 3.6 and moves the reader between tutorial pages.
    ''' Every navigation handler builds a fresh page form, shows it and then closes this one, so
    ''' no page state carries over and Back and Continue always lead to the same neighbouring
    ''' pages. The Help menu entries work differently: each opens a side window only once,
    ''' guarded by a shared flag that is set to 1 after the first opening. The two buttons get a
    ''' hover look from paired mouse handlers. The web menu entry hands a web address to the
    ''' system shell.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub C3_6_P4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim C3_6_P3 As New C3_6_P3
        C3_6_P3.Show()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim C4_1o2_P1 As New C4_1o2_P1
        C4_1o2_P1.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens no new form. It only closes this page, which leaves the reader on whatever window
    ''' is already open beneath it.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Every chapter handler keeps the same order: it makes and shows a new instance of the
    ''' target page, then closes this one, so a tutorial page stays visible throughout. Because
    ''' the instance is new each time, the target always starts from its designer layout.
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
    ''' Entries 4.1 and 4.2 open the same page form, and the Continue button leads there too, so
    ''' all three must change together.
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
    ''' A new help form is built on every click, but it is shown only while help_short is 0. The
    ''' flag is then set to 1, so later clicks build a form that is never shown, and this class
    ''' never sets the flag back to 0.
    ''' </summary>
    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        Dim help As New help
        If help_short = 0 Then
            help.Show()
            help_short = 1
            help.Activate()
        End If
    End Sub

    ''' <summary>
    ''' Follows the same once-only pattern as help, keyed on glossary_short. Here Activate runs
    ''' before the flag is set, which changes nothing because both steps run in the same click.
    ''' </summary>
    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Dim Dictionary As New Dictionary
        If glossary_short = 0 Then
            Dictionary.Show()
            Dictionary.Activate()
            glossary_short = 1
        End If
    End Sub

    ''' <summary>
    ''' Follows the same once-only pattern, keyed on sw_info_short, for the program information
    ''' window.
    ''' </summary>
    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        Dim sw_info As New SW_Info
        If sw_info_short = 0 Then
            sw_info.Show()
            sw_info.Activate()
            sw_info_short = 1
        End If
    End Sub

    ''' <summary>
    ''' Continue goes forward to the page that also follows this chapter in the menu, again as a
    ''' new instance.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim C4_1o2_P1 As New C4_1o2_P1
        C4_1o2_P1.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Back returns to the previous page of this chapter. The target is a new instance, so that
    ''' page does not keep any earlier scroll position or state.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim C3_6_P3 As New C3_6_P3
        C3_6_P3.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' MouseMove fires repeatedly while the pointer moves over the button. Setting the same
    ''' three values each time has no further effect, and the flat white look marks the hover
    ''' state.
    ''' </summary>
    Private Sub Button26_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove
        Button26.FlatStyle = FlatStyle.Flat
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Restores exactly the style the designer gives Button26: Popup, black and silver. If the
    ''' designer values change, these must change with them, or the button will look different
    ''' after its first hover.
    ''' </summary>
    Private Sub Button26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button26.MouseLeave
        Button26.FlatStyle = FlatStyle.Popup
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.Silver
    End Sub

    ''' <summary>
    ''' Gives Button1 the same hover look as Button26, so both buttons behave alike.
    ''' </summary>
    Private Sub Button1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        Button1.FlatStyle = FlatStyle.Flat
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Restores Button1's designer style and must be kept in step with it, as for Button26.
    ''' </summary>
    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.FlatStyle = FlatStyle.Popup
        Button1.BackColor = Color.Black
        Button1.ForeColor = Color.Silver
    End Sub

    ''' <summary>
    ''' Process.Start with a web address passes it to the shell, which opens it in the default
    ''' browser. The tutorial page stays open.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        System.Diagnostics.Process.Start("http://www.zalrefen.com/reviews.htm")
    End Sub
End Class
