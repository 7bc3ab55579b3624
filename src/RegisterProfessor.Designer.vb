<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegisterProfessor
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RegisterProfessor))
        Me.dataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DateRegister = New System.Windows.Forms.DateTimePicker()
        Me.pictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BtnPicture = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.BtnUpdate = New System.Windows.Forms.Button()
        Me.BtnDelete = New System.Windows.Forms.Button()
        Me.BtnSave = New System.Windows.Forms.Button()
        Me.TxtPersonsAddress = New System.Windows.Forms.TextBox()
        Me.TxtPersonsID = New System.Windows.Forms.TextBox()
        Me.TxtPersonsFamily = New System.Windows.Forms.TextBox()
        Me.TxtPersonsBerth = New System.Windows.Forms.TextBox()
        Me.TxtPersonsGender = New System.Windows.Forms.TextBox()
        Me.TxtPersonsPhone = New System.Windows.Forms.TextBox()
        Me.TxtPersonsnalityID = New System.Windows.Forms.TextBox()
        Me.label38 = New System.Windows.Forms.Label()
        Me.label39 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.label40 = New System.Windows.Forms.Label()
        Me.label41 = New System.Windows.Forms.Label()
        Me.label46 = New System.Windows.Forms.Label()
        Me.label50 = New System.Windows.Forms.Label()
        Me.label51 = New System.Windows.Forms.Label()
        Me.label52 = New System.Windows.Forms.Label()
        Me.TxtPersonsName = New System.Windows.Forms.TextBox()
        Me.IDProfessor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProfessorName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProfessorFamily = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProfessorIDCard = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProfessorDataBirth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProfessorGender = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProfessorPhone = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProfessorAddress = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn()
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dataGridView1
        '
        Me.dataGridView1.AllowUserToAddRows = False
        Me.dataGridView1.AllowUserToDeleteRows = False
        Me.dataGridView1.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        Me.dataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dataGridView1.BackgroundColor = System.Drawing.Color.AntiqueWhite
        Me.dataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDProfessor, Me.ProfessorName, Me.ProfessorFamily, Me.ProfessorIDCard, Me.ProfessorDataBirth, Me.ProfessorGender, Me.ProfessorPhone, Me.ProfessorAddress, Me.Column1})
        Me.dataGridView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dataGridView1.Location = New System.Drawing.Point(2, 12)
        Me.dataGridView1.Name = "dataGridView1"
        Me.dataGridView1.ReadOnly = True
        Me.dataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dataGridView1.Size = New System.Drawing.Size(649, 223)
        Me.dataGridView1.TabIndex = 177
        '
        'DateRegister
        '
        Me.DateRegister.Location = New System.Drawing.Point(197, 251)
        Me.DateRegister.Name = "DateRegister"
        Me.DateRegister.Size = New System.Drawing.Size(164, 20)
        Me.DateRegister.TabIndex = 154
        '
        'pictureBox1
        '
        Me.pictureBox1.Location = New System.Drawing.Point(16, 250)
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.Size = New System.Drawing.Size(124, 119)
        Me.pictureBox1.TabIndex = 176
        Me.pictureBox1.TabStop = False
        '
        'BtnPicture
        '
        Me.BtnPicture.BackgroundImage = CType(resources.GetObject("BtnPicture.BackgroundImage"), System.Drawing.Image)
        Me.BtnPicture.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPicture.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnPicture.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnPicture.Location = New System.Drawing.Point(39, 382)
        Me.BtnPicture.Name = "BtnPicture"
        Me.BtnPicture.Size = New System.Drawing.Size(70, 32)
        Me.BtnPicture.TabIndex = 162
        Me.BtnPicture.Text = " تصویر"
        Me.BtnPicture.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnPicture.UseVisualStyleBackColor = True
        '
        'BtnExit
        '
        Me.BtnExit.BackgroundImage = CType(resources.GetObject("BtnExit.BackgroundImage"), System.Drawing.Image)
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnExit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnExit.Location = New System.Drawing.Point(39, 486)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(92, 36)
        Me.BtnExit.TabIndex = 166
        Me.BtnExit.Text = "خروج"
        Me.BtnExit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'BtnUpdate
        '
        Me.BtnUpdate.BackgroundImage = CType(resources.GetObject("BtnUpdate.BackgroundImage"), System.Drawing.Image)
        Me.BtnUpdate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnUpdate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnUpdate.Enabled = False
        Me.BtnUpdate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnUpdate.Location = New System.Drawing.Point(194, 486)
        Me.BtnUpdate.Name = "BtnUpdate"
        Me.BtnUpdate.Size = New System.Drawing.Size(93, 36)
        Me.BtnUpdate.TabIndex = 165
        Me.BtnUpdate.Text = "تصحیح"
        Me.BtnUpdate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnUpdate.UseVisualStyleBackColor = True
        '
        'BtnDelete
        '
        Me.BtnDelete.BackgroundImage = CType(resources.GetObject("BtnDelete.BackgroundImage"), System.Drawing.Image)
        Me.BtnDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnDelete.Enabled = False
        Me.BtnDelete.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDelete.Location = New System.Drawing.Point(343, 486)
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.Size = New System.Drawing.Size(93, 36)
        Me.BtnDelete.TabIndex = 164
        Me.BtnDelete.Text = "حذف"
        Me.BtnDelete.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnDelete.UseVisualStyleBackColor = True
        '
        'BtnSave
        '
        Me.BtnSave.BackgroundImage = CType(resources.GetObject("BtnSave.BackgroundImage"), System.Drawing.Image)
        Me.BtnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnSave.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnSave.Location = New System.Drawing.Point(514, 486)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(93, 36)
        Me.BtnSave.TabIndex = 163
        Me.BtnSave.Text = "ذخیره"
        Me.BtnSave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnSave.UseVisualStyleBackColor = True
        '
        'TxtPersonsAddress
        '
        Me.TxtPersonsAddress.BackColor = System.Drawing.SystemColors.Info
        Me.TxtPersonsAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtPersonsAddress.Location = New System.Drawing.Point(27, 437)
        Me.TxtPersonsAddress.Name = "TxtPersonsAddress"
        Me.TxtPersonsAddress.Size = New System.Drawing.Size(585, 22)
        Me.TxtPersonsAddress.TabIndex = 161
        '
        'TxtPersonsID
        '
        Me.TxtPersonsID.BackColor = System.Drawing.Color.Bisque
        Me.TxtPersonsID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtPersonsID.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtPersonsID.Location = New System.Drawing.Point(487, 250)
        Me.TxtPersonsID.Name = "TxtPersonsID"
        Me.TxtPersonsID.Size = New System.Drawing.Size(92, 22)
        Me.TxtPersonsID.TabIndex = 153
        '
        'TxtPersonsFamily
        '
        Me.TxtPersonsFamily.BackColor = System.Drawing.SystemColors.Info
        Me.TxtPersonsFamily.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtPersonsFamily.Location = New System.Drawing.Point(197, 293)
        Me.TxtPersonsFamily.Name = "TxtPersonsFamily"
        Me.TxtPersonsFamily.Size = New System.Drawing.Size(164, 22)
        Me.TxtPersonsFamily.TabIndex = 156
        '
        'TxtPersonsBerth
        '
        Me.TxtPersonsBerth.BackColor = System.Drawing.SystemColors.Info
        Me.TxtPersonsBerth.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtPersonsBerth.Location = New System.Drawing.Point(487, 334)
        Me.TxtPersonsBerth.MaxLength = 50
        Me.TxtPersonsBerth.Name = "TxtPersonsBerth"
        Me.TxtPersonsBerth.Size = New System.Drawing.Size(102, 22)
        Me.TxtPersonsBerth.TabIndex = 157
        '
        'TxtPersonsGender
        '
        Me.TxtPersonsGender.BackColor = System.Drawing.SystemColors.Info
        Me.TxtPersonsGender.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtPersonsGender.Location = New System.Drawing.Point(487, 382)
        Me.TxtPersonsGender.Name = "TxtPersonsGender"
        Me.TxtPersonsGender.Size = New System.Drawing.Size(111, 22)
        Me.TxtPersonsGender.TabIndex = 159
        '
        'TxtPersonsPhone
        '
        Me.TxtPersonsPhone.BackColor = System.Drawing.SystemColors.Info
        Me.TxtPersonsPhone.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtPersonsPhone.Location = New System.Drawing.Point(197, 380)
        Me.TxtPersonsPhone.MaxLength = 15
        Me.TxtPersonsPhone.Name = "TxtPersonsPhone"
        Me.TxtPersonsPhone.Size = New System.Drawing.Size(164, 22)
        Me.TxtPersonsPhone.TabIndex = 160
        '
        'TxtPersonsnalityID
        '
        Me.TxtPersonsnalityID.BackColor = System.Drawing.SystemColors.Info
        Me.TxtPersonsnalityID.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtPersonsnalityID.Location = New System.Drawing.Point(197, 334)
        Me.TxtPersonsnalityID.MaxLength = 20
        Me.TxtPersonsnalityID.Name = "TxtPersonsnalityID"
        Me.TxtPersonsnalityID.Size = New System.Drawing.Size(150, 22)
        Me.TxtPersonsnalityID.TabIndex = 158
        '
        'label38
        '
        Me.label38.AutoSize = True
        Me.label38.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label38.Location = New System.Drawing.Point(585, 253)
        Me.label38.Name = "label38"
        Me.label38.Size = New System.Drawing.Size(63, 13)
        Me.label38.TabIndex = 175
        Me.label38.Text = "کد کاربری :"
        '
        'label39
        '
        Me.label39.AutoSize = True
        Me.label39.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label39.ForeColor = System.Drawing.Color.Black
        Me.label39.Location = New System.Drawing.Point(619, 300)
        Me.label39.Name = "label39"
        Me.label39.Size = New System.Drawing.Size(23, 13)
        Me.label39.TabIndex = 174
        Me.label39.Text = "نام:"
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label1.Location = New System.Drawing.Point(363, 253)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(73, 13)
        Me.label1.TabIndex = 172
        Me.label1.Text = "تاریخ ثبت نام :"
        '
        'label40
        '
        Me.label40.AutoSize = True
        Me.label40.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label40.Location = New System.Drawing.Point(363, 300)
        Me.label40.Name = "label40"
        Me.label40.Size = New System.Drawing.Size(75, 13)
        Me.label40.TabIndex = 173
        Me.label40.Text = "نام خانوادگی :"
        '
        'label41
        '
        Me.label41.AutoSize = True
        Me.label41.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label41.Location = New System.Drawing.Point(618, 437)
        Me.label41.Name = "label41"
        Me.label41.Size = New System.Drawing.Size(33, 13)
        Me.label41.TabIndex = 171
        Me.label41.Text = "آدرس:"
        '
        'label46
        '
        Me.label46.AutoSize = True
        Me.label46.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label46.Location = New System.Drawing.Point(604, 389)
        Me.label46.Name = "label46"
        Me.label46.Size = New System.Drawing.Size(45, 13)
        Me.label46.TabIndex = 169
        Me.label46.Text = "جنسیت :"
        '
        'label50
        '
        Me.label50.AutoSize = True
        Me.label50.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label50.Location = New System.Drawing.Point(367, 385)
        Me.label50.Name = "label50"
        Me.label50.Size = New System.Drawing.Size(61, 13)
        Me.label50.TabIndex = 170
        Me.label50.Text = "شماره تلفن:"
        '
        'label51
        '
        Me.label51.AutoSize = True
        Me.label51.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label51.Location = New System.Drawing.Point(595, 341)
        Me.label51.Name = "label51"
        Me.label51.Size = New System.Drawing.Size(56, 13)
        Me.label51.TabIndex = 168
        Me.label51.Text = "تاریخ تولد:"
        '
        'label52
        '
        Me.label52.AutoSize = True
        Me.label52.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label52.Location = New System.Drawing.Point(347, 339)
        Me.label52.Name = "label52"
        Me.label52.Size = New System.Drawing.Size(86, 13)
        Me.label52.TabIndex = 167
        Me.label52.Text = "شماره شناسنامه:"
        '
        'TxtPersonsName
        '
        Me.TxtPersonsName.BackColor = System.Drawing.SystemColors.Info
        Me.TxtPersonsName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtPersonsName.Location = New System.Drawing.Point(487, 293)
        Me.TxtPersonsName.Name = "TxtPersonsName"
        Me.TxtPersonsName.Size = New System.Drawing.Size(125, 22)
        Me.TxtPersonsName.TabIndex = 155
        '
        'IDProfessor
        '
        Me.IDProfessor.DataPropertyName = "IDProfessor"
        Me.IDProfessor.HeaderText = "کد کاربری"
        Me.IDProfessor.Name = "IDProfessor"
        Me.IDProfessor.ReadOnly = True
        '
        'ProfessorName
        '
        Me.ProfessorName.DataPropertyName = "ProfessorName"
        Me.ProfessorName.HeaderText = "نام"
        Me.ProfessorName.Name = "ProfessorName"
        Me.ProfessorName.ReadOnly = True
        '
        'ProfessorFamily
        '
        Me.ProfessorFamily.DataPropertyName = "ProfessorFamily"
        Me.ProfessorFamily.HeaderText = "فامیل"
        Me.ProfessorFamily.Name = "ProfessorFamily"
        Me.ProfessorFamily.ReadOnly = True
        '
        'ProfessorIDCard
        '
        Me.ProfessorIDCard.DataPropertyName = "ProfessorIDCard"
        Me.ProfessorIDCard.HeaderText = "شماره شناسنامه"
        Me.ProfessorIDCard.Name = "ProfessorIDCard"
        Me.ProfessorIDCard.ReadOnly = True
        '
        'ProfessorDataBirth
        '
        Me.ProfessorDataBirth.DataPropertyName = "ProfessorDataBirth"
        Me.ProfessorDataBirth.HeaderText = "تاریخ تولد"
        Me.ProfessorDataBirth.Name = "ProfessorDataBirth"
        Me.ProfessorDataBirth.ReadOnly = True
        '
        'ProfessorGender
        '
        Me.ProfessorGender.DataPropertyName = "ProfessorGender"
        Me.ProfessorGender.HeaderText = "جنسیت"
        Me.ProfessorGender.Name = "ProfessorGender"
        Me.ProfessorGender.ReadOnly = True
        '
        'ProfessorPhone
        '
        Me.ProfessorPhone.DataPropertyName = "ProfessorPhone"
        Me.ProfessorPhone.HeaderText = "شماره تلفن"
        Me.ProfessorPhone.Name = "ProfessorPhone"
        Me.ProfessorPhone.ReadOnly = True
        '
        'ProfessorAddress
        '
        Me.ProfessorAddress.DataPropertyName = "ProfessorAddress"
        Me.ProfessorAddress.HeaderText = "آدرس"
        Me.ProfessorAddress.Name = "ProfessorAddress"
        Me.ProfessorAddress.ReadOnly = True
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "img"
        Me.Column1.HeaderText = "تصویر"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'RegisterProfessor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(661, 536)
        Me.Controls.Add(Me.dataGridView1)
        Me.Controls.Add(Me.DateRegister)
        Me.Controls.Add(Me.pictureBox1)
        Me.Controls.Add(Me.BtnPicture)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnUpdate)
        Me.Controls.Add(Me.BtnDelete)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.TxtPersonsAddress)
        Me.Controls.Add(Me.TxtPersonsID)
        Me.Controls.Add(Me.TxtPersonsFamily)
        Me.Controls.Add(Me.TxtPersonsBerth)
        Me.Controls.Add(Me.TxtPersonsGender)
        Me.Controls.Add(Me.TxtPersonsPhone)
        Me.Controls.Add(Me.TxtPersonsnalityID)
        Me.Controls.Add(Me.label38)
        Me.Controls.Add(Me.label39)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.label40)
        Me.Controls.Add(Me.label41)
        Me.Controls.Add(Me.label46)
        Me.Controls.Add(Me.label50)
        Me.Controls.Add(Me.label51)
        Me.Controls.Add(Me.label52)
        Me.Controls.Add(Me.TxtPersonsName)
        Me.Name = "RegisterProfessor"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "ثبت نام استاد"
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents dataGridView1 As System.Windows.Forms.DataGridView
    Private WithEvents DateRegister As System.Windows.Forms.DateTimePicker
    Private WithEvents pictureBox1 As System.Windows.Forms.PictureBox
    Private WithEvents BtnPicture As System.Windows.Forms.Button
    Private WithEvents BtnExit As System.Windows.Forms.Button
    Private WithEvents BtnUpdate As System.Windows.Forms.Button
    Private WithEvents BtnDelete As System.Windows.Forms.Button
    Private WithEvents BtnSave As System.Windows.Forms.Button
    Private WithEvents TxtPersonsAddress As System.Windows.Forms.TextBox
    Private WithEvents TxtPersonsID As System.Windows.Forms.TextBox
    Private WithEvents TxtPersonsFamily As System.Windows.Forms.TextBox
    Private WithEvents TxtPersonsBerth As System.Windows.Forms.TextBox
    Private WithEvents TxtPersonsGender As System.Windows.Forms.TextBox
    Private WithEvents TxtPersonsPhone As System.Windows.Forms.TextBox
    Private WithEvents TxtPersonsnalityID As System.Windows.Forms.TextBox
    Private WithEvents label38 As System.Windows.Forms.Label
    Private WithEvents label39 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents label40 As System.Windows.Forms.Label
    Private WithEvents label41 As System.Windows.Forms.Label
    Private WithEvents label46 As System.Windows.Forms.Label
    Private WithEvents label50 As System.Windows.Forms.Label
    Private WithEvents label51 As System.Windows.Forms.Label
    Private WithEvents label52 As System.Windows.Forms.Label
    Private WithEvents TxtPersonsName As System.Windows.Forms.TextBox
    Friend WithEvents IDProfessor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProfessorName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProfessorFamily As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProfessorIDCard As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProfessorDataBirth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProfessorGender As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProfessorPhone As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProfessorAddress As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewImageColumn
End Class
