<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SearchStudent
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SearchStudent))
        Me.TxtPersonsAddress = New System.Windows.Forms.TextBox()
        Me.TxtPersonsFamily = New System.Windows.Forms.TextBox()
        Me.TxtPersonsBerth = New System.Windows.Forms.TextBox()
        Me.TxtPersonsSex = New System.Windows.Forms.TextBox()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.label2 = New System.Windows.Forms.Label()
        Me.TxtPersonsPhone = New System.Windows.Forms.TextBox()
        Me.TxtPersonsnalityID = New System.Windows.Forms.TextBox()
        Me.label46 = New System.Windows.Forms.Label()
        Me.label50 = New System.Windows.Forms.Label()
        Me.label51 = New System.Windows.Forms.Label()
        Me.TxtPersonsID = New System.Windows.Forms.TextBox()
        Me.label52 = New System.Windows.Forms.Label()
        Me.TxtPersonsName = New System.Windows.Forms.TextBox()
        Me.label39 = New System.Windows.Forms.Label()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.label40 = New System.Windows.Forms.Label()
        Me.label41 = New System.Windows.Forms.Label()
        Me.panel1 = New System.Windows.Forms.Panel()
        Me.label38 = New System.Windows.Forms.Label()
        Me.BtnUpdate = New System.Windows.Forms.Button()
        Me.groupBox1.SuspendLayout()
        Me.panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxtPersonsAddress
        '
        Me.TxtPersonsAddress.BackColor = System.Drawing.SystemColors.Info
        Me.TxtPersonsAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtPersonsAddress.Location = New System.Drawing.Point(4, 211)
        Me.TxtPersonsAddress.Name = "TxtPersonsAddress"
        Me.TxtPersonsAddress.ReadOnly = True
        Me.TxtPersonsAddress.Size = New System.Drawing.Size(569, 22)
        Me.TxtPersonsAddress.TabIndex = 130
        '
        'TxtPersonsFamily
        '
        Me.TxtPersonsFamily.BackColor = System.Drawing.SystemColors.Info
        Me.TxtPersonsFamily.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtPersonsFamily.Location = New System.Drawing.Point(54, 44)
        Me.TxtPersonsFamily.Name = "TxtPersonsFamily"
        Me.TxtPersonsFamily.ReadOnly = True
        Me.TxtPersonsFamily.Size = New System.Drawing.Size(164, 22)
        Me.TxtPersonsFamily.TabIndex = 125
        '
        'TxtPersonsBerth
        '
        Me.TxtPersonsBerth.BackColor = System.Drawing.SystemColors.Info
        Me.TxtPersonsBerth.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtPersonsBerth.Location = New System.Drawing.Point(407, 87)
        Me.TxtPersonsBerth.MaxLength = 50
        Me.TxtPersonsBerth.Name = "TxtPersonsBerth"
        Me.TxtPersonsBerth.ReadOnly = True
        Me.TxtPersonsBerth.Size = New System.Drawing.Size(102, 22)
        Me.TxtPersonsBerth.TabIndex = 126
        '
        'TxtPersonsSex
        '
        Me.TxtPersonsSex.BackColor = System.Drawing.SystemColors.Info
        Me.TxtPersonsSex.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtPersonsSex.Location = New System.Drawing.Point(407, 135)
        Me.TxtPersonsSex.Name = "TxtPersonsSex"
        Me.TxtPersonsSex.ReadOnly = True
        Me.TxtPersonsSex.Size = New System.Drawing.Size(111, 22)
        Me.TxtPersonsSex.TabIndex = 128
        '
        'BtnExit
        '
        Me.BtnExit.BackgroundImage = CType(resources.GetObject("BtnExit.BackgroundImage"), System.Drawing.Image)
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnExit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnExit.Location = New System.Drawing.Point(493, 348)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(92, 36)
        Me.BtnExit.TabIndex = 145
        Me.BtnExit.Text = "خروج"
        Me.BtnExit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.BackColor = System.Drawing.Color.Silver
        Me.label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.label2.Location = New System.Drawing.Point(258, 8)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(119, 16)
        Me.label2.TabIndex = 144
        Me.label2.Text = "جستجوی دانشجو"
        '
        'TxtPersonsPhone
        '
        Me.TxtPersonsPhone.BackColor = System.Drawing.SystemColors.Info
        Me.TxtPersonsPhone.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtPersonsPhone.Location = New System.Drawing.Point(54, 131)
        Me.TxtPersonsPhone.MaxLength = 15
        Me.TxtPersonsPhone.Name = "TxtPersonsPhone"
        Me.TxtPersonsPhone.ReadOnly = True
        Me.TxtPersonsPhone.Size = New System.Drawing.Size(164, 22)
        Me.TxtPersonsPhone.TabIndex = 129
        '
        'TxtPersonsnalityID
        '
        Me.TxtPersonsnalityID.BackColor = System.Drawing.SystemColors.Info
        Me.TxtPersonsnalityID.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtPersonsnalityID.Location = New System.Drawing.Point(54, 85)
        Me.TxtPersonsnalityID.MaxLength = 20
        Me.TxtPersonsnalityID.Name = "TxtPersonsnalityID"
        Me.TxtPersonsnalityID.ReadOnly = True
        Me.TxtPersonsnalityID.Size = New System.Drawing.Size(150, 22)
        Me.TxtPersonsnalityID.TabIndex = 127
        '
        'label46
        '
        Me.label46.AutoSize = True
        Me.label46.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label46.Location = New System.Drawing.Point(524, 142)
        Me.label46.Name = "label46"
        Me.label46.Size = New System.Drawing.Size(45, 13)
        Me.label46.TabIndex = 133
        Me.label46.Text = "جنسیت :"
        '
        'label50
        '
        Me.label50.AutoSize = True
        Me.label50.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label50.Location = New System.Drawing.Point(224, 136)
        Me.label50.Name = "label50"
        Me.label50.Size = New System.Drawing.Size(61, 13)
        Me.label50.TabIndex = 134
        Me.label50.Text = "شماره تلفن:"
        '
        'label51
        '
        Me.label51.AutoSize = True
        Me.label51.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label51.Location = New System.Drawing.Point(515, 94)
        Me.label51.Name = "label51"
        Me.label51.Size = New System.Drawing.Size(56, 13)
        Me.label51.TabIndex = 132
        Me.label51.Text = "تاریخ تولد:"
        '
        'TxtPersonsID
        '
        Me.TxtPersonsID.BackColor = System.Drawing.Color.Bisque
        Me.TxtPersonsID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtPersonsID.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtPersonsID.Location = New System.Drawing.Point(339, 14)
        Me.TxtPersonsID.Name = "TxtPersonsID"
        Me.TxtPersonsID.Size = New System.Drawing.Size(173, 22)
        Me.TxtPersonsID.TabIndex = 122
        '
        'label52
        '
        Me.label52.AutoSize = True
        Me.label52.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label52.Location = New System.Drawing.Point(204, 90)
        Me.label52.Name = "label52"
        Me.label52.Size = New System.Drawing.Size(86, 13)
        Me.label52.TabIndex = 131
        Me.label52.Text = "شماره شناسنامه:"
        '
        'TxtPersonsName
        '
        Me.TxtPersonsName.BackColor = System.Drawing.SystemColors.Info
        Me.TxtPersonsName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtPersonsName.Location = New System.Drawing.Point(407, 46)
        Me.TxtPersonsName.Name = "TxtPersonsName"
        Me.TxtPersonsName.ReadOnly = True
        Me.TxtPersonsName.Size = New System.Drawing.Size(125, 22)
        Me.TxtPersonsName.TabIndex = 124
        '
        'label39
        '
        Me.label39.AutoSize = True
        Me.label39.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label39.ForeColor = System.Drawing.Color.Black
        Me.label39.Location = New System.Drawing.Point(539, 53)
        Me.label39.Name = "label39"
        Me.label39.Size = New System.Drawing.Size(23, 13)
        Me.label39.TabIndex = 138
        Me.label39.Text = "نام:"
        '
        'groupBox1
        '
        Me.groupBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.groupBox1.Controls.Add(Me.TxtPersonsAddress)
        Me.groupBox1.Controls.Add(Me.TxtPersonsFamily)
        Me.groupBox1.Controls.Add(Me.TxtPersonsBerth)
        Me.groupBox1.Controls.Add(Me.TxtPersonsSex)
        Me.groupBox1.Controls.Add(Me.TxtPersonsPhone)
        Me.groupBox1.Controls.Add(Me.TxtPersonsnalityID)
        Me.groupBox1.Controls.Add(Me.label39)
        Me.groupBox1.Controls.Add(Me.label40)
        Me.groupBox1.Controls.Add(Me.label41)
        Me.groupBox1.Controls.Add(Me.label46)
        Me.groupBox1.Controls.Add(Me.label50)
        Me.groupBox1.Controls.Add(Me.label51)
        Me.groupBox1.Controls.Add(Me.label52)
        Me.groupBox1.Controls.Add(Me.TxtPersonsName)
        Me.groupBox1.Location = New System.Drawing.Point(12, 87)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(588, 246)
        Me.groupBox1.TabIndex = 143
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "مشخصات دانشجو"
        '
        'label40
        '
        Me.label40.AutoSize = True
        Me.label40.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label40.Location = New System.Drawing.Point(220, 51)
        Me.label40.Name = "label40"
        Me.label40.Size = New System.Drawing.Size(75, 13)
        Me.label40.TabIndex = 137
        Me.label40.Text = "نام خانوادگی :"
        '
        'label41
        '
        Me.label41.AutoSize = True
        Me.label41.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label41.Location = New System.Drawing.Point(531, 184)
        Me.label41.Name = "label41"
        Me.label41.Size = New System.Drawing.Size(33, 13)
        Me.label41.TabIndex = 135
        Me.label41.Text = "آدرس:"
        '
        'panel1
        '
        Me.panel1.Controls.Add(Me.TxtPersonsID)
        Me.panel1.Controls.Add(Me.label38)
        Me.panel1.Controls.Add(Me.BtnUpdate)
        Me.panel1.Location = New System.Drawing.Point(12, 27)
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(588, 54)
        Me.panel1.TabIndex = 142
        '
        'label38
        '
        Me.label38.AutoSize = True
        Me.label38.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.label38.Location = New System.Drawing.Point(518, 17)
        Me.label38.Name = "label38"
        Me.label38.Size = New System.Drawing.Size(63, 13)
        Me.label38.TabIndex = 139
        Me.label38.Text = "کد کاربری :"
        '
        'BtnUpdate
        '
        Me.BtnUpdate.BackgroundImage = CType(resources.GetObject("BtnUpdate.BackgroundImage"), System.Drawing.Image)
        Me.BtnUpdate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnUpdate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnUpdate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnUpdate.Location = New System.Drawing.Point(33, 5)
        Me.BtnUpdate.Name = "BtnUpdate"
        Me.BtnUpdate.Size = New System.Drawing.Size(93, 36)
        Me.BtnUpdate.TabIndex = 140
        Me.BtnUpdate.Text = "جستجو"
        Me.BtnUpdate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnUpdate.UseVisualStyleBackColor = True
        '
        'SearchStudent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(609, 389)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(Me.panel1)
        Me.Name = "SearchStudent"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "جستجوی دانشجو"
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.panel1.ResumeLayout(False)
        Me.panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents TxtPersonsAddress As System.Windows.Forms.TextBox
    Private WithEvents TxtPersonsFamily As System.Windows.Forms.TextBox
    Private WithEvents TxtPersonsBerth As System.Windows.Forms.TextBox
    Private WithEvents TxtPersonsSex As System.Windows.Forms.TextBox
    Private WithEvents BtnExit As System.Windows.Forms.Button
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents TxtPersonsPhone As System.Windows.Forms.TextBox
    Private WithEvents TxtPersonsnalityID As System.Windows.Forms.TextBox
    Private WithEvents label46 As System.Windows.Forms.Label
    Private WithEvents label50 As System.Windows.Forms.Label
    Private WithEvents label51 As System.Windows.Forms.Label
    Private WithEvents TxtPersonsID As System.Windows.Forms.TextBox
    Private WithEvents label52 As System.Windows.Forms.Label
    Private WithEvents TxtPersonsName As System.Windows.Forms.TextBox
    Private WithEvents label39 As System.Windows.Forms.Label
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents label40 As System.Windows.Forms.Label
    Private WithEvents label41 As System.Windows.Forms.Label
    Private WithEvents panel1 As System.Windows.Forms.Panel
    Private WithEvents label38 As System.Windows.Forms.Label
    Private WithEvents BtnUpdate As System.Windows.Forms.Button
End Class
