<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSELECT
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
        Me.btnSELECTALL = New System.Windows.Forms.Button
        Me.chkLBSELECT = New System.Windows.Forms.CheckedListBox
        Me.btnUNCHECKALL = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCANCEL = New System.Windows.Forms.Button
        Me.pnlBUTTON = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rbtPrint = New System.Windows.Forms.RadioButton
        Me.rbtExcel = New System.Windows.Forms.RadioButton
        Me.pnlBUTTON.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnSELECTALL
        '
        Me.btnSELECTALL.BackColor = System.Drawing.Color.White
        Me.btnSELECTALL.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnSELECTALL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnSELECTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSELECTALL.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSELECTALL.ForeColor = System.Drawing.Color.DimGray
        Me.btnSELECTALL.Location = New System.Drawing.Point(0, 0)
        Me.btnSELECTALL.Name = "btnSELECTALL"
        Me.btnSELECTALL.Size = New System.Drawing.Size(69, 25)
        Me.btnSELECTALL.TabIndex = 1
        Me.btnSELECTALL.Text = "Select All"
        Me.btnSELECTALL.UseVisualStyleBackColor = False
        '
        'chkLBSELECT
        '
        Me.chkLBSELECT.BackColor = System.Drawing.Color.FloralWhite
        Me.chkLBSELECT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.chkLBSELECT.CheckOnClick = True
        Me.chkLBSELECT.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLBSELECT.ForeColor = System.Drawing.Color.Black
        Me.chkLBSELECT.FormattingEnabled = True
        Me.chkLBSELECT.IntegralHeight = False
        Me.chkLBSELECT.Location = New System.Drawing.Point(3, 79)
        Me.chkLBSELECT.MaximumSize = New System.Drawing.Size(270, 352)
        Me.chkLBSELECT.MinimumSize = New System.Drawing.Size(270, 352)
        Me.chkLBSELECT.Name = "chkLBSELECT"
        Me.chkLBSELECT.Size = New System.Drawing.Size(270, 352)
        Me.chkLBSELECT.TabIndex = 2
        '
        'btnUNCHECKALL
        '
        Me.btnUNCHECKALL.BackColor = System.Drawing.Color.White
        Me.btnUNCHECKALL.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnUNCHECKALL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnUNCHECKALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUNCHECKALL.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUNCHECKALL.ForeColor = System.Drawing.Color.DimGray
        Me.btnUNCHECKALL.Location = New System.Drawing.Point(70, 0)
        Me.btnUNCHECKALL.Name = "btnUNCHECKALL"
        Me.btnUNCHECKALL.Size = New System.Drawing.Size(81, 25)
        Me.btnUNCHECKALL.TabIndex = 3
        Me.btnUNCHECKALL.Text = "Uncheck All"
        Me.btnUNCHECKALL.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.Color.White
        Me.btnOK.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnOK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.DimGray
        Me.btnOK.Location = New System.Drawing.Point(210, 0)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(60, 25)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnCANCEL
        '
        Me.btnCANCEL.BackColor = System.Drawing.Color.White
        Me.btnCANCEL.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnCANCEL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnCANCEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCANCEL.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCANCEL.ForeColor = System.Drawing.Color.DimGray
        Me.btnCANCEL.Location = New System.Drawing.Point(152, 0)
        Me.btnCANCEL.Name = "btnCANCEL"
        Me.btnCANCEL.Size = New System.Drawing.Size(57, 25)
        Me.btnCANCEL.TabIndex = 5
        Me.btnCANCEL.Text = "Cancel"
        Me.btnCANCEL.UseVisualStyleBackColor = False
        '
        'pnlBUTTON
        '
        Me.pnlBUTTON.Controls.Add(Me.btnCANCEL)
        Me.pnlBUTTON.Controls.Add(Me.btnSELECTALL)
        Me.pnlBUTTON.Controls.Add(Me.btnOK)
        Me.pnlBUTTON.Controls.Add(Me.btnUNCHECKALL)
        Me.pnlBUTTON.Location = New System.Drawing.Point(2, 434)
        Me.pnlBUTTON.Name = "pnlBUTTON"
        Me.pnlBUTTON.Size = New System.Drawing.Size(271, 25)
        Me.pnlBUTTON.TabIndex = 6
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbtPrint)
        Me.GroupBox1.Controls.Add(Me.rbtExcel)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(3, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(269, 73)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Choose One"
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
        'frmSELECT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LemonChiffon
        Me.ClientSize = New System.Drawing.Size(275, 461)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.pnlBUTTON)
        Me.Controls.Add(Me.chkLBSELECT)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(281, 493)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(281, 493)
        Me.Name = "frmSELECT"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = " Print Selection"
        Me.pnlBUTTON.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSELECTALL As System.Windows.Forms.Button
    Friend WithEvents chkLBSELECT As System.Windows.Forms.CheckedListBox
    Friend WithEvents btnUNCHECKALL As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCANCEL As System.Windows.Forms.Button
    Friend WithEvents pnlBUTTON As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbtPrint As System.Windows.Forms.RadioButton
    Friend WithEvents rbtExcel As System.Windows.Forms.RadioButton
End Class
