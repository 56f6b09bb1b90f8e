''' <summary>
''' Shows a window of operating system details and a registration line read from a fixed text file,
''' green when the file exists and red otherwise. On load, substring scans of the OS name set string
''' flags; each scan runs only if the one before found nothing. The first match gets a tooltip and
''' skips the rest. Timer1 slides the flagged logo left, and Timer2 blinks the registration label.
''' </summary>
Public Class About
    ''' <summary>
    ''' These flags are set to "True" by the scans below, otherwise left Nothing, and are compared
    ''' as strings.
    ''' </summary>
    Dim sev As String
    Dim eig As String
    Dim xp1 As String
    Dim vis As String
    Private Sub About_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        On Error Resume Next


    End Sub

    Private Sub About_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ToolTip1.ToolTipIcon = ToolTipIcon.Info
        If My.Computer.FileSystem.FileExists("C:\Daftar\Reg\Reg.txt") Then
            Reg.Text = "* فعال شده توسط : " + My.Computer.FileSystem.ReadAllText("C:\Daftar\Reg\Reg.txt") + " *"
            Reg.ForeColor = Color.Green
        Else
            Reg.Text = "فعال سازی نشده"
            Reg.ForeColor = Color.Red
        End If
        Win.Text = My.Computer.Info.OSFullName
        Version.Text = My.Computer.Info.OSVersion
        Platform.Text = My.Computer.Info.OSPlatform
        ' An OS name such as "Windows 7" sets sev, and the jump to label 1 skips every later
        ' check, so only one tooltip is set.
        se7en()
        If sev <> "True" Then
            Eight()
        Else
            ToolTip1.SetToolTip(Seven, "ویندوز هفت")
            GoTo 1
        End If
        If eig <> "True" Then
            xxp()

        Else
            ToolTip1.SetToolTip(Windows8, "ویندوز هشت")
            GoTo 1
        End If
        If xp1 <> "True" Then


            Vist()
            ' This tooltip is set whenever no XP text was found, whatever Vist found.
            ToolTip1.SetToolTip(Vista, "ویندوز ویستا")
        Else
            ToolTip1.SetToolTip(Xp, "ویندوز ایکس پی")

        End If
1:
    End Sub
    Private Sub se7en()

        Dim [char] As Object

        ' Any "7" anywhere in the name sets the flag, not only a version number.
        For i = 1 To Len(Win.Text)

            [char] = Mid(Win.Text, i, 1)

            If [char] = "7" Then
                sev = "True"
            End If
        Next i
    End Sub
    Private Sub Eight()

        Dim [char] As Object

        For i = 1 To Len(Win.Text)

            [char] = Mid(Win.Text, i, 1)

            If [char] = "8" Then
                eig = "True"
            End If
        Next i
    End Sub
    Private Sub xxp()

        Dim [char] As Object

        For i = 1 To Len(Win.Text)

            ' Near the end, Mid returns fewer than two characters, so those never match; "xP" is
            ' not among the accepted spellings.
            [char] = Mid(Win.Text, i, 2)

            If [char] = "Xp" Or [char] = "xp" Or [char] = "XP" Then
                xp1 = "True"
            End If
        Next i
    End Sub


    Private Sub Vist()

        Dim [char] As Object

        For i = 1 To Len(Win.Text)

            [char] = Mid(Win.Text, i, 5)

            If [char] = "Vista" Then
                vis = "True"
            End If
        Next i
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        On Error Resume Next
        If sev = "True" Then
            ' The logo moves 5 pixels per tick while Left is at least 15; starting at 100 it steps
            ' down to 10, then the next tick stops the timer.
            If Seven.Left >= 15 Then
                Seven.Left -= 5
            Else
                Timer1.Stop()
                ' Exiting here keeps later flags from being checked once a logo has arrived.
                Exit Sub
            End If
        End If
        If xp1 = "True" Then
            If Xp.Left >= 15 Then
                Xp.Left -= 5
            Else
                Timer1.Stop()
                Exit Sub
            End If

        End If
        If vis = "True" Then
            If Vista.Left >= 15 Then
                Vista.Left -= 5
            Else
                Timer1.Stop()
                Exit Sub
            End If
        End If
        If eig = "True" Then
            If Windows8.Left >= 15 Then
                Windows8.Left -= 5
            Else
                Timer1.Stop()
            End If

        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        On Error Resume Next
        Process.Start("HTTP://www.phonebook.example")
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        Me.Hide()

    End Sub

    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        ' When unregistered, the label toggles visibility every 500 ms; registered labels use a
        ' 200 ms cycle.
        If Reg.ForeColor = Color.Red Then
            Timer2.Interval = 500
            If Reg.Visible = True Then
                Reg.Hide()
            Else
                Reg.Show()

            End If
        Else
            Timer2.Interval = 200
            If Reg.Visible = True Then
                Reg.Hide()
            Else
                ' Each time the hidden label reappears its colour swaps between green and blue, so
                ' the red check above stays false.
                If Reg.ForeColor = Color.Green Then
                    Reg.Show()
                    Reg.ForeColor = Color.Blue
                Else
                    Reg.Show()
                    Reg.ForeColor = Color.Green
                End If

            End If
        End If
    End Sub
End Class
