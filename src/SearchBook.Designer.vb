<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SearchBook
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
        Me.panel1 = New System.Windows.Forms.Panel()
        Me.TxtBookID = New System.Windows.Forms.TextBox()
        Me.label1 = New System.Windows.Forms.Label()
        Me.BtnShowBook = New System.Windows.Forms.Button()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.TxtBookName = New System.Windows.Forms.TextBox()
        Me.TxtBookWriteBy = New System.Windows.Forms.TextBox()
        Me.TxtBookDate = New System.Windows.Forms.TextBox()
        Me.TxtISBN = New System.Windows.Forms.TextBox()
        Me.TxtBookDescription = New System.Windows.Forms.TextBox()
        Me.label2 = New System.Windows.Forms.Label()
        Me.label3 = New System.Windows.Forms.Label()
        Me.label4 = New System.Windows.Forms.Label()
        Me.label5 = New System.Windows.Forms.Label()
        Me.label6 = New System.Windows.Forms.Label()
        Me.label7 = New System.Windows.Forms.Label()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.panel1.SuspendLayout()
        Me.groupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'panel1
        '
        Me.panel1.Controls.Add(Me.TxtBookID)
        Me.panel1.Controls.Add(Me.label1)
        Me.panel1.Controls.Add(Me.BtnShowBook)
        Me.panel1.Location = New System.Drawing.Point(12, 27)
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(588, 54)
        Me.panel1.TabIndex = 0
        '
        'TxtBookID
        '
        Me.TxtBookID.BackColor = System.Drawing.Color.Bisque
        Me.TxtBookID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtBookID.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtBookID.Location = New System.Drawing.Point(339, 14)
        Me.TxtBookID.Name = "TxtBookID"
        Me.TxtBookID.Size = New System.Drawing.Size(173, 22)
        Me.TxtBookID.TabIndex = 0
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(518, 17)
        Me.label1.Name = "label1"
        Me.label1.Text = "کد کتاب :"
        '
        'BtnShowBook
        '
        Me.BtnShowBook.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnShowBook.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnShowBook.Location = New System.Drawing.Point(33, 5)
        Me.BtnShowBook.Name = "BtnShowBook"
        Me.BtnShowBook.Size = New System.Drawing.Size(93, 36)
        Me.BtnShowBook.TabIndex = 1
        Me.BtnShowBook.Text = "جستجو"
        Me.BtnShowBook.UseVisualStyleBackColor = True
        '
        'groupBox1
        '
        Me.groupBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.groupBox1.Controls.Add(Me.TxtBookName)
        Me.groupBox1.Controls.Add(Me.TxtBookWriteBy)
        Me.groupBox1.Controls.Add(Me.TxtBookDate)
        Me.groupBox1.Controls.Add(Me.TxtISBN)
        Me.groupBox1.Controls.Add(Me.TxtBookDescription)
        Me.groupBox1.Controls.Add(Me.label2)
        Me.groupBox1.Controls.Add(Me.label3)
        Me.groupBox1.Controls.Add(Me.label4)
        Me.groupBox1.Controls.Add(Me.label5)
        Me.groupBox1.Controls.Add(Me.label6)
        Me.groupBox1.Location = New System.Drawing.Point(12, 87)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(588, 246)
        Me.groupBox1.TabIndex = 2
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "مشخصات کتاب"
        '
        'TxtBookName
        '
        Me.TxtBookName.BackColor = System.Drawing.SystemColors.Info
        Me.TxtBookName.Location = New System.Drawing.Point(407, 44)
        Me.TxtBookName.Name = "TxtBookName"
        Me.TxtBookName.ReadOnly = True
        Me.TxtBookName.Size = New System.Drawing.Size(125, 22)
        '
        'TxtBookWriteBy
        '
        Me.TxtBookWriteBy.BackColor = System.Drawing.SystemColors.Info
        Me.TxtBookWriteBy.Location = New System.Drawing.Point(54, 44)
        Me.TxtBookWriteBy.Name = "TxtBookWriteBy"
        Me.TxtBookWriteBy.ReadOnly = True
        Me.TxtBookWriteBy.Size = New System.Drawing.Size(164, 22)
        '
        'TxtBookDate
        '
        Me.TxtBookDate.BackColor = System.Drawing.SystemColors.Info
        Me.TxtBookDate.Location = New System.Drawing.Point(407, 87)
        Me.TxtBookDate.Name = "TxtBookDate"
        Me.TxtBookDate.ReadOnly = True
        Me.TxtBookDate.Size = New System.Drawing.Size(125, 22)
        '
        'TxtISBN
        '
        Me.TxtISBN.BackColor = System.Drawing.SystemColors.Info
        Me.TxtISBN.Location = New System.Drawing.Point(54, 87)
        Me.TxtISBN.Name = "TxtISBN"
        Me.TxtISBN.ReadOnly = True
        Me.TxtISBN.Size = New System.Drawing.Size(164, 22)
        '
        'TxtBookDescription
        '
        Me.TxtBookDescription.BackColor = System.Drawing.SystemColors.Info
        Me.TxtBookDescription.Location = New System.Drawing.Point(4, 135)
        Me.TxtBookDescription.Multiline = True
        Me.TxtBookDescription.Name = "TxtBookDescription"
        Me.TxtBookDescription.ReadOnly = True
        Me.TxtBookDescription.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TxtBookDescription.Size = New System.Drawing.Size(514, 98)
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(530, 50)
        Me.label2.Name = "label2"
        Me.label2.Text = "نام کتاب :"
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(224, 50)
        Me.label3.Name = "label3"
        Me.label3.Text = "نام نویسنده :"
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(530, 93)
        Me.label4.Name = "label4"
        Me.label4.Text = "تاریخ چاپ :"
        '
        'label5
        '
        Me.label5.AutoSize = True
        Me.label5.Location = New System.Drawing.Point(224, 93)
        Me.label5.Name = "label5"
        Me.label5.Text = "ISBN:"
        '
        'label6
        '
        Me.label6.AutoSize = True
        Me.label6.Location = New System.Drawing.Point(530, 138)
        Me.label6.Name = "label6"
        Me.label6.Text = "شرح :"
        '
        'label7
        '
        Me.label7.AutoSize = True
        Me.label7.BackColor = System.Drawing.Color.Silver
        Me.label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.label7.Location = New System.Drawing.Point(258, 8)
        Me.label7.Name = "label7"
        Me.label7.Text = "جستجوی کتاب"
        '
        'BtnExit
        '
        Me.BtnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnExit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnExit.Location = New System.Drawing.Point(493, 348)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(92, 36)
        Me.BtnExit.TabIndex = 3
        Me.BtnExit.Text = "خروج"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'SearchBook
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(609, 389)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.label7)
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(Me.panel1)
        Me.Name = "SearchBook"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "جستجوی کتاب"
        Me.panel1.ResumeLayout(False)
        Me.panel1.PerformLayout()
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents panel1 As System.Windows.Forms.Panel
    Private WithEvents TxtBookID As System.Windows.Forms.TextBox
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents BtnShowBook As System.Windows.Forms.Button
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents TxtBookName As System.Windows.Forms.TextBox
    Private WithEvents TxtBookWriteBy As System.Windows.Forms.TextBox
    Private WithEvents TxtBookDate As System.Windows.Forms.TextBox
    Private WithEvents TxtISBN As System.Windows.Forms.TextBox
    Private WithEvents TxtBookDescription As System.Windows.Forms.TextBox
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents label7 As System.Windows.Forms.Label
    Private WithEvents BtnExit As System.Windows.Forms.Button
End Class
