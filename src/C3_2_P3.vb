''' <summary>
''' Shows one page of the flush-draws lesson and lets the reader move to any other page of the
''' course. Every navigation handler creates a fresh instance of the target page form, shows it,
''' then closes this one. As a result, only one lesson page stays open, and no page state carries
''' over between visits. The Help menu windows work differently: each opens only while its shared
''' flag reads 0, and this page stays open. The Continue and Back buttons get a hover highlight from
''' paired MouseMove and MouseLeave handlers, which restore the designer's look when the pointer
''' leaves.
''' </summary>
Public Class C3_2_P3
    Inherits System.Windows.Forms.Form

    Public Sub New()
	    MyBase.New()

	    'This call is required by the Windows Form Designer.
	    InitializeComponent()

	    'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim f As New C3_3_P1
        f.Show()
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim f As New C3_2_P2
        f.Show()
        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub C3_2_P3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        ' Closes this page without opening another, so the reader is left with whatever window is
        ' still open behind it.
        Me.Close()
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Dim f As New _1_1_Intro
        ' Show comes before Close so that some window is on screen at every moment; the target is
        ' a new instance, so it always starts from its designer state rather than where the reader
        ' last left it.
        f.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Dim f As New _1_2_Definition_of_hands
        f.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Dim f As New _1_3_HoldemRules
        f.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Dim f As New C2_1_P1
        f.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Dim f As New C2_2_P1
        f.Show()
        Me.Close()

    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Dim f As New C2_3_P1
        f.Show()
        Me.Close()
    End Sub


    Private Sub MenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem38.Click
        Dim f As New C2_4_P1
        f.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        Dim f As New C3_1_P1
        f.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click
        Dim f As New C3_2_P1
        f.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem34.Click
        Dim f As New C3_3_P1
        f.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        Dim f As New C3_4_P1
        f.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        Dim f As New C3_5_P1
        f.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        Dim f As New C3_6_P1
        f.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem35.Click
        ' Both "4.1 Intro" and "4.2 Flop play" (MenuItem25 below) open C4_1o2_P1, so the two menu
        ' entries land on the same page.
        Dim f As New C4_1o2_P1
        f.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem25.Click
        Dim f As New C4_1o2_P1
        f.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        Dim f As New C4_3_P1
        f.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
        Dim f As New C4_4_P1
        f.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
        Dim f As New C5_1_P1
        f.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        Dim f As New C5_2_P1
        f.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem32.Click
        Dim f As New C5_3_P1
        f.Show()
        Me.Close()
    End Sub

    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        Dim f As New help
        ' help_short is shared beyond this form: 0 lets the help window open, and setting it to 1
        ' right after Show stops later clicks from showing a second one. A help form is
        ' constructed on every click, but it is shown only when the flag is 0.
        If help_short = 0 Then
            f.Show()
            help_short = 1
            f.Activate()
        End If
    End Sub

    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Dim f As New Dictionary
        ' Same gate as the Help item, keyed on glossary_short; Activate runs here before the flag
        ' is set, which does not change the outcome.
        If glossary_short = 0 Then
            f.Show()
            f.Activate()
            glossary_short = 1
        End If
    End Sub

    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        Dim f As New SW_Info
        ' Same gate again, keyed on sw_info_short.
        If sw_info_short = 0 Then
            f.Show()
            f.Activate()
            sw_info_short = 1
        End If
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        ' Continue leads to 3.3 Straight draws, the next lesson page after this one.
        Dim f As New C3_3_P1
        f.Show()
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Back returns to the previous page of this lesson.
        Dim f As New C3_2_P2
        f.Show()

        Me.Close()

    End Sub

    Private Sub Button26_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove
        ' MouseMove fires repeatedly while the pointer moves over the button, but reassigning the
        ' same values each time leaves the look unchanged.
        Me.Button26.FlatStyle = FlatStyle.Flat
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.White
    End Sub

    Private Sub Button26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button26.MouseLeave
        ' Restores the designer's Popup style and Silver text, so the highlight lasts only while
        ' the pointer is over the button.
        Me.Button26.FlatStyle = FlatStyle.Popup
        Button26.BackColor = Color.Black
        Button26.ForeColor = Color.Silver
    End Sub

    Private Sub Button3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button3.MouseMove
        ' Same hover highlight as the Continue button, applied to Back.
        Me.Button3.FlatStyle = FlatStyle.Flat
        Button3.BackColor = Color.Black
        Button3.ForeColor = Color.White
    End Sub

    Private Sub Button3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseLeave
        Me.Button3.FlatStyle = FlatStyle.Popup
        Button3.BackColor = Color.Black
        Button3.ForeColor = Color.Silver
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Passing a URL to Process.Start has the Windows shell open it in the default browser; any
        ' exception from that call is not caught in this handler.
        System.Diagnostics.Process.Start("http://www.cardreviews.example/reviews.htm")
    End Sub
End Class
