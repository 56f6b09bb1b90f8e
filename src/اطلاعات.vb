''' <summary>
''' Its single button only hides the form, ignoring any error raised.
''' </summary>
Public Class اطلاعات
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Back-->List
        On Error Resume Next
        Me.Hide()
    End Sub
End Class
