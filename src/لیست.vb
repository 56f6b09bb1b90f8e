' Shows contacts stored as one folder per person under C:\Daftar\Namha in a ListView, and lets the
' user copy or view their details. Loading adds each folder's full path, gn trims it to the folder
' name, and lst then reads four text files from that folder into subitems 1 to 4. The copy menu
' handlers read those subitems by index. Double-clicking opens the detail form, filling it from
' the folder's text files and a JPEG of the same name under C:\Daftar\Pictures. Each method runs
' under On Error Resume Next, so a failing statement is skipped and the next one runs.
Imports System.IO

Public Class لیست
    ''' <summary>
    ''' folder is the loop variable for directory paths, names holds the untrimmed path in gn, and g
    ''' builds the one-line copy text.
    ''' </summary>
    Dim folder, names, g As String
    Private Sub gn()
        'Convert path to file(or directory) name
        On Error Resume Next
        For r = 0 To ListView1.Items.Count - 1
            names = ListView1.Items(r).Text
            For j = 1 To Len(names)
                ' C:\Daftar\Namha\ is 16 characters, so Mid from position 17 keeps just the folder
                ' name; for example C:\Daftar\Namha\X becomes X. The inner loop repeats this
                ' assignment from the unchanged names value, so the result is the same however
                ' many passes run.
                ListView1.Items(r).Text = Mid(names, 17)
            Next
        Next
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Refresh List
        On Error Resume Next
        ' The bound is fixed when the loop starts, and removing index 0 shifts the rest down, so
        ' Count passes empty the list.
        For i = 0 To ListView1.Items.Count - 1
            ListView1.Items(0).Remove()
        Next
        For Each folder In My.Computer.FileSystem.GetDirectories("C:\Daftar\Namha")
            ListView1.Items.Add(folder)
        Next
' After a removal, the later indices shift and Count drops, so the scan restarts from 0 instead of
' continuing with stale indices.
start:
        For j = 0 To ListView1.Items.Count - 1
            If ListView1.Items(j).Text = "" Then
                ListView1.Items(j).Remove()
                GoTo start
            End If
        Next
        ' gn must run before lst, because lst builds file paths from the trimmed folder name.
        gn()
        lst()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'Back-->Main Form
        On Error Resume Next
        ' Hiding rather than closing keeps this form and its list available to show again.
        Me.Hide()
        فرم_اصلی.Show()
    End Sub
    Private Sub Button1_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.VisibleChanged
        'Refresh List
        On Error Resume Next
        Call Button1_Click(sender, e)
    End Sub

    Private Sub lst()
        On Error Resume Next
        'Add Subitems
        For l = 0 To ListView1.Items.Count - 1
            Dim n
            n = ListView1.Items(l).Text
            ' Subitems are appended in the order Phone, Mobile, Work, E-mail, giving the indices 1
            ' to 4 that the copy handlers use. If a read fails, its Add is skipped and the later
            ' values land on lower indices.
            ListView1.Items(l).SubItems.Add(My.Computer.FileSystem.ReadAllText("C:\Daftar\Namha\" & n & "\Phone.txt"))
            ListView1.Items(l).SubItems.Add(My.Computer.FileSystem.ReadAllText("C:\Daftar\Namha\" & n & "\Mobile.txt"))
            ListView1.Items(l).SubItems.Add(My.Computer.FileSystem.ReadAllText("C:\Daftar\Namha\" & n & "\Work.txt"))
            ListView1.Items(l).SubItems.Add(My.Computer.FileSystem.ReadAllText("C:\Daftar\Namha\" & n & "\E-mail.txt"))
        Next
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'copy Info
        On Error Resume Next
        ' Copying is offered only when Reg.txt exists; otherwise a right-to-left information box
        ' is shown.
        If My.Computer.FileSystem.FileExists("C:\Daftar\Reg\Reg.txt") = True Then
            انتخاب.Show()
        Else
            MsgBox("لطفا ابتدا نرم‌افزار را فعال سازی کنید.", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "خطا")
        End If
    End Sub
    Private Sub کپینامToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles کپینامToolStripMenuItem.Click
        'copy name
        On Error Resume Next
        ' Each copy handler exits when the focused item's text is empty; the subitem index it
        ' reads matches the order lst added the files in.
        If ListView1.FocusedItem.Text = "" Then Exit Sub
        Clipboard.SetText(ListView1.FocusedItem.Text)
    End Sub
    Private Sub کپیتلفنمنزلToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles کپیتلفنمنزلToolStripMenuItem.Click
        'copy home phone
        On Error Resume Next
        If ListView1.FocusedItem.Text = "" Then Exit Sub
        Clipboard.SetText(ListView1.FocusedItem.SubItems(1).Text)
    End Sub
    Private Sub کپیتلفنهمراهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles کپیتلفنهمراهToolStripMenuItem.Click
        'copy mobile phone
        On Error Resume Next
        If ListView1.FocusedItem.Text = "" Then Exit Sub
        Clipboard.SetText(ListView1.FocusedItem.SubItems(2).Text)
    End Sub
    Private Sub کپیتلفنمحلکارToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles کپیتلفنمحلکارToolStripMenuItem.Click
        'copy work phone
        On Error Resume Next
        If ListView1.FocusedItem.Text = "" Then Exit Sub
        Clipboard.SetText(ListView1.FocusedItem.SubItems(3).Text)
    End Sub
    Private Sub کپیایمیلToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles کپیایمیلToolStripMenuItem.Click
        'copy email
        On Error Resume Next
        If ListView1.FocusedItem.Text = "" Then Exit Sub
        Clipboard.SetText(ListView1.FocusedItem.SubItems(4).Text)
    End Sub
    Private Sub کپیکلسطرToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles کپیکلسطرToolStripMenuItem.Click
        'copy all subitems in a line
        On Error Resume Next
        If ListView1.FocusedItem.Text = "" Then Exit Sub
        g = ""
        ' SubItems(0) is the item's own text, the folder name. Each field is appended as a label,
        ' its value and a " | " separator, so the string also ends with a separator.
        g = g & "نام و نام خانوادگی : " & ListView1.FocusedItem.SubItems(0).Text & " | "
        g = g & "تلفن منزل : " & ListView1.FocusedItem.SubItems(1).Text & " | "
        g = g & "تلفن همراه : " & ListView1.FocusedItem.SubItems(2).Text & " | "
        g = g & "تلفن محل کار : " & ListView1.FocusedItem.SubItems(3).Text & " | "
        g = g & "ایمیل : " & ListView1.FocusedItem.SubItems(4).Text & " | "
        Clipboard.SetText(g)
    End Sub
    Private Sub ListView1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick
        'show info in details
        On Error Resume Next
        ' The focused item's text is the folder name, so the same path pattern as lst reaches
        ' Name.txt, Family.txt and the other files.
        If ListView1.FocusedItem.Text = "" Then Exit Sub
        اطلاعات.Show()
        اطلاعات.TextBox1.Text = My.Computer.FileSystem.ReadAllText("C:\Daftar\Namha\" & ListView1.FocusedItem.Text & "\Name.txt")
        اطلاعات.TextBox2.Text = My.Computer.FileSystem.ReadAllText("C:\Daftar\Namha\" & ListView1.FocusedItem.Text & "\Family.txt")
        اطلاعات.TextBox3.Text = My.Computer.FileSystem.ReadAllText("C:\Daftar\Namha\" & ListView1.FocusedItem.Text & "\Phone.txt")
        اطلاعات.TextBox4.Text = My.Computer.FileSystem.ReadAllText("C:\Daftar\Namha\" & ListView1.FocusedItem.Text & "\Mobile.txt")
        اطلاعات.TextBox5.Text = My.Computer.FileSystem.ReadAllText("C:\Daftar\Namha\" & ListView1.FocusedItem.Text & "\Work.txt")
        اطلاعات.TextBox6.Text = My.Computer.FileSystem.ReadAllText("C:\Daftar\Namha\" & ListView1.FocusedItem.Text & "\E-mail.txt")
        ' The previous photo is released, so that its file isn't kept open.
        If اطلاعات.PictureBox3.Image IsNot Nothing Then اطلاعات.PictureBox3.Image.Dispose()
        اطلاعات.PictureBox3.Image = Nothing
        اطلاعات.PictureBox3.Image = Image.FromFile("C:\Daftar\Pictures\" & ListView1.FocusedItem.Text & ".Jpg")
    End Sub
    Private Sub لیست_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        'load namha
        On Error Resume Next
        ' Only folder names are loaded here; lst is not called, so subitems come from a refresh
        ' through Button1_Click.
        For Each folder In My.Computer.FileSystem.GetDirectories("C:\Daftar\Namha")
            ListView1.Items.Add(folder)
        Next
        gn()
        ' Help is shown only when the form is visible and Help.txt doesn't exist.
        If My.Computer.FileSystem.FileExists("C:\Daftar\Help\Help.txt") = True Or Me.Visible = False Then Exit Sub
        Help.Show()
    End Sub
End Class
