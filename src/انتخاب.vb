Public Class انتخاب
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'copy the checked columns of every contact, one line per contact
        On Error Resume Next
        Dim boxes() As CheckBox = {CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5}
        Dim g As String = ""
        For Each item As ListViewItem In لیست.ListView1.Items
            ' Each check box is named as its column, so SubItems(i) goes with boxes(i).
            For i = 0 To 4
                If boxes(i).Checked = True Then g = g & boxes(i).Text & " : " & item.SubItems(i).Text & " | "
            Next
            g = g & vbCrLf
        Next
        Clipboard.SetText(g)
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'Back-->List
        On Error Resume Next
        Me.Hide()
    End Sub
End Class
