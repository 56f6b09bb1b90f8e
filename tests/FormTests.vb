''' <summary>
''' Drives the program's forms through clicks and checks what becomes visible, what the About labels
''' read and what reaches the clipboard. Each test calls Fresh first, so it gets new forms and a
''' folder with two contacts. Files under Daftar/Reg and Daftar/Help are placed before the form that
''' reads them is shown.
''' </summary>
Public Class FormTests
    <Fact>
    Sub TheProgramStartsWithItsMainForm()
        Dim f = Fresh()
        Dim shown As Form = Nothing
        ' At the first idle moment, once Main has shown its start form, record the first visible
        ' form and end the message loop so Invoke can return.
        Dim idle As EventHandler = Sub()
                                       shown = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Visible)
                                       Application.ExitThread()
                                   End Sub
        AddHandler Application.Idle, idle
        Try
            ' Blocks inside Main's message loop until the idle handler calls ExitThread.
            GetType(دفترچه_تلفن.About).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        Finally
            ' Removed in Finally so no handler is left to fire in later tests.
            RemoveHandler Application.Idle, idle
        End Try
        Assert.IsType(Of دفترچه_تلفن.فرم_اصلی)(shown)
    End Sub

    <Fact>
    Sub MainOpensTheListAndAboutAndTheListGoesBack()
        Dim f = Fresh()
        f.فرم_اصلی.Show()
        f.فرم_اصلی.Button1.PerformClick()
        Assert.False(f.فرم_اصلی.Visible)
        Assert.True(f.لیست.Visible)
        f.لیست.Button3.PerformClick()
        Assert.False(f.لیست.Visible)
        Assert.True(f.فرم_اصلی.Visible)
        f.فرم_اصلی.Button2.PerformClick()
        Assert.True(f.About.Visible)
    End Sub

    <Fact>
    Sub AboutShowsTheActivationStateAndTheSystem()
        Dim f = Fresh()
        f.About.Show()
        Assert.Equal("فعال سازی نشده", f.About.Reg.Text)
        Assert.Equal(Drawing.Color.Red, f.About.Reg.ForeColor)
        Dim info = New Microsoft.VisualBasic.Devices.ComputerInfo()
        Assert.Equal({info.OSFullName, info.OSVersion, info.OSPlatform}, {f.About.Win.Text, f.About.Version.Text, f.About.Platform.Text})
        ' A second Fresh gives a new About, so it reads the Reg.txt placed next.
        f = Fresh()
        Place("Daftar/Reg/Reg.txt", "کاربر")
        f.About.Show()
        Assert.Equal("* فعال شده توسط : کاربر *", f.About.Reg.Text)
        Assert.Equal(Drawing.Color.Green, f.About.Reg.ForeColor)
    End Sub

    <Fact>
    Sub DoubleClickShowsTheContactsDetailsAndPhoto()
        Dim f = Fresh()
        Using photo As New Drawing.Bitmap(3, 4)
            IO.Directory.CreateDirectory("Daftar/Pictures")
            photo.Save("Daftar/Pictures/Reza.Jpg", Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        f.لیست.Show()
        f.لیست.ListView1.Items(1).Focused = True
        ' OnDoubleClick is protected, so reflection raises the DoubleClick event as a real
        ' double-click would.
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.لیست.ListView1, {EventArgs.Empty})
        Dim d = f.اطلاعات
        Assert.True(d.Visible)
        Assert.Equal({"رضا", "کریمی", "031-333", "0935-333", "031-444", "reza@example.com"},
                     {d.TextBox1.Text, d.TextBox2.Text, d.TextBox3.Text, d.TextBox4.Text, d.TextBox5.Text, d.TextBox6.Text})
        Assert.Equal(New Drawing.Size(3, 4), d.PictureBox3.Image.Size)
    End Sub

    <Fact>
    Sub CopyInformationCopiesTheTickedColumnsOfEveryContact()
        Dim f = Fresh()
        Place("Daftar/Reg/Reg.txt", "کاربر")
        f.لیست.Show()
        f.لیست.Button2.PerformClick()
        Assert.True(f.انتخاب.Visible)
        f.انتخاب.CheckBox1.Checked = True
        f.انتخاب.CheckBox4.Checked = True
        f.انتخاب.Button1.PerformClick()
        ' Traced through the copy button of انتخاب: boxes 1 and 4 pick columns 0 and 3, each
        ' written as box text, " : ", value and " | ", with vbCrLf after every contact.
        Assert.Equal("نام و نام خانوادگی : Ali | تلفن محل کار : 021-222 | " & vbCrLf &
                     "نام و نام خانوادگی : Reza | تلفن محل کار : 031-444 | " & vbCrLf, Clipboard.GetText())
    End Sub

    <Fact>
    Sub HelpShowsUntilItsBoxIsTicked()
        Dim f = Fresh()
        f.لیست.Show()
        Assert.True(f.Help.Visible)
        f.Help.CheckBox1.Checked = True
        f.Help.Button1.PerformClick()
        Assert.False(f.Help.Visible)
        Assert.True(IO.File.Exists("Daftar/Help/Help.txt"))
        ' Clearing the default instance makes the next access build a new list, whose showing now
        ' finds Help.txt and leaves Help hidden.
        f.لیست = Nothing
        f.لیست.Show()
        Assert.False(f.Help.Visible)
        f.لیست.Button3.PerformClick()
        Assert.False(f.Help.Visible)
    End Sub
End Class
