<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegisterBook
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
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RegisterBook))
        DataGridViewCellStyle19 = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BookIDGroup = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BookGroupName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dataGridView2 = New System.Windows.Forms.DataGridView
        Me.BtnPicture = New System.Windows.Forms.Button
        Me.BtnExit = New System.Windows.Forms.Button
        Me.BtnUpdate = New System.Windows.Forms.Button
        Me.BtnDelete = New System.Windows.Forms.Button
        Me.BtnSave = New System.Windows.Forms.Button
        Me.TxtBookID = New System.Windows.Forms.TextBox
        Me.title = New System.Windows.Forms.TextBox
        Me.TxtWriteByBook = New System.Windows.Forms.TextBox
        Me.TxtBookDate = New System.Windows.Forms.TextBox
        Me.TxtBookDescription = New System.Windows.Forms.TextBox
        Me.TxtBookISBN = New System.Windows.Forms.TextBox
        Me.label38 = New System.Windows.Forms.Label
        Me.label39 = New System.Windows.Forms.Label
        Me.label40 = New System.Windows.Forms.Label
        Me.label46 = New System.Windows.Forms.Label
        Me.label50 = New System.Windows.Forms.Label
        Me.label51 = New System.Windows.Forms.Label
        Me.label52 = New System.Windows.Forms.Label
        Me.TxtBookName = New System.Windows.Forms.TextBox
        Me.dataGridView1 = New System.Windows.Forms.DataGridView
        Me.BookID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BookTitle = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BookName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BookWritenBy = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BookData = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BookISBN = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BookDescription = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.pictureBox1 = New System.Windows.Forms.PictureBox
        Me.openFileDialog1 = New System.Windows.Forms.OpenFileDialog
        CType(Me.dataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BookIDGroup
        '
        Me.BookIDGroup.DataPropertyName = "BookIDGroup"
        Me.BookIDGroup.HeaderText = "کد گروه"
        Me.BookIDGroup.Name = "BookIDGroup"
        Me.BookIDGroup.ReadOnly = True
        Me.BookIDGroup.Visible = False
        '
        'BookGroupName
        '
        Me.BookGroupName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BookGroupName.DataPropertyName = "BookGroupName"
        Me.BookGroupName.HeaderText = "نام"
        Me.BookGroupName.Name = "BookGroupName"
        Me.BookGroupName.ReadOnly = True
        '
        'dataGridView2
        '
        Me.dataGridView2.AllowUserToAddRows = False
        Me.dataGridView2.AllowUserToDeleteRows = False
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        Me.dataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle18
        Me.dataGridView2.BackgroundColor = System.Drawing.Color.AntiqueWhite
        Me.dataGridView2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BookIDGroup, Me.BookGroupName})
        Me.dataGridView2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dataGridView2.Location = New System.Drawing.Point(205, 60)
        Me.dataGridView2.Name = "dataGridView2"
        Me.dataGridView2.ReadOnly = True
        Me.dataGridView2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dataGridView2.Size = New System.Drawing.Size(230, 214)
        Me.dataGridView2.TabIndex = 179
        '
        'BtnPicture
        '
        Me.BtnPicture.BackgroundImage = CType(resources.GetObject("BtnPicture.BackgroundImage"), System.Drawing.Image)
        Me.BtnPicture.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPicture.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnPicture.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnPicture.Location = New System.Drawing.Point(50, 381)
        Me.BtnPicture.Name = "BtnPicture"
        Me.BtnPicture.Size = New System.Drawing.Size(70, 32)
        Me.BtnPicture.TabIndex = 185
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
        Me.BtnExit.Location = New System.Drawing.Point(50, 485)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(92, 36)
        Me.BtnExit.TabIndex = 189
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
        Me.BtnUpdate.Location = New System.Drawing.Point(205, 485)
        Me.BtnUpdate.Name = "BtnUpdate"
        Me.BtnUpdate.Size = New System.Drawing.Size(93, 36)
        Me.BtnUpdate.TabIndex = 188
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
        Me.BtnDelete.Location = New System.Drawing.Point(354, 485)
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.Size = New System.Drawing.Size(93, 36)
        Me.BtnDelete.TabIndex = 187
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
        Me.BtnSave.Location = New System.Drawing.Point(525, 485)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(93, 36)
        Me.BtnSave.TabIndex = 186
        Me.BtnSave.Text = "ذخیره"
        Me.BtnSave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnSave.UseVisualStyleBackColor = True
        '
        'TxtBookID
        '
        Me.TxtBookID.BackColor = System.Drawing.Color.Bisque
        Me.TxtBookID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtBookID.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtBookID.Location = New System.Drawing.Point(475, 249)
        Me.TxtBookID.Name = "TxtBookID"
        Me.TxtBookID.Size = New System.Drawing.Size(125, 22)
        Me.TxtBookID.TabIndex = 177
        '
        'title
        '
        Me.title.BackColor = System.Drawing.SystemColors.Info
        Me.title.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.title.Location = New System.Drawing.Point(208, 252)
        Me.title.Name = "title"
        Me.title.Size = New System.Drawing.Size(164, 22)
        Me.title.TabIndex = 178
        '
        'TxtWriteByBook
        '
        Me.TxtWriteByBook.BackColor = System.Drawing.SystemColors.Info
        Me.TxtWriteByBook.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtWriteByBook.Location = New System.Drawing.Point(208, 292)
        Me.TxtWriteByBook.Name = "TxtWriteByBook"
        Me.TxtWriteByBook.Size = New System.Drawing.Size(164, 22)
        Me.TxtWriteByBook.TabIndex = 181
        '
        'TxtBookDate
        '
        Me.TxtBookDate.BackColor = System.Drawing.SystemColors.Info
        Me.TxtBookDate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtBookDate.Location = New System.Drawing.Point(475, 333)
        Me.TxtBookDate.MaxLength = 50
        Me.TxtBookDate.Name = "TxtBookDate"
        Me.TxtBookDate.Size = New System.Drawing.Size(125, 22)
        Me.TxtBookDate.TabIndex = 182
        '
        'TxtBookDescription
        '
        Me.TxtBookDescription.BackColor = System.Drawing.SystemColors.Info
        Me.TxtBookDescription.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtBookDescription.Location = New System.Drawing.Point(208, 387)
        Me.TxtBookDescription.MaxLength = 500
        Me.TxtBookDescription.Multiline = True
        Me.TxtBookDescription.Name = "TxtBookDescription"
        Me.TxtBookDescription.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TxtBookDescription.Size = New System.Drawing.Size(412, 77)
        Me.TxtBookDescription.TabIndex = 184
        '
        'TxtBookISBN
        '
        Me.TxtBookISBN.BackColor = System.Drawing.SystemColors.Info
        Me.TxtBookISBN.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtBookISBN.Location = New System.Drawing.Point(208, 333)
        Me.TxtBookISBN.MaxLength = 20
        Me.TxtBookISBN.Name = "TxtBookISBN"
        Me.TxtBookISBN.Size = New System.Drawing.Size(196, 22)
        Me.TxtBookISBN.TabIndex = 183
        '
        'label38
        '
        Me.label38.AutoSize = True
        Me.label38.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label38.Location = New System.Drawing.Point(606, 252)
        Me.label38.Name = "label38"
        Me.label38.Size = New System.Drawing.Size(51, 13)
        Me.label38.TabIndex = 197
        Me.label38.Text = "کد کتاب :"
        '
        'label39
        '
        Me.label39.AutoSize = True
        Me.label39.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label39.ForeColor = System.Drawing.Color.Black
        Me.label39.Location = New System.Drawing.Point(607, 299)
        Me.label39.Name = "label39"
        Me.label39.Size = New System.Drawing.Size(52, 13)
        Me.label39.TabIndex = 196
        Me.label39.Text = "نام کتاب :"
        '
        'label40
        '
        Me.label40.AutoSize = True
        Me.label40.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label40.Location = New System.Drawing.Point(374, 299)
        Me.label40.Name = "label40"
        Me.label40.Size = New System.Drawing.Size(67, 13)
        Me.label40.TabIndex = 195
        Me.label40.Text = "نام نویسنده :"
        '
        'label46
        '
        Me.label46.AutoSize = True
        Me.label46.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label46.Location = New System.Drawing.Point(378, 253)
        Me.label46.Name = "label46"
        Me.label46.Size = New System.Drawing.Size(66, 13)
        Me.label46.TabIndex = 193
        Me.label46.Text = "عنوان کتاب :"
        '
        'label50
        '
        Me.label50.AutoSize = True
        Me.label50.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label50.Location = New System.Drawing.Point(626, 418)
        Me.label50.Name = "label50"
        Me.label50.Size = New System.Drawing.Size(35, 13)
        Me.label50.TabIndex = 194
        Me.label50.Text = "شرح :"
        '
        'label51
        '
        Me.label51.AutoSize = True
        Me.label51.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label51.Location = New System.Drawing.Point(606, 340)
        Me.label51.Name = "label51"
        Me.label51.Size = New System.Drawing.Size(60, 13)
        Me.label51.TabIndex = 192
        Me.label51.Text = "تاریخ چاپ :"
        '
        'label52
        '
        Me.label52.AutoSize = True
        Me.label52.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label52.Location = New System.Drawing.Point(404, 338)
        Me.label52.Name = "label52"
        Me.label52.Size = New System.Drawing.Size(35, 13)
        Me.label52.TabIndex = 191
        Me.label52.Text = "ISBN:"
        '
        'TxtBookName
        '
        Me.TxtBookName.BackColor = System.Drawing.SystemColors.Info
        Me.TxtBookName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtBookName.Location = New System.Drawing.Point(475, 292)
        Me.TxtBookName.Name = "TxtBookName"
        Me.TxtBookName.Size = New System.Drawing.Size(125, 22)
        Me.TxtBookName.TabIndex = 180
        '
        'dataGridView1
        '
        Me.dataGridView1.AllowUserToAddRows = False
        Me.dataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Black
        Me.dataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle19
        Me.dataGridView1.BackgroundColor = System.Drawing.Color.AntiqueWhite
        Me.dataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BookID, Me.BookTitle, Me.BookName, Me.BookWritenBy, Me.BookData, Me.BookISBN, Me.BookDescription, Me.Column1})
        Me.dataGridView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.dataGridView1.Name = "dataGridView1"
        Me.dataGridView1.ReadOnly = True
        Me.dataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dataGridView1.Size = New System.Drawing.Size(649, 223)
        Me.dataGridView1.TabIndex = 190
        '
        'BookID
        '
        Me.BookID.DataPropertyName = "BookID"
        Me.BookID.HeaderText = "کد کتاب"
        Me.BookID.Name = "BookID"
        Me.BookID.ReadOnly = True
        '
        'BookTitle
        '
        Me.BookTitle.DataPropertyName = "BookTitle"
        Me.BookTitle.HeaderText = "عنوان کتاب"
        Me.BookTitle.Name = "BookTitle"
        Me.BookTitle.ReadOnly = True
        '
        'BookName
        '
        Me.BookName.DataPropertyName = "BookName"
        Me.BookName.HeaderText = "نام کتاب"
        Me.BookName.Name = "BookName"
        Me.BookName.ReadOnly = True
        '
        'BookWritenBy
        '
        Me.BookWritenBy.DataPropertyName = "BookWritenBy"
        Me.BookWritenBy.HeaderText = "نام نویسنده"
        Me.BookWritenBy.Name = "BookWritenBy"
        Me.BookWritenBy.ReadOnly = True
        '
        'BookData
        '
        Me.BookData.DataPropertyName = "BookData"
        Me.BookData.HeaderText = "تاریخ چاپ"
        Me.BookData.Name = "BookData"
        Me.BookData.ReadOnly = True
        '
        'BookISBN
        '
        Me.BookISBN.DataPropertyName = "BookISBN"
        Me.BookISBN.HeaderText = "ISBN"
        Me.BookISBN.Name = "BookISBN"
        Me.BookISBN.ReadOnly = True
        '
        'BookDescription
        '
        Me.BookDescription.DataPropertyName = "BookDescription"
        Me.BookDescription.HeaderText = "شرح"
        Me.BookDescription.Name = "BookDescription"
        Me.BookDescription.ReadOnly = True
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "img"
        Me.Column1.HeaderText = "تصویر"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'pictureBox1
        '
        Me.pictureBox1.Location = New System.Drawing.Point(27, 249)
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.Size = New System.Drawing.Size(124, 119)
        Me.pictureBox1.TabIndex = 198
        Me.pictureBox1.TabStop = False
        '
        'openFileDialog1
        '
        Me.openFileDialog1.FileName = "openFileDialog1"
        '
        'RegisterBook
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(670, 546)
        Me.Controls.Add(Me.dataGridView2)
        Me.Controls.Add(Me.pictureBox1)
        Me.Controls.Add(Me.BtnPicture)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnUpdate)
        Me.Controls.Add(Me.BtnDelete)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.TxtBookID)
        Me.Controls.Add(Me.title)
        Me.Controls.Add(Me.TxtWriteByBook)
        Me.Controls.Add(Me.TxtBookDate)
        Me.Controls.Add(Me.TxtBookDescription)
        Me.Controls.Add(Me.TxtBookISBN)
        Me.Controls.Add(Me.label38)
        Me.Controls.Add(Me.label39)
        Me.Controls.Add(Me.label40)
        Me.Controls.Add(Me.label46)
        Me.Controls.Add(Me.label50)
        Me.Controls.Add(Me.label51)
        Me.Controls.Add(Me.label52)
        Me.Controls.Add(Me.TxtBookName)
        Me.Controls.Add(Me.dataGridView1)
        Me.Name = "RegisterBook"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "ثبت کتاب"
        CType(Me.dataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents BookIDGroup As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents BookGroupName As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents dataGridView2 As System.Windows.Forms.DataGridView
    Private WithEvents BtnPicture As System.Windows.Forms.Button
    Private WithEvents BtnExit As System.Windows.Forms.Button
    Private WithEvents BtnUpdate As System.Windows.Forms.Button
    Private WithEvents BtnDelete As System.Windows.Forms.Button
    Private WithEvents BtnSave As System.Windows.Forms.Button
    Private WithEvents TxtBookID As System.Windows.Forms.TextBox
    Private WithEvents title As System.Windows.Forms.TextBox
    Private WithEvents TxtWriteByBook As System.Windows.Forms.TextBox
    Private WithEvents TxtBookDate As System.Windows.Forms.TextBox
    Private WithEvents TxtBookDescription As System.Windows.Forms.TextBox
    Private WithEvents TxtBookISBN As System.Windows.Forms.TextBox
    Private WithEvents label38 As System.Windows.Forms.Label
    Private WithEvents label39 As System.Windows.Forms.Label
    Private WithEvents label40 As System.Windows.Forms.Label
    Private WithEvents label46 As System.Windows.Forms.Label
    Private WithEvents label50 As System.Windows.Forms.Label
    Private WithEvents label51 As System.Windows.Forms.Label
    Private WithEvents label52 As System.Windows.Forms.Label
    Private WithEvents TxtBookName As System.Windows.Forms.TextBox
    Private WithEvents dataGridView1 As System.Windows.Forms.DataGridView
    Private WithEvents pictureBox1 As System.Windows.Forms.PictureBox
    Private WithEvents openFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents BookID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BookTitle As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BookName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BookWritenBy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BookData As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BookISBN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BookDescription As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewImageColumn
End Class
