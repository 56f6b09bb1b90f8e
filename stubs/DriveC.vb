' Stand-in for Windows' drive C: under Mono, compiled into the program only off Windows.
' A path "C:\..." maps to the same path under the current folder, with "/" for "\".

Namespace My
    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property FileSystem As DriveC
            Get
                Return New DriveC()
            End Get
        End Property
    End Class
End Namespace

' The members of My.Computer.FileSystem that the program calls, each handed on to System.IO.
Public Class DriveC
    Friend Shared Function Map(ByVal path As String) As String
        Return System.IO.Path.Combine(System.IO.Directory.GetCurrentDirectory(), Mid(path, 4).Replace("\", "/"))
    End Function
    Public Function FileExists(ByVal file As String) As Boolean
        Return System.IO.File.Exists(Map(file))
    End Function
    Public Function ReadAllText(ByVal file As String) As String
        Return System.IO.File.ReadAllText(Map(file))
    End Function
    Public Sub WriteAllText(ByVal file As String, ByVal text As String, ByVal append As Boolean)
        If append Then System.IO.File.AppendAllText(Map(file), text) Else System.IO.File.WriteAllText(Map(file), text)
    End Sub
    Public Sub CreateDirectory(ByVal directory As String)
        System.IO.Directory.CreateDirectory(Map(directory))
    End Sub
    ' The folders come back in their Windows form, "C:\Daftar\Namha\<name>".
    Public Function GetDirectories(ByVal directory As String) As String()
        Return Array.ConvertAll(System.IO.Directory.GetDirectories(Map(directory)), Function(d) directory & "\" & System.IO.Path.GetFileName(d))
    End Function
End Class

' Image.FromFile in the list binds to this class, which maps the path for System.Drawing.
Public Class Image
    Public Shared Function FromFile(ByVal filename As String) As System.Drawing.Image
        Return System.Drawing.Image.FromFile(DriveC.Map(filename))
    End Function
End Class
