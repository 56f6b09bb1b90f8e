<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class لیست
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(لیست))
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.کپینامToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.کپیتلفنمنزلToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.کپیتلفنهمراهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.کپیتلفنمحلکارToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.کپیایمیلToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.کپیکلسطرToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ListView1
        '
        Me.ListView1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.ListView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.Location = New System.Drawing.Point(12, 34)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.RightToLeftLayout = True
        Me.ListView1.Size = New System.Drawing.Size(553, 386)
        Me.ListView1.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListView1.TabIndex = 0
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "نام و نام خانوادگی"
        Me.ColumnHeader1.Width = 131
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "تلفن منزل"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 105
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "تلفن همراه"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 111
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "تلفن محل کار"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 97
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "ایمیل"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader5.Width = 104
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.کپینامToolStripMenuItem, Me.کپیتلفنمنزلToolStripMenuItem, Me.کپیتلفنهمراهToolStripMenuItem, Me.کپیتلفنمحلکارToolStripMenuItem, Me.کپیایمیلToolStripMenuItem, Me.کپیکلسطرToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(158, 158)
        '
        'کپینامToolStripMenuItem
        '
        Me.کپینامToolStripMenuItem.Name = "کپینامToolStripMenuItem"
        Me.کپینامToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.کپینامToolStripMenuItem.Text = "کپی نام"
        '
        'کپیتلفنمنزلToolStripMenuItem
        '
        Me.کپیتلفنمنزلToolStripMenuItem.Name = "کپیتلفنمنزلToolStripMenuItem"
        Me.کپیتلفنمنزلToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.کپیتلفنمنزلToolStripMenuItem.Text = "کپی تلفن منزل"
        '
        'کپیتلفنهمراهToolStripMenuItem
        '
        Me.کپیتلفنهمراهToolStripMenuItem.Name = "کپیتلفنهمراهToolStripMenuItem"
        Me.کپیتلفنهمراهToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.کپیتلفنهمراهToolStripMenuItem.Text = "کپی تلفن همراه"
        '
        'کپیتلفنمحلکارToolStripMenuItem
        '
        Me.کپیتلفنمحلکارToolStripMenuItem.Name = "کپیتلفنمحلکارToolStripMenuItem"
        Me.کپیتلفنمحلکارToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.کپیتلفنمحلکارToolStripMenuItem.Text = "کپی تلفن محل کار"
        '
        'کپیایمیلToolStripMenuItem
        '
        Me.کپیایمیلToolStripMenuItem.Name = "کپیایمیلToolStripMenuItem"
        Me.کپیایمیلToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.کپیایمیلToolStripMenuItem.Text = "کپی ایمیل"
        '
        'کپیکلسطرToolStripMenuItem
        '
        Me.کپیکلسطرToolStripMenuItem.Name = "کپیکلسطرToolStripMenuItem"
        Me.کپیکلسطرToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.کپیکلسطرToolStripMenuItem.Text = "کپی کل سطر"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(297, -4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(293, 39)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(-2, -4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(293, 42)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'Button3
        '
        Me.Button3.AutoSize = True
        Me.Button3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(12, 438)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(137, 65)
        Me.Button3.TabIndex = 35
        Me.Button3.Text = "بازگشت"
        Me.Button3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(220, 438)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(137, 65)
        Me.Button1.TabIndex = 35
        Me.Button1.Text = "تازه کردن لیست"
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.AutoSize = True
        Me.Button2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(428, 438)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(137, 65)
        Me.Button2.TabIndex = 36
        Me.Button2.Text = "کپی اطلاعات"
        Me.Button2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button2.UseVisualStyleBackColor = False
        '
        'لیست
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(577, 515)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "لیست"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "                                                                                " & _
    " لیست"
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents کپینامToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents کپیتلفنمنزلToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents کپیتلفنهمراهToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents کپیتلفنمحلکارToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents کپیایمیلToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents کپیکلسطرToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
