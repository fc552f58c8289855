Namespace My
    ' The program's start: Form1, as its default instance (My.Forms), is the main form.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.MRC_Printer.Form1
        End Sub
    End Class
End Namespace
