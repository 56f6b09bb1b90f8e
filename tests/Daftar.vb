<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' A temporary folder stands for C: (the program's stubs/ map C:\ to the current folder),
' and the program's forms start anew for each test.
Module Daftar
    ''' <summary>
    ''' Makes a new temporary folder the current directory, so C:\ paths resolve under it, then
    ''' clears every default form so each is rebuilt on next access, and seeds two contacts.
    ''' </summary>
    Function Fresh() As دفترچه_تلفن.My.MyProject.MyForms
        Dim c = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(IO.Path.Combine(c, "Daftar", "Namha"))
        IO.Directory.SetCurrentDirectory(c)
        Dim f = دفترچه_تلفن.My.MyProject.Forms
        f.فرم_اصلی = Nothing : f.لیست = Nothing : f.About = Nothing
        f.اطلاعات = Nothing : f.انتخاب = Nothing : f.Help = Nothing
        Contact("Ali", "علی", "احمدی", "021-111", "0912-111", "021-222", "ali@example.com")
        Contact("Reza", "رضا", "کریمی", "031-333", "0935-333", "031-444", "reza@example.com")
        Return f
    End Function

    ''' <summary>
    ''' Writes one folder of six text files, values(i) into files(i); values needs at least six
    ''' entries.
    ''' </summary>
    Sub Contact(ByVal folder As String, ByVal ParamArray values() As String)
        Dim d = IO.Path.Combine("Daftar", "Namha", folder)
        IO.Directory.CreateDirectory(d)
        Dim files = {"Name", "Family", "Phone", "Mobile", "Work", "E-mail"}
        For i = 0 To 5
            IO.File.WriteAllText(IO.Path.Combine(d, files(i) & ".txt"), values(i))
        Next
    End Sub

    ''' <summary>
    ''' Creates the parent folder first, so any relative path can be written.
    ''' </summary>
    Sub Place(ByVal file As String, ByVal text As String)
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(file))
        IO.File.WriteAllText(file, text)
    End Sub
End Module
