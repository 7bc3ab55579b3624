<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.menuStrip1 = New System.Windows.Forms.MenuStrip
        Me.TlsFile = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.toolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.toolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.toolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.toolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.toolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.TlsBook = New System.Windows.Forms.ToolStripMenuItem
        Me.TlsInputBook = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.TlsSendBook = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.TlsInputBookProfessor = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.TlsSendBookProfessor = New System.Windows.Forms.ToolStripMenuItem
        Me.TlsList = New System.Windows.Forms.ToolStripMenuItem
        Me.TlsFullListBook = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.TlsMasterListBook = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.toolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.TlsReservationListBook = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.TlsExitListBook = New System.Windows.Forms.ToolStripMenuItem
        Me.TlsSearch = New System.Windows.Forms.ToolStripMenuItem
        Me.TlsSearchStudent = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.TlsSearchProfessor = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.TlsSearchBook = New System.Windows.Forms.ToolStripMenuItem
        Me.menuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'menuStrip1
        '
        Me.menuStrip1.BackgroundImage = CType(resources.GetObject("menuStrip1.BackgroundImage"), System.Drawing.Image)
        Me.menuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TlsFile, Me.TlsBook, Me.TlsList, Me.TlsSearch})
        Me.menuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.menuStrip1.Name = "menuStrip1"
        Me.menuStrip1.Size = New System.Drawing.Size(760, 24)
        Me.menuStrip1.TabIndex = 16
        Me.menuStrip1.Text = "menuStrip1"
        '
        'TlsFile
        '
        Me.TlsFile.BackgroundImage = CType(resources.GetObject("TlsFile.BackgroundImage"), System.Drawing.Image)
        Me.TlsFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolStripMenuItem2, Me.toolStripSeparator1, Me.toolStripMenuItem3, Me.toolStripSeparator2, Me.toolStripMenuItem4, Me.toolStripSeparator3, Me.toolStripMenuItem5, Me.toolStripSeparator4, Me.toolStripMenuItem6, Me.toolStripSeparator5, Me.toolStripMenuItem7})
        Me.TlsFile.Name = "TlsFile"
        Me.TlsFile.Size = New System.Drawing.Size(38, 20)
        Me.TlsFile.Text = "فایل"
        '
        'toolStripMenuItem2
        '
        Me.toolStripMenuItem2.BackgroundImage = CType(resources.GetObject("toolStripMenuItem2.BackgroundImage"), System.Drawing.Image)
        Me.toolStripMenuItem2.Image = CType(resources.GetObject("toolStripMenuItem2.Image"), System.Drawing.Image)
        Me.toolStripMenuItem2.Name = "toolStripMenuItem2"
        Me.toolStripMenuItem2.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.toolStripMenuItem2.Size = New System.Drawing.Size(164, 22)
        Me.toolStripMenuItem2.Text = "ثبت نام دانشجو"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(161, 6)
        '
        'toolStripMenuItem3
        '
        Me.toolStripMenuItem3.BackgroundImage = CType(resources.GetObject("toolStripMenuItem3.BackgroundImage"), System.Drawing.Image)
        Me.toolStripMenuItem3.Image = CType(resources.GetObject("toolStripMenuItem3.Image"), System.Drawing.Image)
        Me.toolStripMenuItem3.Name = "toolStripMenuItem3"
        Me.toolStripMenuItem3.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.toolStripMenuItem3.Size = New System.Drawing.Size(164, 22)
        Me.toolStripMenuItem3.Text = "ثبت نام استاد"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(161, 6)
        '
        'toolStripMenuItem4
        '
        Me.toolStripMenuItem4.BackgroundImage = CType(resources.GetObject("toolStripMenuItem4.BackgroundImage"), System.Drawing.Image)
        Me.toolStripMenuItem4.Image = CType(resources.GetObject("toolStripMenuItem4.Image"), System.Drawing.Image)
        Me.toolStripMenuItem4.Name = "toolStripMenuItem4"
        Me.toolStripMenuItem4.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.toolStripMenuItem4.Size = New System.Drawing.Size(164, 22)
        Me.toolStripMenuItem4.Text = "فرم ثبت کتاب"
        '
        'toolStripSeparator3
        '
        Me.toolStripSeparator3.Name = "toolStripSeparator3"
        Me.toolStripSeparator3.Size = New System.Drawing.Size(161, 6)
        '
        'toolStripMenuItem5
        '
        Me.toolStripMenuItem5.BackgroundImage = CType(resources.GetObject("toolStripMenuItem5.BackgroundImage"), System.Drawing.Image)
        Me.toolStripMenuItem5.Image = CType(resources.GetObject("toolStripMenuItem5.Image"), System.Drawing.Image)
        Me.toolStripMenuItem5.Name = "toolStripMenuItem5"
        Me.toolStripMenuItem5.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.toolStripMenuItem5.Size = New System.Drawing.Size(164, 22)
        Me.toolStripMenuItem5.Text = "فرم گروه کتاب"
        '
        'toolStripSeparator4
        '
        Me.toolStripSeparator4.Name = "toolStripSeparator4"
        Me.toolStripSeparator4.Size = New System.Drawing.Size(161, 6)
        '
        'toolStripMenuItem6
        '
        Me.toolStripMenuItem6.BackgroundImage = CType(resources.GetObject("toolStripMenuItem6.BackgroundImage"), System.Drawing.Image)
        Me.toolStripMenuItem6.Image = CType(resources.GetObject("toolStripMenuItem6.Image"), System.Drawing.Image)
        Me.toolStripMenuItem6.Name = "toolStripMenuItem6"
        Me.toolStripMenuItem6.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.toolStripMenuItem6.Size = New System.Drawing.Size(164, 22)
        Me.toolStripMenuItem6.Text = "فرم رزرو کتاب"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(161, 6)
        '
        'toolStripMenuItem7
        '
        Me.toolStripMenuItem7.BackgroundImage = CType(resources.GetObject("toolStripMenuItem7.BackgroundImage"), System.Drawing.Image)
        Me.toolStripMenuItem7.Image = CType(resources.GetObject("toolStripMenuItem7.Image"), System.Drawing.Image)
        Me.toolStripMenuItem7.Name = "toolStripMenuItem7"
        Me.toolStripMenuItem7.Size = New System.Drawing.Size(164, 22)
        Me.toolStripMenuItem7.Text = "خروج"
        '
        'TlsBook
        '
        Me.TlsBook.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TlsInputBook, Me.toolStripSeparator6, Me.TlsSendBook, Me.toolStripSeparator13, Me.TlsInputBookProfessor, Me.toolStripSeparator14, Me.TlsSendBookProfessor})
        Me.TlsBook.Name = "TlsBook"
        Me.TlsBook.Size = New System.Drawing.Size(40, 20)
        Me.TlsBook.Text = "کتاب"
        '
        'TlsInputBook
        '
        Me.TlsInputBook.BackgroundImage = CType(resources.GetObject("TlsInputBook.BackgroundImage"), System.Drawing.Image)
        Me.TlsInputBook.Image = CType(resources.GetObject("TlsInputBook.Image"), System.Drawing.Image)
        Me.TlsInputBook.Name = "TlsInputBook"
        Me.TlsInputBook.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.TlsInputBook.Size = New System.Drawing.Size(239, 22)
        Me.TlsInputBook.Text = "فرم درخواست کتاب دانشجو"
        '
        'toolStripSeparator6
        '
        Me.toolStripSeparator6.Name = "toolStripSeparator6"
        Me.toolStripSeparator6.Size = New System.Drawing.Size(236, 6)
        '
        'TlsSendBook
        '
        Me.TlsSendBook.BackgroundImage = CType(resources.GetObject("TlsSendBook.BackgroundImage"), System.Drawing.Image)
        Me.TlsSendBook.Image = CType(resources.GetObject("TlsSendBook.Image"), System.Drawing.Image)
        Me.TlsSendBook.Name = "TlsSendBook"
        Me.TlsSendBook.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.TlsSendBook.Size = New System.Drawing.Size(239, 22)
        Me.TlsSendBook.Text = "فرم دریافت کتاب از دانشجو"
        '
        'toolStripSeparator13
        '
        Me.toolStripSeparator13.Name = "toolStripSeparator13"
        Me.toolStripSeparator13.Size = New System.Drawing.Size(236, 6)
        '
        'TlsInputBookProfessor
        '
        Me.TlsInputBookProfessor.BackgroundImage = CType(resources.GetObject("TlsInputBookProfessor.BackgroundImage"), System.Drawing.Image)
        Me.TlsInputBookProfessor.Image = CType(resources.GetObject("TlsInputBookProfessor.Image"), System.Drawing.Image)
        Me.TlsInputBookProfessor.Name = "TlsInputBookProfessor"
        Me.TlsInputBookProfessor.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.TlsInputBookProfessor.Size = New System.Drawing.Size(239, 22)
        Me.TlsInputBookProfessor.Text = "فرم درخواست کتاب استاد"
        '
        'toolStripSeparator14
        '
        Me.toolStripSeparator14.Name = "toolStripSeparator14"
        Me.toolStripSeparator14.Size = New System.Drawing.Size(236, 6)
        '
        'TlsSendBookProfessor
        '
        Me.TlsSendBookProfessor.BackgroundImage = CType(resources.GetObject("TlsSendBookProfessor.BackgroundImage"), System.Drawing.Image)
        Me.TlsSendBookProfessor.Image = CType(resources.GetObject("TlsSendBookProfessor.Image"), System.Drawing.Image)
        Me.TlsSendBookProfessor.Name = "TlsSendBookProfessor"
        Me.TlsSendBookProfessor.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.TlsSendBookProfessor.Size = New System.Drawing.Size(239, 22)
        Me.TlsSendBookProfessor.Text = "فرم دریافت کتاب از استاد"
        '
        'TlsList
        '
        Me.TlsList.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TlsFullListBook, Me.toolStripSeparator7, Me.TlsMasterListBook, Me.toolStripSeparator8, Me.toolStripSeparator9, Me.TlsReservationListBook, Me.toolStripSeparator10, Me.TlsExitListBook})
        Me.TlsList.Name = "TlsList"
        Me.TlsList.Size = New System.Drawing.Size(62, 20)
        Me.TlsList.Text = "لیست ها"
        '
        'TlsFullListBook
        '
        Me.TlsFullListBook.BackgroundImage = CType(resources.GetObject("TlsFullListBook.BackgroundImage"), System.Drawing.Image)
        Me.TlsFullListBook.Image = CType(resources.GetObject("TlsFullListBook.Image"), System.Drawing.Image)
        Me.TlsFullListBook.Name = "TlsFullListBook"
        Me.TlsFullListBook.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.TlsFullListBook.Size = New System.Drawing.Size(238, 22)
        Me.TlsFullListBook.Text = "لیست کلی کتاب ها"
        '
        'toolStripSeparator7
        '
        Me.toolStripSeparator7.Name = "toolStripSeparator7"
        Me.toolStripSeparator7.Size = New System.Drawing.Size(235, 6)
        '
        'TlsMasterListBook
        '
        Me.TlsMasterListBook.BackgroundImage = CType(resources.GetObject("TlsMasterListBook.BackgroundImage"), System.Drawing.Image)
        Me.TlsMasterListBook.Image = CType(resources.GetObject("TlsMasterListBook.Image"), System.Drawing.Image)
        Me.TlsMasterListBook.Name = "TlsMasterListBook"
        Me.TlsMasterListBook.ShortcutKeys = System.Windows.Forms.Keys.F10
        Me.TlsMasterListBook.Size = New System.Drawing.Size(238, 22)
        Me.TlsMasterListBook.Text = "لیست کتاب های مرجع"
        '
        'toolStripSeparator8
        '
        Me.toolStripSeparator8.Name = "toolStripSeparator8"
        Me.toolStripSeparator8.Size = New System.Drawing.Size(235, 6)
        '
        'toolStripSeparator9
        '
        Me.toolStripSeparator9.Name = "toolStripSeparator9"
        Me.toolStripSeparator9.Size = New System.Drawing.Size(235, 6)
        '
        'TlsReservationListBook
        '
        Me.TlsReservationListBook.BackgroundImage = CType(resources.GetObject("TlsReservationListBook.BackgroundImage"), System.Drawing.Image)
        Me.TlsReservationListBook.Image = CType(resources.GetObject("TlsReservationListBook.Image"), System.Drawing.Image)
        Me.TlsReservationListBook.Name = "TlsReservationListBook"
        Me.TlsReservationListBook.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.TlsReservationListBook.Size = New System.Drawing.Size(238, 22)
        Me.TlsReservationListBook.Text = "لیست کتاب های رزرو شده"
        '
        'toolStripSeparator10
        '
        Me.toolStripSeparator10.Name = "toolStripSeparator10"
        Me.toolStripSeparator10.Size = New System.Drawing.Size(235, 6)
        '
        'TlsExitListBook
        '
        Me.TlsExitListBook.BackgroundImage = CType(resources.GetObject("TlsExitListBook.BackgroundImage"), System.Drawing.Image)
        Me.TlsExitListBook.Image = CType(resources.GetObject("TlsExitListBook.Image"), System.Drawing.Image)
        Me.TlsExitListBook.Name = "TlsExitListBook"
        Me.TlsExitListBook.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.TlsExitListBook.Size = New System.Drawing.Size(238, 22)
        Me.TlsExitListBook.Text = "لیست کتاب های خارج شده"
        '
        'TlsSearch
        '
        Me.TlsSearch.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TlsSearchStudent, Me.toolStripSeparator11, Me.TlsSearchProfessor, Me.toolStripSeparator12, Me.TlsSearchBook})
        Me.TlsSearch.Name = "TlsSearch"
        Me.TlsSearch.Size = New System.Drawing.Size(54, 20)
        Me.TlsSearch.Text = "جستجو"
        '
        'TlsSearchStudent
        '
        Me.TlsSearchStudent.BackgroundImage = CType(resources.GetObject("TlsSearchStudent.BackgroundImage"), System.Drawing.Image)
        Me.TlsSearchStudent.Image = CType(resources.GetObject("TlsSearchStudent.Image"), System.Drawing.Image)
        Me.TlsSearchStudent.Name = "TlsSearchStudent"
        Me.TlsSearchStudent.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.TlsSearchStudent.Size = New System.Drawing.Size(176, 22)
        Me.TlsSearchStudent.Text = "جستجوی دانشجو"
        '
        'toolStripSeparator11
        '
        Me.toolStripSeparator11.Name = "toolStripSeparator11"
        Me.toolStripSeparator11.Size = New System.Drawing.Size(173, 6)
        '
        'TlsSearchProfessor
        '
        Me.TlsSearchProfessor.BackgroundImage = CType(resources.GetObject("TlsSearchProfessor.BackgroundImage"), System.Drawing.Image)
        Me.TlsSearchProfessor.Image = CType(resources.GetObject("TlsSearchProfessor.Image"), System.Drawing.Image)
        Me.TlsSearchProfessor.Name = "TlsSearchProfessor"
        Me.TlsSearchProfessor.ShortcutKeys = System.Windows.Forms.Keys.F7
        Me.TlsSearchProfessor.Size = New System.Drawing.Size(176, 22)
        Me.TlsSearchProfessor.Text = "جستجوی استاد"
        '
        'toolStripSeparator12
        '
        Me.toolStripSeparator12.Name = "toolStripSeparator12"
        Me.toolStripSeparator12.Size = New System.Drawing.Size(173, 6)
        '
        'TlsSearchBook
        '
        Me.TlsSearchBook.BackgroundImage = CType(resources.GetObject("TlsSearchBook.BackgroundImage"), System.Drawing.Image)
        Me.TlsSearchBook.Image = CType(resources.GetObject("TlsSearchBook.Image"), System.Drawing.Image)
        Me.TlsSearchBook.Name = "TlsSearchBook"
        Me.TlsSearchBook.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.TlsSearchBook.Size = New System.Drawing.Size(176, 22)
        Me.TlsSearchBook.Text = "جستجوی کتاب"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(760, 483)
        Me.Controls.Add(Me.menuStrip1)
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "سیستم کتابداری"
        Me.menuStrip1.ResumeLayout(False)
        Me.menuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents menuStrip1 As System.Windows.Forms.MenuStrip
    Private WithEvents TlsFile As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents toolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents toolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents toolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents toolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents toolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents TlsBook As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents TlsInputBook As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents TlsSendBook As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents TlsInputBookProfessor As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents TlsSendBookProfessor As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents TlsList As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents TlsFullListBook As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents TlsMasterListBook As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents toolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents TlsReservationListBook As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents TlsExitListBook As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents TlsSearch As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents TlsSearchStudent As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents TlsSearchProfessor As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents TlsSearchBook As System.Windows.Forms.ToolStripMenuItem

End Class
