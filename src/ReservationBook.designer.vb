<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReservationBook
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReservationBook))
        Me.tabControl1 = New System.Windows.Forms.TabControl
        Me.tabPage1 = New System.Windows.Forms.TabPage
        Me.panel2 = New System.Windows.Forms.Panel
        Me.button5 = New System.Windows.Forms.Button
        Me.TxtBookID = New System.Windows.Forms.TextBox
        Me.label5 = New System.Windows.Forms.Label
        Me.TxtBookName = New System.Windows.Forms.TextBox
        Me.TxtBookDate = New System.Windows.Forms.TextBox
        Me.label9 = New System.Windows.Forms.Label
        Me.TxtBookWriteBy = New System.Windows.Forms.TextBox
        Me.label11 = New System.Windows.Forms.Label
        Me.label8 = New System.Windows.Forms.Label
        Me.BtnDelete = New System.Windows.Forms.Button
        Me.BtnExit = New System.Windows.Forms.Button
        Me.BtnSave = New System.Windows.Forms.Button
        Me.panel1 = New System.Windows.Forms.Panel
        Me.TxtFamily = New System.Windows.Forms.TextBox
        Me.TxtName = New System.Windows.Forms.TextBox
        Me.label6 = New System.Windows.Forms.Label
        Me.button4 = New System.Windows.Forms.Button
        Me.label7 = New System.Windows.Forms.Label
        Me.label10 = New System.Windows.Forms.Label
        Me.TxtID = New System.Windows.Forms.TextBox
        Me.tabPage2 = New System.Windows.Forms.TabPage
        Me.button1 = New System.Windows.Forms.Button
        Me.button2 = New System.Windows.Forms.Button
        Me.button3 = New System.Windows.Forms.Button
        Me.panel4 = New System.Windows.Forms.Panel
        Me.button7 = New System.Windows.Forms.Button
        Me.TxtBookIDP = New System.Windows.Forms.TextBox
        Me.label18 = New System.Windows.Forms.Label
        Me.TxtBookNameP = New System.Windows.Forms.TextBox
        Me.TxtBookDateP = New System.Windows.Forms.TextBox
        Me.label19 = New System.Windows.Forms.Label
        Me.TxtBookWriteByP = New System.Windows.Forms.TextBox
        Me.label20 = New System.Windows.Forms.Label
        Me.label21 = New System.Windows.Forms.Label
        Me.panel3 = New System.Windows.Forms.Panel
        Me.button6 = New System.Windows.Forms.Button
        Me.TxtPFamily = New System.Windows.Forms.TextBox
        Me.TxtPName = New System.Windows.Forms.TextBox
        Me.label15 = New System.Windows.Forms.Label
        Me.label16 = New System.Windows.Forms.Label
        Me.label17 = New System.Windows.Forms.Label
        Me.TxtPID = New System.Windows.Forms.TextBox
        Me.label4 = New System.Windows.Forms.Label
        Me.tabControl1.SuspendLayout()
        Me.tabPage1.SuspendLayout()
        Me.panel2.SuspendLayout()
        Me.panel1.SuspendLayout()
        Me.tabPage2.SuspendLayout()
        Me.panel4.SuspendLayout()
        Me.panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabControl1
        '
        Me.tabControl1.Controls.Add(Me.tabPage1)
        Me.tabControl1.Controls.Add(Me.tabPage2)
        Me.tabControl1.Location = New System.Drawing.Point(12, 30)
        Me.tabControl1.Name = "tabControl1"
        Me.tabControl1.RightToLeftLayout = True
        Me.tabControl1.SelectedIndex = 0
        Me.tabControl1.ShowToolTips = True
        Me.tabControl1.Size = New System.Drawing.Size(354, 379)
        Me.tabControl1.TabIndex = 134
        '
        'tabPage1
        '
        Me.tabPage1.Controls.Add(Me.panel2)
        Me.tabPage1.Controls.Add(Me.BtnDelete)
        Me.tabPage1.Controls.Add(Me.BtnExit)
        Me.tabPage1.Controls.Add(Me.BtnSave)
        Me.tabPage1.Controls.Add(Me.panel1)
        Me.tabPage1.Location = New System.Drawing.Point(4, 22)
        Me.tabPage1.Name = "tabPage1"
        Me.tabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage1.Size = New System.Drawing.Size(346, 353)
        Me.tabPage1.TabIndex = 0
        Me.tabPage1.Text = "دانشجو"
        Me.tabPage1.UseVisualStyleBackColor = True
        '
        'panel2
        '
        Me.panel2.Controls.Add(Me.button5)
        Me.panel2.Controls.Add(Me.TxtBookID)
        Me.panel2.Controls.Add(Me.label5)
        Me.panel2.Controls.Add(Me.TxtBookName)
        Me.panel2.Controls.Add(Me.TxtBookDate)
        Me.panel2.Controls.Add(Me.label9)
        Me.panel2.Controls.Add(Me.TxtBookWriteBy)
        Me.panel2.Controls.Add(Me.label11)
        Me.panel2.Controls.Add(Me.label8)
        Me.panel2.Location = New System.Drawing.Point(6, 146)
        Me.panel2.Name = "panel2"
        Me.panel2.Size = New System.Drawing.Size(332, 156)
        Me.panel2.TabIndex = 192
        '
        'button5
        '
        Me.button5.BackgroundImage = CType(resources.GetObject("button5.BackgroundImage"), System.Drawing.Image)
        Me.button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.button5.Location = New System.Drawing.Point(16, 15)
        Me.button5.Name = "button5"
        Me.button5.Size = New System.Drawing.Size(80, 25)
        Me.button5.TabIndex = 1
        Me.button5.Text = "نمایش"
        Me.button5.UseVisualStyleBackColor = True
        '
        'TxtBookID
        '
        Me.TxtBookID.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TxtBookID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtBookID.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtBookID.Location = New System.Drawing.Point(146, 12)
        Me.TxtBookID.Name = "TxtBookID"
        Me.TxtBookID.Size = New System.Drawing.Size(125, 22)
        Me.TxtBookID.TabIndex = 0
        '
        'label5
        '
        Me.label5.AutoSize = True
        Me.label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label5.Location = New System.Drawing.Point(277, 15)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(51, 13)
        Me.label5.TabIndex = 192
        Me.label5.Text = "کد کتاب :"
        '
        'TxtBookName
        '
        Me.TxtBookName.BackColor = System.Drawing.SystemColors.Info
        Me.TxtBookName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtBookName.Location = New System.Drawing.Point(117, 49)
        Me.TxtBookName.Name = "TxtBookName"
        Me.TxtBookName.ReadOnly = True
        Me.TxtBookName.Size = New System.Drawing.Size(154, 22)
        Me.TxtBookName.TabIndex = 186
        '
        'TxtBookDate
        '
        Me.TxtBookDate.BackColor = System.Drawing.SystemColors.Info
        Me.TxtBookDate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtBookDate.Location = New System.Drawing.Point(117, 115)
        Me.TxtBookDate.MaxLength = 50
        Me.TxtBookDate.Name = "TxtBookDate"
        Me.TxtBookDate.ReadOnly = True
        Me.TxtBookDate.Size = New System.Drawing.Size(142, 22)
        Me.TxtBookDate.TabIndex = 188
        '
        'label9
        '
        Me.label9.AutoSize = True
        Me.label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label9.Location = New System.Drawing.Point(266, 119)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(60, 13)
        Me.label9.TabIndex = 189
        Me.label9.Text = "تاریخ چاپ :"
        '
        'TxtBookWriteBy
        '
        Me.TxtBookWriteBy.BackColor = System.Drawing.SystemColors.Info
        Me.TxtBookWriteBy.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtBookWriteBy.Location = New System.Drawing.Point(117, 83)
        Me.TxtBookWriteBy.Name = "TxtBookWriteBy"
        Me.TxtBookWriteBy.ReadOnly = True
        Me.TxtBookWriteBy.Size = New System.Drawing.Size(141, 22)
        Me.TxtBookWriteBy.TabIndex = 187
        '
        'label11
        '
        Me.label11.AutoSize = True
        Me.label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label11.ForeColor = System.Drawing.Color.Black
        Me.label11.Location = New System.Drawing.Point(278, 56)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(52, 13)
        Me.label11.TabIndex = 191
        Me.label11.Text = "نام کتاب :"
        '
        'label8
        '
        Me.label8.AutoSize = True
        Me.label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label8.Location = New System.Drawing.Point(262, 88)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(67, 13)
        Me.label8.TabIndex = 190
        Me.label8.Text = "نام نویسنده :"
        '
        'BtnDelete
        '
        Me.BtnDelete.BackgroundImage = CType(resources.GetObject("BtnDelete.BackgroundImage"), System.Drawing.Image)
        Me.BtnDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnDelete.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDelete.Location = New System.Drawing.Point(123, 308)
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.Size = New System.Drawing.Size(83, 36)
        Me.BtnDelete.TabIndex = 1
        Me.BtnDelete.Text = "حذف"
        Me.BtnDelete.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnDelete.UseVisualStyleBackColor = True
        '
        'BtnExit
        '
        Me.BtnExit.BackgroundImage = CType(resources.GetObject("BtnExit.BackgroundImage"), System.Drawing.Image)
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnExit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnExit.Location = New System.Drawing.Point(4, 308)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(76, 36)
        Me.BtnExit.TabIndex = 2
        Me.BtnExit.Text = "خروج"
        Me.BtnExit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'BtnSave
        '
        Me.BtnSave.BackgroundImage = CType(resources.GetObject("BtnSave.BackgroundImage"), System.Drawing.Image)
        Me.BtnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnSave.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnSave.Location = New System.Drawing.Point(261, 308)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(80, 36)
        Me.BtnSave.TabIndex = 0
        Me.BtnSave.Text = "ذخیره"
        Me.BtnSave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnSave.UseVisualStyleBackColor = True
        '
        'panel1
        '
        Me.panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.panel1.Controls.Add(Me.TxtFamily)
        Me.panel1.Controls.Add(Me.TxtName)
        Me.panel1.Controls.Add(Me.label6)
        Me.panel1.Controls.Add(Me.button4)
        Me.panel1.Controls.Add(Me.label7)
        Me.panel1.Controls.Add(Me.label10)
        Me.panel1.Controls.Add(Me.TxtID)
        Me.panel1.Location = New System.Drawing.Point(1, 6)
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(337, 134)
        Me.panel1.TabIndex = 191
        '
        'TxtFamily
        '
        Me.TxtFamily.BackColor = System.Drawing.SystemColors.Info
        Me.TxtFamily.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtFamily.Location = New System.Drawing.Point(104, 95)
        Me.TxtFamily.Name = "TxtFamily"
        Me.TxtFamily.ReadOnly = True
        Me.TxtFamily.Size = New System.Drawing.Size(152, 22)
        Me.TxtFamily.TabIndex = 129
        '
        'TxtName
        '
        Me.TxtName.BackColor = System.Drawing.SystemColors.Info
        Me.TxtName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtName.Location = New System.Drawing.Point(173, 55)
        Me.TxtName.Name = "TxtName"
        Me.TxtName.ReadOnly = True
        Me.TxtName.Size = New System.Drawing.Size(125, 22)
        Me.TxtName.TabIndex = 1
        '
        'label6
        '
        Me.label6.AutoSize = True
        Me.label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label6.Location = New System.Drawing.Point(262, 99)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(75, 13)
        Me.label6.TabIndex = 130
        Me.label6.Text = "نام خانوادگی :"
        '
        'button4
        '
        Me.button4.BackgroundImage = CType(resources.GetObject("button4.BackgroundImage"), System.Drawing.Image)
        Me.button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.button4.Location = New System.Drawing.Point(21, 10)
        Me.button4.Name = "button4"
        Me.button4.Size = New System.Drawing.Size(80, 25)
        Me.button4.TabIndex = 1
        Me.button4.Text = "نمایش"
        Me.button4.UseVisualStyleBackColor = True
        '
        'label7
        '
        Me.label7.AutoSize = True
        Me.label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label7.ForeColor = System.Drawing.Color.Black
        Me.label7.Location = New System.Drawing.Point(305, 62)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(23, 13)
        Me.label7.TabIndex = 131
        Me.label7.Text = "نام:"
        '
        'label10
        '
        Me.label10.AutoSize = True
        Me.label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label10.Location = New System.Drawing.Point(271, 16)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(63, 13)
        Me.label10.TabIndex = 132
        Me.label10.Text = "کد کاربری :"
        '
        'TxtID
        '
        Me.TxtID.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TxtID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtID.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtID.Location = New System.Drawing.Point(173, 13)
        Me.TxtID.Name = "TxtID"
        Me.TxtID.Size = New System.Drawing.Size(92, 22)
        Me.TxtID.TabIndex = 0
        '
        'tabPage2
        '
        Me.tabPage2.Controls.Add(Me.button1)
        Me.tabPage2.Controls.Add(Me.button2)
        Me.tabPage2.Controls.Add(Me.button3)
        Me.tabPage2.Controls.Add(Me.panel4)
        Me.tabPage2.Controls.Add(Me.panel3)
        Me.tabPage2.Location = New System.Drawing.Point(4, 22)
        Me.tabPage2.Name = "tabPage2"
        Me.tabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage2.Size = New System.Drawing.Size(346, 353)
        Me.tabPage2.TabIndex = 1
        Me.tabPage2.Text = "استاد"
        Me.tabPage2.UseVisualStyleBackColor = True
        '
        'button1
        '
        Me.button1.BackgroundImage = CType(resources.GetObject("button1.BackgroundImage"), System.Drawing.Image)
        Me.button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button1.Enabled = False
        Me.button1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.button1.Location = New System.Drawing.Point(124, 309)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(83, 36)
        Me.button1.TabIndex = 195
        Me.button1.Text = "حذف"
        Me.button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.button1.UseVisualStyleBackColor = True
        '
        'button2
        '
        Me.button2.BackgroundImage = CType(resources.GetObject("button2.BackgroundImage"), System.Drawing.Image)
        Me.button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.button2.Location = New System.Drawing.Point(6, 309)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(76, 36)
        Me.button2.TabIndex = 196
        Me.button2.Text = "خروج"
        Me.button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.button2.UseVisualStyleBackColor = True
        '
        'button3
        '
        Me.button3.BackgroundImage = CType(resources.GetObject("button3.BackgroundImage"), System.Drawing.Image)
        Me.button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.button3.Location = New System.Drawing.Point(259, 309)
        Me.button3.Name = "button3"
        Me.button3.Size = New System.Drawing.Size(80, 36)
        Me.button3.TabIndex = 194
        Me.button3.Text = "ذخیره"
        Me.button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.button3.UseVisualStyleBackColor = True
        '
        'panel4
        '
        Me.panel4.Controls.Add(Me.button7)
        Me.panel4.Controls.Add(Me.TxtBookIDP)
        Me.panel4.Controls.Add(Me.label18)
        Me.panel4.Controls.Add(Me.TxtBookNameP)
        Me.panel4.Controls.Add(Me.TxtBookDateP)
        Me.panel4.Controls.Add(Me.label19)
        Me.panel4.Controls.Add(Me.TxtBookWriteByP)
        Me.panel4.Controls.Add(Me.label20)
        Me.panel4.Controls.Add(Me.label21)
        Me.panel4.Location = New System.Drawing.Point(6, 146)
        Me.panel4.Name = "panel4"
        Me.panel4.Size = New System.Drawing.Size(332, 156)
        Me.panel4.TabIndex = 193
        '
        'button7
        '
        Me.button7.BackgroundImage = CType(resources.GetObject("button7.BackgroundImage"), System.Drawing.Image)
        Me.button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.button7.Location = New System.Drawing.Point(17, 12)
        Me.button7.Name = "button7"
        Me.button7.Size = New System.Drawing.Size(80, 25)
        Me.button7.TabIndex = 133
        Me.button7.Text = "نمایش"
        Me.button7.UseVisualStyleBackColor = True
        '
        'TxtBookIDP
        '
        Me.TxtBookIDP.BackColor = System.Drawing.Color.PeachPuff
        Me.TxtBookIDP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtBookIDP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtBookIDP.Location = New System.Drawing.Point(146, 12)
        Me.TxtBookIDP.Name = "TxtBookIDP"
        Me.TxtBookIDP.Size = New System.Drawing.Size(125, 22)
        Me.TxtBookIDP.TabIndex = 185
        '
        'label18
        '
        Me.label18.AutoSize = True
        Me.label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label18.Location = New System.Drawing.Point(277, 15)
        Me.label18.Name = "label18"
        Me.label18.Size = New System.Drawing.Size(51, 13)
        Me.label18.TabIndex = 192
        Me.label18.Text = "کد کتاب :"
        '
        'TxtBookNameP
        '
        Me.TxtBookNameP.BackColor = System.Drawing.SystemColors.Info
        Me.TxtBookNameP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtBookNameP.Location = New System.Drawing.Point(117, 49)
        Me.TxtBookNameP.Name = "TxtBookNameP"
        Me.TxtBookNameP.ReadOnly = True
        Me.TxtBookNameP.Size = New System.Drawing.Size(154, 22)
        Me.TxtBookNameP.TabIndex = 186
        '
        'TxtBookDateP
        '
        Me.TxtBookDateP.BackColor = System.Drawing.SystemColors.Info
        Me.TxtBookDateP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtBookDateP.Location = New System.Drawing.Point(117, 115)
        Me.TxtBookDateP.MaxLength = 50
        Me.TxtBookDateP.Name = "TxtBookDateP"
        Me.TxtBookDateP.ReadOnly = True
        Me.TxtBookDateP.Size = New System.Drawing.Size(142, 22)
        Me.TxtBookDateP.TabIndex = 188
        '
        'label19
        '
        Me.label19.AutoSize = True
        Me.label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label19.Location = New System.Drawing.Point(266, 119)
        Me.label19.Name = "label19"
        Me.label19.Size = New System.Drawing.Size(60, 13)
        Me.label19.TabIndex = 189
        Me.label19.Text = "تاریخ چاپ :"
        '
        'TxtBookWriteByP
        '
        Me.TxtBookWriteByP.BackColor = System.Drawing.SystemColors.Info
        Me.TxtBookWriteByP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtBookWriteByP.Location = New System.Drawing.Point(117, 83)
        Me.TxtBookWriteByP.Name = "TxtBookWriteByP"
        Me.TxtBookWriteByP.ReadOnly = True
        Me.TxtBookWriteByP.Size = New System.Drawing.Size(141, 22)
        Me.TxtBookWriteByP.TabIndex = 187
        '
        'label20
        '
        Me.label20.AutoSize = True
        Me.label20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label20.ForeColor = System.Drawing.Color.Black
        Me.label20.Location = New System.Drawing.Point(278, 56)
        Me.label20.Name = "label20"
        Me.label20.Size = New System.Drawing.Size(52, 13)
        Me.label20.TabIndex = 191
        Me.label20.Text = "نام کتاب :"
        '
        'label21
        '
        Me.label21.AutoSize = True
        Me.label21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label21.Location = New System.Drawing.Point(262, 88)
        Me.label21.Name = "label21"
        Me.label21.Size = New System.Drawing.Size(67, 13)
        Me.label21.TabIndex = 190
        Me.label21.Text = "نام نویسنده :"
        '
        'panel3
        '
        Me.panel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.panel3.Controls.Add(Me.button6)
        Me.panel3.Controls.Add(Me.TxtPFamily)
        Me.panel3.Controls.Add(Me.TxtPName)
        Me.panel3.Controls.Add(Me.label15)
        Me.panel3.Controls.Add(Me.label16)
        Me.panel3.Controls.Add(Me.label17)
        Me.panel3.Controls.Add(Me.TxtPID)
        Me.panel3.Location = New System.Drawing.Point(4, 6)
        Me.panel3.Name = "panel3"
        Me.panel3.Size = New System.Drawing.Size(337, 134)
        Me.panel3.TabIndex = 192
        '
        'button6
        '
        Me.button6.BackgroundImage = CType(resources.GetObject("button6.BackgroundImage"), System.Drawing.Image)
        Me.button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.button6.Location = New System.Drawing.Point(19, 13)
        Me.button6.Name = "button6"
        Me.button6.Size = New System.Drawing.Size(80, 25)
        Me.button6.TabIndex = 134
        Me.button6.Text = "نمایش"
        Me.button6.UseVisualStyleBackColor = True
        '
        'TxtPFamily
        '
        Me.TxtPFamily.BackColor = System.Drawing.SystemColors.Info
        Me.TxtPFamily.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtPFamily.Location = New System.Drawing.Point(104, 95)
        Me.TxtPFamily.Name = "TxtPFamily"
        Me.TxtPFamily.ReadOnly = True
        Me.TxtPFamily.Size = New System.Drawing.Size(152, 22)
        Me.TxtPFamily.TabIndex = 129
        '
        'TxtPName
        '
        Me.TxtPName.BackColor = System.Drawing.SystemColors.Info
        Me.TxtPName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtPName.Location = New System.Drawing.Point(173, 55)
        Me.TxtPName.Name = "TxtPName"
        Me.TxtPName.ReadOnly = True
        Me.TxtPName.Size = New System.Drawing.Size(125, 22)
        Me.TxtPName.TabIndex = 1
        '
        'label15
        '
        Me.label15.AutoSize = True
        Me.label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label15.Location = New System.Drawing.Point(262, 99)
        Me.label15.Name = "label15"
        Me.label15.Size = New System.Drawing.Size(75, 13)
        Me.label15.TabIndex = 130
        Me.label15.Text = "نام خانوادگی :"
        '
        'label16
        '
        Me.label16.AutoSize = True
        Me.label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label16.ForeColor = System.Drawing.Color.Black
        Me.label16.Location = New System.Drawing.Point(305, 62)
        Me.label16.Name = "label16"
        Me.label16.Size = New System.Drawing.Size(23, 13)
        Me.label16.TabIndex = 131
        Me.label16.Text = "نام:"
        '
        'label17
        '
        Me.label17.AutoSize = True
        Me.label17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label17.Location = New System.Drawing.Point(271, 16)
        Me.label17.Name = "label17"
        Me.label17.Size = New System.Drawing.Size(63, 13)
        Me.label17.TabIndex = 132
        Me.label17.Text = "کد کاربری :"
        '
        'TxtPID
        '
        Me.TxtPID.BackColor = System.Drawing.Color.PeachPuff
        Me.TxtPID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtPID.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtPID.Location = New System.Drawing.Point(173, 13)
        Me.TxtPID.Name = "TxtPID"
        Me.TxtPID.Size = New System.Drawing.Size(92, 22)
        Me.TxtPID.TabIndex = 0
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.BackColor = System.Drawing.Color.Silver
        Me.label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.label4.Location = New System.Drawing.Point(133, 9)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(92, 16)
        Me.label4.TabIndex = 135
        Me.label4.Text = "فرم رزرو کتاب"
        '
        'ReservationBook
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(378, 424)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.tabControl1)
        Me.Name = "ReservationBook"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "رزرو کتاب"
        Me.tabControl1.ResumeLayout(False)
        Me.tabPage1.ResumeLayout(False)
        Me.panel2.ResumeLayout(False)
        Me.panel2.PerformLayout()
        Me.panel1.ResumeLayout(False)
        Me.panel1.PerformLayout()
        Me.tabPage2.ResumeLayout(False)
        Me.panel4.ResumeLayout(False)
        Me.panel4.PerformLayout()
        Me.panel3.ResumeLayout(False)
        Me.panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents tabControl1 As System.Windows.Forms.TabControl
    Private WithEvents tabPage1 As System.Windows.Forms.TabPage
    Private WithEvents panel2 As System.Windows.Forms.Panel
    Private WithEvents button5 As System.Windows.Forms.Button
    Private WithEvents TxtBookID As System.Windows.Forms.TextBox
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents TxtBookName As System.Windows.Forms.TextBox
    Private WithEvents TxtBookDate As System.Windows.Forms.TextBox
    Private WithEvents label9 As System.Windows.Forms.Label
    Private WithEvents TxtBookWriteBy As System.Windows.Forms.TextBox
    Private WithEvents label11 As System.Windows.Forms.Label
    Private WithEvents label8 As System.Windows.Forms.Label
    Private WithEvents BtnDelete As System.Windows.Forms.Button
    Private WithEvents BtnExit As System.Windows.Forms.Button
    Private WithEvents BtnSave As System.Windows.Forms.Button
    Private WithEvents panel1 As System.Windows.Forms.Panel
    Private WithEvents TxtFamily As System.Windows.Forms.TextBox
    Private WithEvents TxtName As System.Windows.Forms.TextBox
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents button4 As System.Windows.Forms.Button
    Private WithEvents label7 As System.Windows.Forms.Label
    Private WithEvents label10 As System.Windows.Forms.Label
    Private WithEvents TxtID As System.Windows.Forms.TextBox
    Private WithEvents tabPage2 As System.Windows.Forms.TabPage
    Private WithEvents button1 As System.Windows.Forms.Button
    Private WithEvents button2 As System.Windows.Forms.Button
    Private WithEvents button3 As System.Windows.Forms.Button
    Private WithEvents panel4 As System.Windows.Forms.Panel
    Private WithEvents button7 As System.Windows.Forms.Button
    Private WithEvents TxtBookIDP As System.Windows.Forms.TextBox
    Private WithEvents label18 As System.Windows.Forms.Label
    Private WithEvents TxtBookNameP As System.Windows.Forms.TextBox
    Private WithEvents TxtBookDateP As System.Windows.Forms.TextBox
    Private WithEvents label19 As System.Windows.Forms.Label
    Private WithEvents TxtBookWriteByP As System.Windows.Forms.TextBox
    Private WithEvents label20 As System.Windows.Forms.Label
    Private WithEvents label21 As System.Windows.Forms.Label
    Private WithEvents panel3 As System.Windows.Forms.Panel
    Private WithEvents button6 As System.Windows.Forms.Button
    Private WithEvents TxtPFamily As System.Windows.Forms.TextBox
    Private WithEvents TxtPName As System.Windows.Forms.TextBox
    Private WithEvents label15 As System.Windows.Forms.Label
    Private WithEvents label16 As System.Windows.Forms.Label
    Private WithEvents label17 As System.Windows.Forms.Label
    Private WithEvents TxtPID As System.Windows.Forms.TextBox
    Private WithEvents label4 As System.Windows.Forms.Label
End Class
