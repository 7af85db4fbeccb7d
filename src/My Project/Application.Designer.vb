Namespace My
    Partial Friend Class MyApplication
        ' The program starts on its main window.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.AttributesAID.FormMainB
        End Sub
    End Class
End Namespace
