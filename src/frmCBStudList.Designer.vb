<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCBStudList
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
        Me.rbtPrint = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbtExcel = New System.Windows.Forms.RadioButton()
        Me.dgvClass = New System.Windows.Forms.DataGridView()
        Me.colClass = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colBand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSCheck = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colStudent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnCANCEL = New System.Windows.Forms.Button()
        Me.btnSELECTALL = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnUNCHECKALL = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvClass, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'rbtPrint
        '
        Me.rbtPrint.AutoSize = True
        Me.rbtPrint.Location = New System.Drawing.Point(9, 45)
        Me.rbtPrint.Name = "rbtPrint"
        Me.rbtPrint.Size = New System.Drawing.Size(95, 19)
        Me.rbtPrint.TabIndex = 1
        Me.rbtPrint.TabStop = True
        Me.rbtPrint.Text = "Print Format"
        Me.rbtPrint.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.LemonChiffon
        Me.GroupBox1.Controls.Add(Me.rbtPrint)
        Me.GroupBox1.Controls.Add(Me.rbtExcel)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(2, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(390, 73)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Choose One"
        '
        'rbtExcel
        '
        Me.rbtExcel.AutoSize = True
        Me.rbtExcel.Location = New System.Drawing.Point(9, 20)
        Me.rbtExcel.Name = "rbtExcel"
        Me.rbtExcel.Size = New System.Drawing.Size(113, 19)
        Me.rbtExcel.TabIndex = 0
        Me.rbtExcel.TabStop = True
        Me.rbtExcel.Text = "Export To Excel"
        Me.rbtExcel.UseVisualStyleBackColor = True
        '
        'dgvClass
        '
        Me.dgvClass.AllowUserToAddRows = False
        Me.dgvClass.AllowUserToDeleteRows = False
        Me.dgvClass.AllowUserToResizeColumns = False
        Me.dgvClass.AllowUserToResizeRows = False
        Me.dgvClass.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgvClass.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvClass.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colClass, Me.colBand, Me.colSCheck, Me.colStudent})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvClass.DefaultCellStyle = DataGridViewCellStyle1
        Me.dgvClass.GridColor = System.Drawing.SystemColors.ButtonShadow
        Me.dgvClass.Location = New System.Drawing.Point(2, 79)
        Me.dgvClass.MaximumSize = New System.Drawing.Size(390, 301)
        Me.dgvClass.MinimumSize = New System.Drawing.Size(390, 301)
        Me.dgvClass.Name = "dgvClass"
        Me.dgvClass.RowHeadersVisible = False
        Me.dgvClass.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvClass.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvClass.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvClass.ShowCellToolTips = False
        Me.dgvClass.Size = New System.Drawing.Size(390, 301)
        Me.dgvClass.TabIndex = 141
        '
        'colClass
        '
        Me.colClass.HeaderText = "Class(s) Name"
        Me.colClass.Name = "colClass"
        Me.colClass.ReadOnly = True
        Me.colClass.Width = 70
        '
        'colBand
        '
        Me.colBand.HeaderText = "Band(s) Name"
        Me.colBand.Name = "colBand"
        Me.colBand.ReadOnly = True
        Me.colBand.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colBand.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colBand.Width = 70
        '
        'colSCheck
        '
        Me.colSCheck.HeaderText = ""
        Me.colSCheck.Name = "colSCheck"
        Me.colSCheck.Width = 20
        '
        'colStudent
        '
        Me.colStudent.HeaderText = "Student List"
        Me.colStudent.Name = "colStudent"
        Me.colStudent.ReadOnly = True
        Me.colStudent.Width = 200
        '
        'btnCANCEL
        '
        Me.btnCANCEL.BackColor = System.Drawing.Color.White
        Me.btnCANCEL.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnCANCEL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnCANCEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCANCEL.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCANCEL.ForeColor = System.Drawing.Color.DimGray
        Me.btnCANCEL.Location = New System.Drawing.Point(201, 386)
        Me.btnCANCEL.Name = "btnCANCEL"
        Me.btnCANCEL.Size = New System.Drawing.Size(95, 25)
        Me.btnCANCEL.TabIndex = 145
        Me.btnCANCEL.Text = "Cancel"
        Me.btnCANCEL.UseVisualStyleBackColor = False
        '
        'btnSELECTALL
        '
        Me.btnSELECTALL.BackColor = System.Drawing.Color.White
        Me.btnSELECTALL.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnSELECTALL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnSELECTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSELECTALL.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSELECTALL.ForeColor = System.Drawing.Color.DimGray
        Me.btnSELECTALL.Location = New System.Drawing.Point(4, 386)
        Me.btnSELECTALL.Name = "btnSELECTALL"
        Me.btnSELECTALL.Size = New System.Drawing.Size(95, 25)
        Me.btnSELECTALL.TabIndex = 142
        Me.btnSELECTALL.Text = "Select All"
        Me.btnSELECTALL.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.Color.White
        Me.btnOK.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnOK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.DimGray
        Me.btnOK.Location = New System.Drawing.Point(297, 386)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(95, 25)
        Me.btnOK.TabIndex = 144
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnUNCHECKALL
        '
        Me.btnUNCHECKALL.BackColor = System.Drawing.Color.White
        Me.btnUNCHECKALL.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnUNCHECKALL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnUNCHECKALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUNCHECKALL.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUNCHECKALL.ForeColor = System.Drawing.Color.DimGray
        Me.btnUNCHECKALL.Location = New System.Drawing.Point(100, 386)
        Me.btnUNCHECKALL.Name = "btnUNCHECKALL"
        Me.btnUNCHECKALL.Size = New System.Drawing.Size(95, 25)
        Me.btnUNCHECKALL.TabIndex = 143
        Me.btnUNCHECKALL.Text = "Uncheck All"
        Me.btnUNCHECKALL.UseVisualStyleBackColor = False
        '
        'frmCBStudList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(394, 412)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCANCEL)
        Me.Controls.Add(Me.btnSELECTALL)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnUNCHECKALL)
        Me.Controls.Add(Me.dgvClass)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmCBStudList"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = " Print Selection"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgvClass, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rbtPrint As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbtExcel As System.Windows.Forms.RadioButton
    Friend WithEvents dgvClass As System.Windows.Forms.DataGridView
    Friend WithEvents colClass As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colBand As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSCheck As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colStudent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnCANCEL As Button
    Friend WithEvents btnSELECTALL As Button
    Friend WithEvents btnOK As Button
    Friend WithEvents btnUNCHECKALL As Button
End Class
