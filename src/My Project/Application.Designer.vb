Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Пр11__массив_температур_недели.Form1
        End Sub
    End Class
End Namespace
