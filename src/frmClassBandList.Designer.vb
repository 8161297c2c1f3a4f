<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClassBandList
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
        Me.rbtBand = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rbtClassBand = New System.Windows.Forms.RadioButton
        Me.rbtClass = New System.Windows.Forms.RadioButton
        Me.btnCANCEL = New System.Windows.Forms.Button
        Me.pnlBUTTON = New System.Windows.Forms.Panel
        Me.btnOK = New System.Windows.Forms.Button
        Me.gbClass = New System.Windows.Forms.GroupBox
        Me.btnCUNCHECKALL = New System.Windows.Forms.Button
        Me.btnCSELECTALL = New System.Windows.Forms.Button
        Me.chkCSELECT = New System.Windows.Forms.CheckedListBox
        Me.gbBand = New System.Windows.Forms.GroupBox
        Me.btnBUNCHECKALL = New System.Windows.Forms.Button
        Me.btnBSELECTALL = New System.Windows.Forms.Button
        Me.chkBSELECT = New System.Windows.Forms.CheckedListBox
        Me.GroupBox1.SuspendLayout()
        Me.pnlBUTTON.SuspendLayout()
        Me.gbClass.SuspendLayout()
        Me.gbBand.SuspendLayout()
        Me.SuspendLayout()
        '
        'rbtBand
        '
        Me.rbtBand.AutoSize = True
        Me.rbtBand.ForeColor = System.Drawing.Color.Black
        Me.rbtBand.Location = New System.Drawing.Point(9, 46)
        Me.rbtBand.Name = "rbtBand"
        Me.rbtBand.Size = New System.Drawing.Size(71, 19)
        Me.rbtBand.TabIndex = 1
        Me.rbtBand.TabStop = True
        Me.rbtBand.Text = "By Band"
        Me.rbtBand.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbtClassBand)
        Me.GroupBox1.Controls.Add(Me.rbtBand)
        Me.GroupBox1.Controls.Add(Me.rbtClass)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox1.Location = New System.Drawing.Point(2, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(269, 99)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Choose One"
        '
        'rbtClassBand
        '
        Me.rbtClassBand.AutoSize = True
        Me.rbtClassBand.ForeColor = System.Drawing.Color.Black
        Me.rbtClassBand.Location = New System.Drawing.Point(9, 70)
        Me.rbtClassBand.Name = "rbtClassBand"
        Me.rbtClassBand.Size = New System.Drawing.Size(131, 19)
        Me.rbtClassBand.TabIndex = 2
        Me.rbtClassBand.TabStop = True
        Me.rbtClassBand.Text = "By Class And Band"
        Me.rbtClassBand.UseVisualStyleBackColor = True
        '
        'rbtClass
        '
        Me.rbtClass.AutoSize = True
        Me.rbtClass.ForeColor = System.Drawing.Color.Black
        Me.rbtClass.Location = New System.Drawing.Point(9, 20)
        Me.rbtClass.Name = "rbtClass"
        Me.rbtClass.Size = New System.Drawing.Size(74, 19)
        Me.rbtClass.TabIndex = 0
        Me.rbtClass.TabStop = True
        Me.rbtClass.Text = "By Class"
        Me.rbtClass.UseVisualStyleBackColor = True
        '
        'btnCANCEL
        '
        Me.btnCANCEL.BackColor = System.Drawing.Color.White
        Me.btnCANCEL.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnCANCEL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnCANCEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCANCEL.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCANCEL.ForeColor = System.Drawing.Color.DimGray
        Me.btnCANCEL.Location = New System.Drawing.Point(137, 0)
        Me.btnCANCEL.Name = "btnCANCEL"
        Me.btnCANCEL.Size = New System.Drawing.Size(121, 25)
        Me.btnCANCEL.TabIndex = 5
        Me.btnCANCEL.Text = "Cancel"
        Me.btnCANCEL.UseVisualStyleBackColor = False
        '
        'pnlBUTTON
        '
        Me.pnlBUTTON.Controls.Add(Me.btnCANCEL)
        Me.pnlBUTTON.Controls.Add(Me.btnOK)
        Me.pnlBUTTON.Location = New System.Drawing.Point(8, 384)
        Me.pnlBUTTON.Name = "pnlBUTTON"
        Me.pnlBUTTON.Size = New System.Drawing.Size(264, 25)
        Me.pnlBUTTON.TabIndex = 9
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.Color.White
        Me.btnOK.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnOK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.DimGray
        Me.btnOK.Location = New System.Drawing.Point(0, 0)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(121, 25)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'gbClass
        '
        Me.gbClass.Controls.Add(Me.btnCUNCHECKALL)
        Me.gbClass.Controls.Add(Me.btnCSELECTALL)
        Me.gbClass.Controls.Add(Me.chkCSELECT)
        Me.gbClass.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbClass.ForeColor = System.Drawing.Color.RoyalBlue
        Me.gbClass.Location = New System.Drawing.Point(2, 105)
        Me.gbClass.Name = "gbClass"
        Me.gbClass.Size = New System.Drawing.Size(132, 276)
        Me.gbClass.TabIndex = 11
        Me.gbClass.TabStop = False
        Me.gbClass.Text = "Class (s) :"
        '
        'btnCUNCHECKALL
        '
        Me.btnCUNCHECKALL.BackColor = System.Drawing.Color.White
        Me.btnCUNCHECKALL.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnCUNCHECKALL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnCUNCHECKALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCUNCHECKALL.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCUNCHECKALL.ForeColor = System.Drawing.Color.DimGray
        Me.btnCUNCHECKALL.Location = New System.Drawing.Point(7, 248)
        Me.btnCUNCHECKALL.Name = "btnCUNCHECKALL"
        Me.btnCUNCHECKALL.Size = New System.Drawing.Size(121, 25)
        Me.btnCUNCHECKALL.TabIndex = 11
        Me.btnCUNCHECKALL.Text = "Uncheck All"
        Me.btnCUNCHECKALL.UseVisualStyleBackColor = False
        '
        'btnCSELECTALL
        '
        Me.btnCSELECTALL.BackColor = System.Drawing.Color.White
        Me.btnCSELECTALL.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnCSELECTALL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnCSELECTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCSELECTALL.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCSELECTALL.ForeColor = System.Drawing.Color.DimGray
        Me.btnCSELECTALL.Location = New System.Drawing.Point(6, 220)
        Me.btnCSELECTALL.Name = "btnCSELECTALL"
        Me.btnCSELECTALL.Size = New System.Drawing.Size(121, 25)
        Me.btnCSELECTALL.TabIndex = 10
        Me.btnCSELECTALL.Text = "Select All"
        Me.btnCSELECTALL.UseVisualStyleBackColor = False
        '
        'chkCSELECT
        '
        Me.chkCSELECT.BackColor = System.Drawing.Color.FloralWhite
        Me.chkCSELECT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.chkCSELECT.CheckOnClick = True
        Me.chkCSELECT.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCSELECT.ForeColor = System.Drawing.Color.Black
        Me.chkCSELECT.FormattingEnabled = True
        Me.chkCSELECT.IntegralHeight = False
        Me.chkCSELECT.Location = New System.Drawing.Point(5, 20)
        Me.chkCSELECT.MaximumSize = New System.Drawing.Size(121, 194)
        Me.chkCSELECT.MinimumSize = New System.Drawing.Size(121, 194)
        Me.chkCSELECT.Name = "chkCSELECT"
        Me.chkCSELECT.Size = New System.Drawing.Size(121, 194)
        Me.chkCSELECT.TabIndex = 9
        '
        'gbBand
        '
        Me.gbBand.Controls.Add(Me.btnBUNCHECKALL)
        Me.gbBand.Controls.Add(Me.btnBSELECTALL)
        Me.gbBand.Controls.Add(Me.chkBSELECT)
        Me.gbBand.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbBand.ForeColor = System.Drawing.Color.RoyalBlue
        Me.gbBand.Location = New System.Drawing.Point(139, 105)
        Me.gbBand.Name = "gbBand"
        Me.gbBand.Size = New System.Drawing.Size(132, 276)
        Me.gbBand.TabIndex = 12
        Me.gbBand.TabStop = False
        Me.gbBand.Text = "Band (s) :"
        '
        'btnBUNCHECKALL
        '
        Me.btnBUNCHECKALL.BackColor = System.Drawing.Color.White
        Me.btnBUNCHECKALL.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnBUNCHECKALL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnBUNCHECKALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBUNCHECKALL.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBUNCHECKALL.ForeColor = System.Drawing.Color.DimGray
        Me.btnBUNCHECKALL.Location = New System.Drawing.Point(6, 248)
        Me.btnBUNCHECKALL.Name = "btnBUNCHECKALL"
        Me.btnBUNCHECKALL.Size = New System.Drawing.Size(121, 25)
        Me.btnBUNCHECKALL.TabIndex = 11
        Me.btnBUNCHECKALL.Text = "Uncheck All"
        Me.btnBUNCHECKALL.UseVisualStyleBackColor = False
        '
        'btnBSELECTALL
        '
        Me.btnBSELECTALL.BackColor = System.Drawing.Color.White
        Me.btnBSELECTALL.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnBSELECTALL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnBSELECTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBSELECTALL.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBSELECTALL.ForeColor = System.Drawing.Color.DimGray
        Me.btnBSELECTALL.Location = New System.Drawing.Point(6, 220)
        Me.btnBSELECTALL.Name = "btnBSELECTALL"
        Me.btnBSELECTALL.Size = New System.Drawing.Size(121, 25)
        Me.btnBSELECTALL.TabIndex = 10
        Me.btnBSELECTALL.Text = "Select All"
        Me.btnBSELECTALL.UseVisualStyleBackColor = False
        '
        'chkBSELECT
        '
        Me.chkBSELECT.BackColor = System.Drawing.Color.FloralWhite
        Me.chkBSELECT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.chkBSELECT.CheckOnClick = True
        Me.chkBSELECT.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBSELECT.ForeColor = System.Drawing.Color.Black
        Me.chkBSELECT.FormattingEnabled = True
        Me.chkBSELECT.IntegralHeight = False
        Me.chkBSELECT.Location = New System.Drawing.Point(5, 20)
        Me.chkBSELECT.MaximumSize = New System.Drawing.Size(121, 194)
        Me.chkBSELECT.MinimumSize = New System.Drawing.Size(121, 194)
        Me.chkBSELECT.Name = "chkBSELECT"
        Me.chkBSELECT.Size = New System.Drawing.Size(121, 194)
        Me.chkBSELECT.TabIndex = 9
        '
        'frmClassBandList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(273, 412)
        Me.ControlBox = False
        Me.Controls.Add(Me.gbBand)
        Me.Controls.Add(Me.gbClass)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.pnlBUTTON)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmClassBandList"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = " Print Selection"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlBUTTON.ResumeLayout(False)
        Me.gbClass.ResumeLayout(False)
        Me.gbBand.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rbtBand As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbtClass As System.Windows.Forms.RadioButton
    Friend WithEvents btnCANCEL As System.Windows.Forms.Button
    Friend WithEvents pnlBUTTON As System.Windows.Forms.Panel
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents rbtClassBand As System.Windows.Forms.RadioButton
    Friend WithEvents gbClass As System.Windows.Forms.GroupBox
    Friend WithEvents btnCUNCHECKALL As System.Windows.Forms.Button
    Friend WithEvents btnCSELECTALL As System.Windows.Forms.Button
    Friend WithEvents chkCSELECT As System.Windows.Forms.CheckedListBox
    Friend WithEvents gbBand As System.Windows.Forms.GroupBox
    Friend WithEvents btnBUNCHECKALL As System.Windows.Forms.Button
    Friend WithEvents btnBSELECTALL As System.Windows.Forms.Button
    Friend WithEvents chkBSELECT As System.Windows.Forms.CheckedListBox
End Class
