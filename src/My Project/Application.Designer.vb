Namespace My
    ''' <summary>The start: with MyType WindowsForms the application runs Form1 as its main form.</summary>
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ContentMapConverter.Form1
        End Sub
    End Class
End Namespace
