''' <summary>
''' Handles the base class's Load event with an empty method, so loading runs no extra code.
''' </summary>
Public Class ProgressForm

    Private Sub ProgressForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
  
    End Sub

End Class
