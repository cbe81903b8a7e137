' The forms share one X display and c:\data.xml, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Forms

    ' Under Mono c:\data.xml is a file of that name in the working directory: each test starts
    ' in an empty folder of its own.
    Sub InNewFolder()
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        IO.Directory.SetCurrentDirectory(folder)
    End Sub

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
