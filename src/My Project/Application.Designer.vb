Namespace My
    ' This starts the program: the compiler supplies My.Application and its Main for MyType
    ' WindowsForms, and Form1 is its main form.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.X1217_1010p.Form1
        End Sub
    End Class
End Namespace
