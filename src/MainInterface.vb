''' <summary>
''' The window the program starts with. Each chapter button opens that chapter's first page and
''' leaves this window open underneath, so a page's MAIN INTERFACE entry, which only closes the
''' page, comes back here. Closing this window ends the program.
''' </summary>
Public Class MainInterface

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim t As New _1_1_Intro()
        t.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim t As New C2_1_P1()
        t.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim t As New C3_1_P1()
        t.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim t As New C4_1o2_P1()
        t.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim t As New C5_1_P1()
        t.Show()
    End Sub

End Class
