' The forms share one X display and data.xml, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Forms

    ' The forms keep data.xml in the user's application data folder, which Mono takes from
    ' XDG_CONFIG_HOME: each test starts with an empty folder of its own there. Gives the file's path.
    Function InNewFolder() As String
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", folder)
        Return IO.Path.Combine(folder, "data.xml")
    End Function

    ' Shows a form as the program does; its grids fill from the message queue.
    Function Open(Of T As Form)(form As T) As T
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ' Types into a bound box and writes it to the row, as leaving the box does (Mono's focus moves
    ' are unreliable without a window manager).
    Sub TypeInto(box As Control, text As String)
        box.Text = text
        box.DataBindings("Text").WriteValue()
    End Sub

End Module
