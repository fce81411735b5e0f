Namespace My
    ' The start: EF23, the bar, is the main form.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Easy_Fileds_23.EF23
        End Sub
    End Class
End Namespace
