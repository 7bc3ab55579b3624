<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GroupBook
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GroupBook))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.BtnUpdate = New System.Windows.Forms.Button()
        Me.BookGroupName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnDelete = New System.Windows.Forms.Button()
        Me.BtnSave = New System.Windows.Forms.Button()
        Me.BookIDGroup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TxtIDGroupBook = New System.Windows.Forms.TextBox()
        Me.label38 = New System.Windows.Forms.Label()
        Me.label39 = New System.Windows.Forms.Label()
        Me.TxtGroupBookName = New System.Windows.Forms.TextBox()
        Me.dataGridView1 = New System.Windows.Forms.DataGridView()
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnExit
        '
        Me.BtnExit.BackgroundImage = CType(resources.GetObject("BtnExit.BackgroundImage"), System.Drawing.Image)
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnExit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnExit.Location = New System.Drawing.Point(11, 310)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(86, 36)
        Me.BtnExit.TabIndex = 193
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
        Me.BtnUpdate.Location = New System.Drawing.Point(111, 310)
        Me.BtnUpdate.Name = "BtnUpdate"
        Me.BtnUpdate.Size = New System.Drawing.Size(93, 36)
        Me.BtnUpdate.TabIndex = 192
        Me.BtnUpdate.Text = "تصحیح"
        Me.BtnUpdate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnUpdate.UseVisualStyleBackColor = True
        '
        'BookGroupName
        '
        Me.BookGroupName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BookGroupName.DataPropertyName = "BookGroupName"
        Me.BookGroupName.HeaderText = "نام"
        Me.BookGroupName.Name = "BookGroupName"
        Me.BookGroupName.ReadOnly = True
        '
        'BtnDelete
        '
        Me.BtnDelete.BackgroundImage = CType(resources.GetObject("BtnDelete.BackgroundImage"), System.Drawing.Image)
        Me.BtnDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnDelete.Enabled = False
        Me.BtnDelete.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDelete.Location = New System.Drawing.Point(216, 310)
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.Size = New System.Drawing.Size(93, 36)
        Me.BtnDelete.TabIndex = 191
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
        Me.BtnSave.Location = New System.Drawing.Point(322, 310)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(93, 36)
        Me.BtnSave.TabIndex = 190
        Me.BtnSave.Text = "ذخیره"
        Me.BtnSave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnSave.UseVisualStyleBackColor = True
        '
        'BookIDGroup
        '
        Me.BookIDGroup.DataPropertyName = "BookIDGroup"
        Me.BookIDGroup.HeaderText = "کد گروه"
        Me.BookIDGroup.Name = "BookIDGroup"
        Me.BookIDGroup.ReadOnly = True
        '
        'TxtIDGroupBook
        '
        Me.TxtIDGroupBook.BackColor = System.Drawing.Color.Bisque
        Me.TxtIDGroupBook.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtIDGroupBook.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtIDGroupBook.Location = New System.Drawing.Point(264, 251)
        Me.TxtIDGroupBook.Name = "TxtIDGroupBook"
        Me.TxtIDGroupBook.Size = New System.Drawing.Size(107, 22)
        Me.TxtIDGroupBook.TabIndex = 185
        '
        'label38
        '
        Me.label38.AutoSize = True
        Me.label38.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label38.Location = New System.Drawing.Point(372, 254)
        Me.label38.Name = "label38"
        Me.label38.Size = New System.Drawing.Size(52, 13)
        Me.label38.TabIndex = 189
        Me.label38.Text = "کد گروه :"
        '
        'label39
        '
        Me.label39.AutoSize = True
        Me.label39.BackColor = System.Drawing.Color.WhiteSmoke
        Me.label39.ForeColor = System.Drawing.Color.Black
        Me.label39.Location = New System.Drawing.Point(185, 255)
        Me.label39.Name = "label39"
        Me.label39.Size = New System.Drawing.Size(79, 13)
        Me.label39.TabIndex = 188
        Me.label39.Text = "نام گروه کتاب :"
        '
        'TxtGroupBookName
        '
        Me.TxtGroupBookName.BackColor = System.Drawing.SystemColors.Info
        Me.TxtGroupBookName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtGroupBookName.Location = New System.Drawing.Point(12, 251)
        Me.TxtGroupBookName.Name = "TxtGroupBookName"
        Me.TxtGroupBookName.Size = New System.Drawing.Size(172, 22)
        Me.TxtGroupBookName.TabIndex = 186
        '
        'dataGridView1
        '
        Me.dataGridView1.AllowUserToAddRows = False
        Me.dataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        Me.dataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dataGridView1.BackgroundColor = System.Drawing.Color.AntiqueWhite
        Me.dataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BookIDGroup, Me.BookGroupName})
        Me.dataGridView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.dataGridView1.Name = "dataGridView1"
        Me.dataGridView1.ReadOnly = True
        Me.dataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dataGridView1.Size = New System.Drawing.Size(402, 223)
        Me.dataGridView1.TabIndex = 187
        '
        'GroupBook
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(429, 357)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnUpdate)
        Me.Controls.Add(Me.BtnDelete)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.TxtIDGroupBook)
        Me.Controls.Add(Me.label38)
        Me.Controls.Add(Me.label39)
        Me.Controls.Add(Me.TxtGroupBookName)
        Me.Controls.Add(Me.dataGridView1)
        Me.Name = "GroupBook"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "گروه کتاب"
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents BtnExit As System.Windows.Forms.Button
    Private WithEvents BtnUpdate As System.Windows.Forms.Button
    Private WithEvents BookGroupName As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents BtnDelete As System.Windows.Forms.Button
    Private WithEvents BtnSave As System.Windows.Forms.Button
    Private WithEvents BookIDGroup As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents TxtIDGroupBook As System.Windows.Forms.TextBox
    Private WithEvents label38 As System.Windows.Forms.Label
    Private WithEvents label39 As System.Windows.Forms.Label
    Private WithEvents TxtGroupBookName As System.Windows.Forms.TextBox
    Private WithEvents dataGridView1 As System.Windows.Forms.DataGridView
End Class
