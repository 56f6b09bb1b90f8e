''' <summary>
''' Checks how the list fills from the contact folders, how refresh takes in a new contact without
''' doubling, and what the context menu copies. Each row shows the folder name first, then the
''' phone, mobile, work and e-mail files; the name and family files don't appear as columns.
''' </summary>
Public Class ListTests
    <Fact>
    Sub ShowingTheListFillsOneRowPerContact()
        Dim f = Fresh()
        f.لیست.Show()
        Dim lv = f.لیست.ListView1
        Assert.Equal(2, lv.Items.Count)
        Assert.Equal({"Ali", "021-111", "0912-111", "021-222", "ali@example.com"},
                     lv.Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text))
        Assert.Equal("Reza", lv.Items(1).Text)
        Assert.Equal("reza@example.com", lv.Items(1).SubItems(4).Text)
    End Sub

    <Fact>
    Sub RefreshTakesInANewContactWithoutDoubling()
        Dim f = Fresh()
        f.لیست.Show()
        Contact("Sara", "سارا", "رضایی", "051-555", "0915-555", "051-666", "sara@example.com")
        ' After refresh there must be three rows in folder order, not the two old rows again plus
        ' three.
        f.لیست.Button1.PerformClick()
        Dim lv = f.لیست.ListView1
        Assert.Equal({"Ali", "Reza", "Sara"}, lv.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
        Assert.Equal("0915-555", lv.Items(2).SubItems(2).Text)
    End Sub

    <Fact>
    Sub ContextMenuCopiesAFieldAndTheWholeRow()
        Dim f = Fresh()
        f.لیست.Show()
        ' The menu items act on the focused row.
        f.لیست.ListView1.Items(1).Focused = True
        f.لیست.کپیتلفنمحلکارToolStripMenuItem.PerformClick()
        Assert.Equal("031-444", Clipboard.GetText())
        f.لیست.کپیکلسطرToolStripMenuItem.PerformClick()
        Assert.Equal("نام و نام خانوادگی : Reza | تلفن منزل : 031-333 | تلفن همراه : 0935-333 | تلفن محل کار : 031-444 | ایمیل : reza@example.com | ", Clipboard.GetText())
    End Sub
End Class
