''' <summary>
''' Gives TextBox1 a vertical scroll bar when the form loads.
''' </summary>
Public Class Form4
    
   
    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' No horizontal scroll bar is added.
        TextBox1.ScrollBars = ScrollBars.Vertical

    End Sub
End Class
