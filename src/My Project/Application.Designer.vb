Namespace My
    ''' <summary>
    ''' The program's part of the application class that the compiler supplies with MyType
    ''' WindowsForms: it names the form that the program starts with.
    ''' </summary>
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.EV3Dev.Form1
        End Sub
    End Class
End Namespace
