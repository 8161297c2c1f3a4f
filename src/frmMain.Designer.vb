<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.btnIndividual = New System.Windows.Forms.Button
        Me.btnIndividualSC = New System.Windows.Forms.Button
        Me.btnIndividualQ120 = New System.Windows.Forms.Button
        Me.btnIndividualImage = New System.Windows.Forms.Button
        Me.btnIndividualImageQ120 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnIndividual
        '
        Me.btnIndividual.BackColor = System.Drawing.Color.White
        Me.btnIndividual.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnIndividual.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnIndividual.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnIndividual.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIndividual.ForeColor = System.Drawing.Color.DimGray
        Me.btnIndividual.Location = New System.Drawing.Point(12, 12)
        Me.btnIndividual.Name = "btnIndividual"
        Me.btnIndividual.Size = New System.Drawing.Size(250, 25)
        Me.btnIndividual.TabIndex = 0
        Me.btnIndividual.Text = "Individual Report"
        Me.btnIndividual.UseVisualStyleBackColor = False
        '
        'btnIndividualSC
        '
        Me.btnIndividualSC.BackColor = System.Drawing.Color.White
        Me.btnIndividualSC.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnIndividualSC.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnIndividualSC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnIndividualSC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIndividualSC.ForeColor = System.Drawing.Color.DimGray
        Me.btnIndividualSC.Location = New System.Drawing.Point(12, 43)
        Me.btnIndividualSC.Name = "btnIndividualSC"
        Me.btnIndividualSC.Size = New System.Drawing.Size(250, 25)
        Me.btnIndividualSC.TabIndex = 1
        Me.btnIndividualSC.Text = "Individual Report SC"
        Me.btnIndividualSC.UseVisualStyleBackColor = False
        '
        'btnIndividualQ120
        '
        Me.btnIndividualQ120.BackColor = System.Drawing.Color.White
        Me.btnIndividualQ120.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnIndividualQ120.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnIndividualQ120.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnIndividualQ120.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIndividualQ120.ForeColor = System.Drawing.Color.DimGray
        Me.btnIndividualQ120.Location = New System.Drawing.Point(12, 74)
        Me.btnIndividualQ120.Name = "btnIndividualQ120"
        Me.btnIndividualQ120.Size = New System.Drawing.Size(250, 25)
        Me.btnIndividualQ120.TabIndex = 2
        Me.btnIndividualQ120.Text = "Individual Report Q120"
        Me.btnIndividualQ120.UseVisualStyleBackColor = False
        '
        'btnIndividualImage
        '
        Me.btnIndividualImage.BackColor = System.Drawing.Color.White
        Me.btnIndividualImage.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnIndividualImage.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnIndividualImage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnIndividualImage.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIndividualImage.ForeColor = System.Drawing.Color.DimGray
        Me.btnIndividualImage.Location = New System.Drawing.Point(12, 105)
        Me.btnIndividualImage.Name = "btnIndividualImage"
        Me.btnIndividualImage.Size = New System.Drawing.Size(250, 25)
        Me.btnIndividualImage.TabIndex = 3
        Me.btnIndividualImage.Text = "Individual Report with Image"
        Me.btnIndividualImage.UseVisualStyleBackColor = False
        '
        'btnIndividualImageQ120
        '
        Me.btnIndividualImageQ120.BackColor = System.Drawing.Color.White
        Me.btnIndividualImageQ120.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnIndividualImageQ120.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnIndividualImageQ120.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnIndividualImageQ120.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIndividualImageQ120.ForeColor = System.Drawing.Color.DimGray
        Me.btnIndividualImageQ120.Location = New System.Drawing.Point(12, 136)
        Me.btnIndividualImageQ120.Name = "btnIndividualImageQ120"
        Me.btnIndividualImageQ120.Size = New System.Drawing.Size(250, 25)
        Me.btnIndividualImageQ120.TabIndex = 4
        Me.btnIndividualImageQ120.Text = "Individual Report with Image Q120"
        Me.btnIndividualImageQ120.UseVisualStyleBackColor = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LemonChiffon
        Me.ClientSize = New System.Drawing.Size(274, 173)
        Me.Controls.Add(Me.btnIndividual)
        Me.Controls.Add(Me.btnIndividualSC)
        Me.Controls.Add(Me.btnIndividualQ120)
        Me.Controls.Add(Me.btnIndividualImage)
        Me.Controls.Add(Me.btnIndividualImageQ120)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ObviRa"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnIndividual As System.Windows.Forms.Button
    Friend WithEvents btnIndividualSC As System.Windows.Forms.Button
    Friend WithEvents btnIndividualQ120 As System.Windows.Forms.Button
    Friend WithEvents btnIndividualImage As System.Windows.Forms.Button
    Friend WithEvents btnIndividualImageQ120 As System.Windows.Forms.Button
End Class
