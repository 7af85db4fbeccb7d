''' <summary>
''' Shows the default FormAset instance when ButtonAset is clicked.
''' </summary>
Public Class FormMainB
    Private Sub ButtonAset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAset.Click
        FormAset.Show()
    End Sub
End Class
