Public Class Help
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Close; when ticked, Help.txt keeps the list from showing help again
        On Error Resume Next
        Me.Hide()
        If CheckBox1.Checked = True Then
            My.Computer.FileSystem.CreateDirectory("C:\Daftar\Help")
            My.Computer.FileSystem.WriteAllText("C:\Daftar\Help\Help.txt", "", False)
        End If
    End Sub
End Class
