Namespace My
    ''' <summary>
    ''' The compiler supplies Main in this class (MyType WindowsForms). The main form is the default
    ''' instance Form1, the same one that Module_SaveLoad reads and writes.
    ''' </summary>
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.PelbeBex.Form1
        End Sub
    End Class
End Namespace
