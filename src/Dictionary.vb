Imports System
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
''' <summary>
''' Window whose only logic is the Closed handler; the glossary text, read-only box and fixed,
''' topmost, centered layout all come from InitializeComponent.
''' </summary>
Public Class Dictionary
    Inherits System.Windows.Forms.Form

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Dictionary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Dictionary_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Runs only after a real close, since hiding the form does not raise Closed, so
        ' glossary_short goes back to 0 only then.
        glossary_short = 0
    End Sub


End Class
