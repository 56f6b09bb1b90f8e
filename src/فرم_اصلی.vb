''' <summary>
''' Start form: one button swaps it for the list, the other opens About beside it.
''' </summary>
Public Class فرم_اصلی
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Main Form-->List
        On Error Resume Next
        ' Hidden rather than closed, so the list can show it again.
        Me.Hide()
        لیست.Show()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'About
        On Error Resume Next
        About.Show()
    End Sub
End Class
