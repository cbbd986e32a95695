''' <summary>
''' Window whose only logic is the Closed handler; the program's name and version, read-only box
''' and fixed, topmost, centered layout all come from InitializeComponent.
''' </summary>
Public Class SW_Info
    Inherits System.Windows.Forms.Form

    Private Sub SW_Info_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        sw_info_short = 0
    End Sub

End Class
