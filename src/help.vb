''' <summary>
''' Window whose only logic is the Closed handler; the help text, read-only box and fixed,
''' topmost, centered layout all come from InitializeComponent.
''' </summary>
Public Class help
    Inherits System.Windows.Forms.Form

    Private Sub help_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        help_short = 0
    End Sub

End Class
