<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSendBookStudent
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSendBookStudent))
        Me.TxtBookWriteBy = New System.Windows.Forms.TextBox
        Me.TxtBookDate = New System.Windows.Forms.TextBox
        Me.TxtBookDescription = New System.Windows.Forms.TextBox
        Me.TxtISBN = New System.Windows.Forms.TextBox
        Me.BtnShowBook = New System.Windows.Forms.Button
        Me.TxtPersonsName = New System.Windows.Forms.TextBox
        Me.BtnExit = New System.Windows.Forms.Button
        Me.TxtBookID = New System.Windows.Forms.TextBox
        Me.label1 = New System.Windows.Forms.Label
        Me.BtnSave = New System.Windows.Forms.Button
        Me.groupBox2 = New System.Windows.Forms.GroupBox
        Me.label2 = New System.Windows.Forms.Label
        Me.label3 = New System.Windows.Forms.Label
        Me.label4 = New System.Windows.Forms.Label
        Me.label5 = New System.Windows.Forms.Label
        Me.label6 = New System.Windows.Forms.Label
        Me.TxtBookName = New System.Windows.Forms.TextBox
        Me.BtnShowstudent = New System.Windows.Forms.Button
        Me.TxtPersonsnalityID = New System.Windows.Forms.TextBox
        Me.TxtPersonsAddress = New System.Windows.Forms.TextBox
        Me.TxtPersonsID = New System.Windows.Forms.TextBox
        Me.TxtPersonsFamily = New System.Windows.Forms.TextBox
        Me.TxtPersonsBerth = New System.Windows.Forms.TextBox
        Me.TxtPersonsSex = New System.Windows.Forms.TextBox
        Me.TxtPersonsPhone = New System.Windows.Forms.TextBox
        Me.label7 = New System.Windows.Forms.Label
        Me.label38 = New System.Windows.Forms.Label
        Me.label39 = New System.Windows.Forms.Label
        Me.label40 = New System.Windows.Forms.Label
        Me.label41 = New System.Windows.Forms.Label
        Me.label46 = New System.Windows.Forms.Label
        Me.label50 = New System.Windows.Forms.Label
        Me.label51 = New System.Windows.Forms.Label
        Me.groupBox1 = New System.Windows.Forms.GroupBox
        Me.label52 = New System.Windows.Forms.Label
        Me.groupBox2.SuspendLayout()
        Me.groupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxtBookWriteBy
        '
        Me.TxtBookWriteBy.BackColor = System.Drawing.SystemColors.Info
        Me.TxtBookWriteBy.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtBookWriteBy.Location = New System.Drawing.Point(153, 56)
        Me.TxtBookWriteBy.Name = "TxtBookWriteBy"
        Me.TxtBookWriteBy.ReadOnly = True
        Me.TxtBookWriteBy.Size = New System.Drawing.Size(164, 22)
        Me.TxtBookWriteBy.TabIndex = 178
        '
        'TxtBookDate
        '
        Me.TxtBookDate.BackColor = System.Drawing.SystemColors.Info
        Me.TxtBookDate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtBookDate.Location = New System.Drawing.Point(420, 97)
        Me.TxtBookDate.MaxLength = 50
        Me.TxtBookDate.Name = "TxtBookDate"
        Me.TxtBookDate.ReadOnly = True
        Me.TxtBookDate.Size = New System.Drawing.Size(125, 22)
        Me.TxtBookDate.TabIndex = 179
        '
        'TxtBookDescription
        '
        Me.TxtBookDescription.BackColor = System.Drawing.SystemColors.Info
        Me.TxtBookDescription.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtBookDescription.Location = New System.Drawing.Point(136, 138)
        Me.TxtBookDescription.MaxLength = 500
        Me.TxtBookDescription.Multiline = True
        Me.TxtBookDescription.Name = "TxtBookDescription"
        Me.TxtBookDescription.ReadOnly = True
        Me.TxtBookDescription.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TxtBookDescription.Size = New System.Drawing.Size(412, 77)
        Me.TxtBookDescription.TabIndex = 181
        '
        'TxtISBN
        '
        Me.TxtISBN.BackColor = System.Drawing.SystemColors.Info
        Me.TxtISBN.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtISBN.Location = New System.Drawing.Point(153, 97)
        Me.TxtISBN.MaxLength = 20
        Me.TxtISBN.Name = "TxtISBN"
        Me.TxtISBN.ReadOnly = True
        Me.TxtISBN.Size = New System.Drawing.Size(196, 22)
        Me.TxtISBN.TabIndex = 180
        '
        'BtnShowBook
        '
        Me.BtnShowBook.BackgroundImage = CType(resources.GetObject("BtnShowBook.BackgroundImage"), System.Drawing.Image)
        Me.BtnShowBook.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnShowBook.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnShowBook.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnShowBook.Location = New System.Drawing.Point(25, 24)
        Me.BtnShowBook.Name = "BtnShowBook"
        Me.BtnShowBook.Size = New System.Drawing.Size(80, 25)
        Me.BtnShowBook.TabIndex = 1
        Me.BtnShowBook.Text = "نمایش"
        Me.BtnShowBook.UseVisualStyleBackColor = True
        '
        'TxtPersonsName
        '
        Me.TxtPersonsName.BackColor = System.Drawing.SystemColors.Info
        Me.TxtPersonsName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtPersonsName.Location = New System.Drawing.Point(446, 63)
        Me.TxtPersonsName.Name = "TxtPersonsName"
        Me.TxtPersonsName.ReadOnly = True
        Me.TxtPersonsName.Size = New System.Drawing.Size(125, 22)
        Me.TxtPersonsName.TabIndex = 139
        '
        'BtnExit
        '
        Me.BtnExit.BackgroundImage = CType(resources.GetObject("BtnExit.BackgroundImage"), System.Drawing.Image)
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnExit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnExit.Location = New System.Drawing.Point(25, 505)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(92, 36)
        Me.BtnExit.TabIndex = 154
        Me.BtnExit.Text = "خروج"
        Me.BtnExit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'TxtBookID
        '
        Me.TxtBookID.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TxtBookID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtBookID.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtBookID.Location = New System.Drawing.Point(420, 24)
        Me.TxtBookID.Name = "TxtBookID"
        Me.TxtBookID.Size = New System.Drawing.Size(125, 22)
        Me.TxtBookID.TabIndex = 0
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label1.Location = New System.Drawing.Point(551, 27)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(51, 13)
        Me.label1.TabIndex = 187
        Me.label1.Text = "کد کتاب :"
        '
        'BtnSave
        '
        Me.BtnSave.BackgroundImage = CType(resources.GetObject("BtnSave.BackgroundImage"), System.Drawing.Image)
        Me.BtnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnSave.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnSave.Location = New System.Drawing.Point(499, 505)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(93, 36)
        Me.BtnSave.TabIndex = 153
        Me.BtnSave.Text = "ذخیره"
        Me.BtnSave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnSave.UseVisualStyleBackColor = True
        '
        'groupBox2
        '
        Me.groupBox2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.groupBox2.Controls.Add(Me.BtnShowBook)
        Me.groupBox2.Controls.Add(Me.TxtBookID)
        Me.groupBox2.Controls.Add(Me.TxtBookWriteBy)
        Me.groupBox2.Controls.Add(Me.TxtBookDate)
        Me.groupBox2.Controls.Add(Me.TxtBookDescription)
        Me.groupBox2.Controls.Add(Me.TxtISBN)
        Me.groupBox2.Controls.Add(Me.label1)
        Me.groupBox2.Controls.Add(Me.label2)
        Me.groupBox2.Controls.Add(Me.label3)
        Me.groupBox2.Controls.Add(Me.label4)
        Me.groupBox2.Controls.Add(Me.label5)
        Me.groupBox2.Controls.Add(Me.label6)
        Me.groupBox2.Controls.Add(Me.TxtBookName)
        Me.groupBox2.Location = New System.Drawing.Point(12, 276)
        Me.groupBox2.Name = "groupBox2"
        Me.groupBox2.Size = New System.Drawing.Size(611, 226)
        Me.groupBox2.TabIndex = 156
        Me.groupBox2.TabStop = False
        Me.groupBox2.Text = "کتاب"
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label2.ForeColor = System.Drawing.Color.Black
        Me.label2.Location = New System.Drawing.Point(552, 63)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(52, 13)
        Me.label2.TabIndex = 186
        Me.label2.Text = "نام کتاب :"
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label3.Location = New System.Drawing.Point(319, 63)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(67, 13)
        Me.label3.TabIndex = 185
        Me.label3.Text = "نام نویسنده :"
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label4.Location = New System.Drawing.Point(563, 163)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(35, 13)
        Me.label4.TabIndex = 184
        Me.label4.Text = "شرح :"
        '
        'label5
        '
        Me.label5.AutoSize = True
        Me.label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label5.Location = New System.Drawing.Point(551, 104)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(60, 13)
        Me.label5.TabIndex = 183
        Me.label5.Text = "تاریخ چاپ :"
        '
        'label6
        '
        Me.label6.AutoSize = True
        Me.label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label6.Location = New System.Drawing.Point(349, 102)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(35, 13)
        Me.label6.TabIndex = 182
        Me.label6.Text = "ISBN:"
        '
        'TxtBookName
        '
        Me.TxtBookName.BackColor = System.Drawing.SystemColors.Info
        Me.TxtBookName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtBookName.Location = New System.Drawing.Point(420, 56)
        Me.TxtBookName.Name = "TxtBookName"
        Me.TxtBookName.ReadOnly = True
        Me.TxtBookName.Size = New System.Drawing.Size(125, 22)
        Me.TxtBookName.TabIndex = 177
        '
        'BtnShowstudent
        '
        Me.BtnShowstudent.BackgroundImage = CType(resources.GetObject("BtnShowstudent.BackgroundImage"), System.Drawing.Image)
        Me.BtnShowstudent.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnShowstudent.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnShowstudent.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnShowstudent.Location = New System.Drawing.Point(25, 23)
        Me.BtnShowstudent.Name = "BtnShowstudent"
        Me.BtnShowstudent.Size = New System.Drawing.Size(80, 25)
        Me.BtnShowstudent.TabIndex = 1
        Me.BtnShowstudent.Text = "نمایش"
        Me.BtnShowstudent.UseVisualStyleBackColor = True
        '
        'TxtPersonsnalityID
        '
        Me.TxtPersonsnalityID.BackColor = System.Drawing.SystemColors.Info
        Me.TxtPersonsnalityID.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtPersonsnalityID.Location = New System.Drawing.Point(156, 104)
        Me.TxtPersonsnalityID.MaxLength = 20
        Me.TxtPersonsnalityID.Name = "TxtPersonsnalityID"
        Me.TxtPersonsnalityID.ReadOnly = True
        Me.TxtPersonsnalityID.Size = New System.Drawing.Size(150, 22)
        Me.TxtPersonsnalityID.TabIndex = 153
        '
        'TxtPersonsAddress
        '
        Me.TxtPersonsAddress.BackColor = System.Drawing.SystemColors.Info
        Me.TxtPersonsAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtPersonsAddress.Location = New System.Drawing.Point(6, 207)
        Me.TxtPersonsAddress.Name = "TxtPersonsAddress"
        Me.TxtPersonsAddress.ReadOnly = True
        Me.TxtPersonsAddress.Size = New System.Drawing.Size(565, 22)
        Me.TxtPersonsAddress.TabIndex = 144
        '
        'TxtPersonsID
        '
        Me.TxtPersonsID.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TxtPersonsID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtPersonsID.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtPersonsID.Location = New System.Drawing.Point(446, 20)
        Me.TxtPersonsID.Name = "TxtPersonsID"
        Me.TxtPersonsID.Size = New System.Drawing.Size(92, 22)
        Me.TxtPersonsID.TabIndex = 0
        '
        'TxtPersonsFamily
        '
        Me.TxtPersonsFamily.BackColor = System.Drawing.SystemColors.Info
        Me.TxtPersonsFamily.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtPersonsFamily.Location = New System.Drawing.Point(156, 63)
        Me.TxtPersonsFamily.Name = "TxtPersonsFamily"
        Me.TxtPersonsFamily.ReadOnly = True
        Me.TxtPersonsFamily.Size = New System.Drawing.Size(164, 22)
        Me.TxtPersonsFamily.TabIndex = 140
        '
        'TxtPersonsBerth
        '
        Me.TxtPersonsBerth.BackColor = System.Drawing.SystemColors.Info
        Me.TxtPersonsBerth.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtPersonsBerth.Location = New System.Drawing.Point(446, 104)
        Me.TxtPersonsBerth.MaxLength = 50
        Me.TxtPersonsBerth.Name = "TxtPersonsBerth"
        Me.TxtPersonsBerth.ReadOnly = True
        Me.TxtPersonsBerth.Size = New System.Drawing.Size(102, 22)
        Me.TxtPersonsBerth.TabIndex = 141
        '
        'TxtPersonsSex
        '
        Me.TxtPersonsSex.BackColor = System.Drawing.SystemColors.Info
        Me.TxtPersonsSex.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtPersonsSex.Location = New System.Drawing.Point(446, 152)
        Me.TxtPersonsSex.Name = "TxtPersonsSex"
        Me.TxtPersonsSex.ReadOnly = True
        Me.TxtPersonsSex.Size = New System.Drawing.Size(111, 22)
        Me.TxtPersonsSex.TabIndex = 142
        '
        'TxtPersonsPhone
        '
        Me.TxtPersonsPhone.BackColor = System.Drawing.SystemColors.Info
        Me.TxtPersonsPhone.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtPersonsPhone.Location = New System.Drawing.Point(156, 150)
        Me.TxtPersonsPhone.MaxLength = 15
        Me.TxtPersonsPhone.Name = "TxtPersonsPhone"
        Me.TxtPersonsPhone.ReadOnly = True
        Me.TxtPersonsPhone.Size = New System.Drawing.Size(164, 22)
        Me.TxtPersonsPhone.TabIndex = 143
        '
        'label7
        '
        Me.label7.AutoSize = True
        Me.label7.BackColor = System.Drawing.Color.Silver
        Me.label7.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.label7.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.label7.Location = New System.Drawing.Point(229, 2)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(201, 18)
        Me.label7.TabIndex = 157
        Me.label7.Text = "فرم درخواست کتاب دانشجو"
        '
        'label38
        '
        Me.label38.AutoSize = True
        Me.label38.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label38.Location = New System.Drawing.Point(544, 23)
        Me.label38.Name = "label38"
        Me.label38.Size = New System.Drawing.Size(63, 13)
        Me.label38.TabIndex = 152
        Me.label38.Text = "کد کاربری :"
        '
        'label39
        '
        Me.label39.AutoSize = True
        Me.label39.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label39.ForeColor = System.Drawing.Color.Black
        Me.label39.Location = New System.Drawing.Point(578, 70)
        Me.label39.Name = "label39"
        Me.label39.Size = New System.Drawing.Size(23, 13)
        Me.label39.TabIndex = 151
        Me.label39.Text = "نام:"
        '
        'label40
        '
        Me.label40.AutoSize = True
        Me.label40.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label40.Location = New System.Drawing.Point(322, 70)
        Me.label40.Name = "label40"
        Me.label40.Size = New System.Drawing.Size(75, 13)
        Me.label40.TabIndex = 150
        Me.label40.Text = "نام خانوادگی :"
        '
        'label41
        '
        Me.label41.AutoSize = True
        Me.label41.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label41.Location = New System.Drawing.Point(577, 207)
        Me.label41.Name = "label41"
        Me.label41.Size = New System.Drawing.Size(33, 13)
        Me.label41.TabIndex = 149
        Me.label41.Text = "آدرس:"
        '
        'label46
        '
        Me.label46.AutoSize = True
        Me.label46.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label46.Location = New System.Drawing.Point(563, 159)
        Me.label46.Name = "label46"
        Me.label46.Size = New System.Drawing.Size(45, 13)
        Me.label46.TabIndex = 147
        Me.label46.Text = "جنسیت :"
        '
        'label50
        '
        Me.label50.AutoSize = True
        Me.label50.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label50.Location = New System.Drawing.Point(326, 155)
        Me.label50.Name = "label50"
        Me.label50.Size = New System.Drawing.Size(61, 13)
        Me.label50.TabIndex = 148
        Me.label50.Text = "شماره تلفن:"
        '
        'label51
        '
        Me.label51.AutoSize = True
        Me.label51.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label51.Location = New System.Drawing.Point(554, 111)
        Me.label51.Name = "label51"
        Me.label51.Size = New System.Drawing.Size(56, 13)
        Me.label51.TabIndex = 146
        Me.label51.Text = "تاریخ تولد:"
        '
        'groupBox1
        '
        Me.groupBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.groupBox1.Controls.Add(Me.BtnShowstudent)
        Me.groupBox1.Controls.Add(Me.TxtPersonsnalityID)
        Me.groupBox1.Controls.Add(Me.TxtPersonsAddress)
        Me.groupBox1.Controls.Add(Me.TxtPersonsID)
        Me.groupBox1.Controls.Add(Me.TxtPersonsFamily)
        Me.groupBox1.Controls.Add(Me.TxtPersonsBerth)
        Me.groupBox1.Controls.Add(Me.TxtPersonsSex)
        Me.groupBox1.Controls.Add(Me.TxtPersonsPhone)
        Me.groupBox1.Controls.Add(Me.label38)
        Me.groupBox1.Controls.Add(Me.label39)
        Me.groupBox1.Controls.Add(Me.label40)
        Me.groupBox1.Controls.Add(Me.label41)
        Me.groupBox1.Controls.Add(Me.label46)
        Me.groupBox1.Controls.Add(Me.label50)
        Me.groupBox1.Controls.Add(Me.label51)
        Me.groupBox1.Controls.Add(Me.label52)
        Me.groupBox1.Controls.Add(Me.TxtPersonsName)
        Me.groupBox1.Location = New System.Drawing.Point(12, 23)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(617, 247)
        Me.groupBox1.TabIndex = 155
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "دانشجو"
        '
        'label52
        '
        Me.label52.AutoSize = True
        Me.label52.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label52.Location = New System.Drawing.Point(306, 109)
        Me.label52.Name = "label52"
        Me.label52.Size = New System.Drawing.Size(86, 13)
        Me.label52.TabIndex = 145
        Me.label52.Text = "شماره شناسنامه:"
        '
        'FormSendBookStudent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(642, 548)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.groupBox2)
        Me.Controls.Add(Me.label7)
        Me.Controls.Add(Me.groupBox1)
        Me.Name = "FormSendBookStudent"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "درخواست کتاب دانشجو"
        Me.groupBox2.ResumeLayout(False)
        Me.groupBox2.PerformLayout()
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents TxtBookWriteBy As System.Windows.Forms.TextBox
    Private WithEvents TxtBookDate As System.Windows.Forms.TextBox
    Private WithEvents TxtBookDescription As System.Windows.Forms.TextBox
    Private WithEvents TxtISBN As System.Windows.Forms.TextBox
    Private WithEvents BtnShowBook As System.Windows.Forms.Button
    Private WithEvents TxtPersonsName As System.Windows.Forms.TextBox
    Private WithEvents BtnExit As System.Windows.Forms.Button
    Private WithEvents TxtBookID As System.Windows.Forms.TextBox
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents BtnSave As System.Windows.Forms.Button
    Private WithEvents groupBox2 As System.Windows.Forms.GroupBox
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents TxtBookName As System.Windows.Forms.TextBox
    Private WithEvents BtnShowstudent As System.Windows.Forms.Button
    Private WithEvents TxtPersonsnalityID As System.Windows.Forms.TextBox
    Private WithEvents TxtPersonsAddress As System.Windows.Forms.TextBox
    Private WithEvents TxtPersonsID As System.Windows.Forms.TextBox
    Private WithEvents TxtPersonsFamily As System.Windows.Forms.TextBox
    Private WithEvents TxtPersonsBerth As System.Windows.Forms.TextBox
    Private WithEvents TxtPersonsSex As System.Windows.Forms.TextBox
    Private WithEvents TxtPersonsPhone As System.Windows.Forms.TextBox
    Private WithEvents label7 As System.Windows.Forms.Label
    Private WithEvents label38 As System.Windows.Forms.Label
    Private WithEvents label39 As System.Windows.Forms.Label
    Private WithEvents label40 As System.Windows.Forms.Label
    Private WithEvents label41 As System.Windows.Forms.Label
    Private WithEvents label46 As System.Windows.Forms.Label
    Private WithEvents label50 As System.Windows.Forms.Label
    Private WithEvents label51 As System.Windows.Forms.Label
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents label52 As System.Windows.Forms.Label
End Class
