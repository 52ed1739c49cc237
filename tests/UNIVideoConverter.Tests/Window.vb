' The window and the argument strings are the program's shared state: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Window
    ''' <summary>
    ''' Replaces the program's default instance of Hello with a new one and shows it, so that its
    ''' Load runs as it does when the program starts.
    ''' </summary>
    Function OpenHello() As Hello
        Global.UNI_Video_Converter.My.MyProject.Forms.Hello = Nothing
        Dim form As Hello = Global.UNI_Video_Converter.My.MyProject.Forms.Hello
        form.Show()
        Application.DoEvents()
        Return form
    End Function
End Module
