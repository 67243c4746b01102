Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.更新程式畫面
        End Sub
    End Class
End Namespace
