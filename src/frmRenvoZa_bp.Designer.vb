<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRenvoZa_bp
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
        Me.lbltitle = New System.Windows.Forms.Label
        Me.lblslogan = New System.Windows.Forms.Label
        Me.lblbaserent = New System.Windows.Forms.Label
        Me.lblbuilding = New System.Windows.Forms.Label
        Me.txtbaserent = New System.Windows.Forms.TextBox
        Me.lblRENT = New System.Windows.Forms.Label
        Me.lblfinalrent = New System.Windows.Forms.Label
        Me.chkfireplace = New System.Windows.Forms.CheckBox
        Me.chknonsmok = New System.Windows.Forms.CheckBox
        Me.btncalcrent = New System.Windows.Forms.Button
        Me.btnexit = New System.Windows.Forms.Button
        Me.cbobuilding = New System.Windows.Forms.ComboBox
        Me.lblfinalamt = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lbltitle
        '
        Me.lbltitle.AutoSize = True
        Me.lbltitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltitle.Location = New System.Drawing.Point(12, 34)
        Me.lbltitle.Name = "lbltitle"
        Me.lbltitle.Size = New System.Drawing.Size(243, 31)
        Me.lbltitle.TabIndex = 0
        Me.lbltitle.Text = "Brirovik Village"
        '
        'lblslogan
        '
        Me.lblslogan.AutoSize = True
        Me.lblslogan.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblslogan.Location = New System.Drawing.Point(284, 45)
        Me.lblslogan.Name = "lblslogan"
        Me.lblslogan.Size = New System.Drawing.Size(298, 20)
        Me.lblslogan.TabIndex = 1
        Me.lblslogan.Text = "Playa del Rey's Finest Single Apartments"
        '
        'lblbaserent
        '
        Me.lblbaserent.AutoSize = True
        Me.lblbaserent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbaserent.Location = New System.Drawing.Point(34, 119)
        Me.lblbaserent.Name = "lblbaserent"
        Me.lblbaserent.Size = New System.Drawing.Size(64, 15)
        Me.lblbaserent.TabIndex = 2
        Me.lblbaserent.Text = "Base Rent"
        '
        'lblbuilding
        '
        Me.lblbuilding.AutoSize = True
        Me.lblbuilding.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbuilding.Location = New System.Drawing.Point(34, 150)
        Me.lblbuilding.Name = "lblbuilding"
        Me.lblbuilding.Size = New System.Drawing.Size(52, 15)
        Me.lblbuilding.TabIndex = 3
        Me.lblbuilding.Text = "Building"
        '
        'txtbaserent
        '
        Me.txtbaserent.Location = New System.Drawing.Point(104, 118)
        Me.txtbaserent.Name = "txtbaserent"
        Me.txtbaserent.Size = New System.Drawing.Size(73, 20)
        Me.txtbaserent.TabIndex = 4
        '
        'lblRENT
        '
        Me.lblRENT.AutoSize = True
        Me.lblRENT.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRENT.Location = New System.Drawing.Point(33, 194)
        Me.lblRENT.Name = "lblRENT"
        Me.lblRENT.Size = New System.Drawing.Size(56, 20)
        Me.lblRENT.TabIndex = 6
        Me.lblRENT.Text = "RENT"
        '
        'lblfinalrent
        '
        Me.lblfinalrent.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfinalrent.Location = New System.Drawing.Point(32, 234)
        Me.lblfinalrent.Name = "lblfinalrent"
        Me.lblfinalrent.Size = New System.Drawing.Size(160, 48)
        Me.lblfinalrent.TabIndex = 7
        '
        'chkfireplace
        '
        Me.chkfireplace.AutoSize = True
        Me.chkfireplace.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkfireplace.Location = New System.Drawing.Point(369, 119)
        Me.chkfireplace.Name = "chkfireplace"
        Me.chkfireplace.Size = New System.Drawing.Size(77, 19)
        Me.chkfireplace.TabIndex = 8
        Me.chkfireplace.Text = "Fireplace"
        Me.chkfireplace.UseVisualStyleBackColor = True
        '
        'chknonsmok
        '
        Me.chknonsmok.AutoSize = True
        Me.chknonsmok.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chknonsmok.Location = New System.Drawing.Point(369, 151)
        Me.chknonsmok.Name = "chknonsmok"
        Me.chknonsmok.Size = New System.Drawing.Size(100, 19)
        Me.chknonsmok.TabIndex = 9
        Me.chknonsmok.Text = "Non-smoking"
        Me.chknonsmok.UseVisualStyleBackColor = True
        '
        'btncalcrent
        '
        Me.btncalcrent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncalcrent.Location = New System.Drawing.Point(314, 221)
        Me.btncalcrent.Name = "btncalcrent"
        Me.btncalcrent.Size = New System.Drawing.Size(106, 41)
        Me.btncalcrent.TabIndex = 10
        Me.btncalcrent.Text = "Calculate Rent"
        Me.btncalcrent.UseVisualStyleBackColor = True
        '
        'btnexit
        '
        Me.btnexit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnexit.Location = New System.Drawing.Point(443, 221)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(111, 41)
        Me.btnexit.TabIndex = 11
        Me.btnexit.Text = "Exit"
        Me.btnexit.UseVisualStyleBackColor = True
        '
        'cbobuilding
        '
        Me.cbobuilding.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbobuilding.FormattingEnabled = True
        Me.cbobuilding.Items.AddRange(New Object() {"Wavecrest", "Shoreline"})
        Me.cbobuilding.Location = New System.Drawing.Point(104, 149)
        Me.cbobuilding.Name = "cbobuilding"
        Me.cbobuilding.Size = New System.Drawing.Size(151, 21)
        Me.cbobuilding.TabIndex = 12
        '
        'lblfinalamt
        '
        Me.lblfinalamt.BackColor = System.Drawing.Color.Cyan
        Me.lblfinalamt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblfinalamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfinalamt.Location = New System.Drawing.Point(37, 214)
        Me.lblfinalamt.Name = "lblfinalamt"
        Me.lblfinalamt.Size = New System.Drawing.Size(173, 48)
        Me.lblfinalamt.TabIndex = 13
        Me.lblfinalamt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmRenvoZa_bp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(614, 293)
        Me.Controls.Add(Me.lblfinalamt)
        Me.Controls.Add(Me.cbobuilding)
        Me.Controls.Add(Me.btnexit)
        Me.Controls.Add(Me.btncalcrent)
        Me.Controls.Add(Me.chknonsmok)
        Me.Controls.Add(Me.chkfireplace)
        Me.Controls.Add(Me.lblfinalrent)
        Me.Controls.Add(Me.lblRENT)
        Me.Controls.Add(Me.txtbaserent)
        Me.Controls.Add(Me.lblbuilding)
        Me.Controls.Add(Me.lblbaserent)
        Me.Controls.Add(Me.lblslogan)
        Me.Controls.Add(Me.lbltitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmRenvoZa_bp"
        Me.Text = "Brirovik Village Rental Calculator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbltitle As System.Windows.Forms.Label
    Friend WithEvents lblslogan As System.Windows.Forms.Label
    Friend WithEvents lblbaserent As System.Windows.Forms.Label
    Friend WithEvents lblbuilding As System.Windows.Forms.Label
    Friend WithEvents txtbaserent As System.Windows.Forms.TextBox
    Friend WithEvents lblRENT As System.Windows.Forms.Label
    Friend WithEvents lblfinalrent As System.Windows.Forms.Label
    Friend WithEvents chkfireplace As System.Windows.Forms.CheckBox
    Friend WithEvents chknonsmok As System.Windows.Forms.CheckBox
    Friend WithEvents btncalcrent As System.Windows.Forms.Button
    Friend WithEvents btnexit As System.Windows.Forms.Button
    Friend WithEvents cbobuilding As System.Windows.Forms.ComboBox
    Friend WithEvents lblfinalamt As System.Windows.Forms.Label

End Class
