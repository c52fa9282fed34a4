Namespace My
    Partial Friend Class MyApplication
        ''' <summary>The program starts on Form0, the language choice.</summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.OBVOLIN.Form0
        End Sub
    End Class
End Namespace
