Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ExcelToCSVConverter.Mainmenu
        End Sub
    End Class
End Namespace
