''' <summary>
''' Gives TextBox1 a vertical scroll bar when the form loads.
''' </summary>
Public Class Form3

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The scroll bar appears only on a multiline TextBox.
        TextBox1.ScrollBars = ScrollBars.Vertical
    End Sub
End Class
