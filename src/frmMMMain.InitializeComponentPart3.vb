Partial Friend Class frmMMMain
	Inherits System.Windows.Forms.Form
	
	
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Me._txtIM_62.AutoSize = False
        Me._txtIM_62.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtIM_62.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIM_62.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtIM_62.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIM.SetIndex(Me._txtIM_62, CType(62, Short))
        Me._txtIM_62.Location = New System.Drawing.Point(464, 456)
        Me._txtIM_62.MaxLength = 0
        Me._txtIM_62.Name = "_txtIM_62"
        Me._txtIM_62.ReadOnly = True
        Me._txtIM_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIM_62.Size = New System.Drawing.Size(41, 20)
        Me._txtIM_62.TabIndex = 75
        Me._txtIM_62.Text = "0"
        Me._txtIM_62.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtIM_63
        '
        Me._txtIM_63.AcceptsReturn = True
        Me._txtIM_63.AutoSize = False
        Me._txtIM_63.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtIM_63.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIM_63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtIM_63.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIM.SetIndex(Me._txtIM_63, CType(63, Short))
        Me._txtIM_63.Location = New System.Drawing.Point(512, 456)
        Me._txtIM_63.MaxLength = 0
        Me._txtIM_63.Name = "_txtIM_63"
        Me._txtIM_63.ReadOnly = True
        Me._txtIM_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIM_63.Size = New System.Drawing.Size(41, 20)
        Me._txtIM_63.TabIndex = 76
        Me._txtIM_63.Text = "0"
        Me._txtIM_63.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtIM_14
        '
        Me._txtIM_14.AcceptsReturn = True
        Me._txtIM_14.AutoSize = False
        Me._txtIM_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtIM_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIM_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtIM_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIM.SetIndex(Me._txtIM_14, CType(14, Short))
        Me._txtIM_14.Location = New System.Drawing.Point(560, 336)
        Me._txtIM_14.MaxLength = 0
        Me._txtIM_14.Name = "_txtIM_14"
        Me._txtIM_14.ReadOnly = True
        Me._txtIM_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIM_14.Size = New System.Drawing.Size(41, 20)
        Me._txtIM_14.TabIndex = 47
        Me._txtIM_14.Text = "0"
        Me._txtIM_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtIM_15
        '
        Me._txtIM_15.AcceptsReturn = True
        Me._txtIM_15.AutoSize = False
        Me._txtIM_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtIM_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIM_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtIM_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIM.SetIndex(Me._txtIM_15, CType(15, Short))
        Me._txtIM_15.Location = New System.Drawing.Point(608, 336)
        Me._txtIM_15.MaxLength = 0
        Me._txtIM_15.Name = "_txtIM_15"
        Me._txtIM_15.ReadOnly = True
        Me._txtIM_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIM_15.Size = New System.Drawing.Size(41, 20)
        Me._txtIM_15.TabIndex = 48
        Me._txtIM_15.Text = "0"
        Me._txtIM_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtIM_16
        '
        Me._txtIM_16.AcceptsReturn = True
        Me._txtIM_16.AutoSize = False
        Me._txtIM_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtIM_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIM_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtIM_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIM.SetIndex(Me._txtIM_16, CType(16, Short))
        Me._txtIM_16.Location = New System.Drawing.Point(656, 336)
        Me._txtIM_16.MaxLength = 0
        Me._txtIM_16.Name = "_txtIM_16"
        Me._txtIM_16.ReadOnly = True
        Me._txtIM_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIM_16.Size = New System.Drawing.Size(41, 20)
        Me._txtIM_16.TabIndex = 49
        Me._txtIM_16.Text = "0"
        Me._txtIM_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtIM_24
        '
        Me._txtIM_24.AcceptsReturn = True
        Me._txtIM_24.AutoSize = False
        Me._txtIM_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtIM_24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIM_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtIM_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIM.SetIndex(Me._txtIM_24, CType(24, Short))
        Me._txtIM_24.Location = New System.Drawing.Point(560, 360)
        Me._txtIM_24.MaxLength = 0
        Me._txtIM_24.Name = "_txtIM_24"
        Me._txtIM_24.ReadOnly = True
        Me._txtIM_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIM_24.Size = New System.Drawing.Size(41, 20)
        Me._txtIM_24.TabIndex = 53
        Me._txtIM_24.Text = "0"
        Me._txtIM_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtIM_25
        '
        Me._txtIM_25.AcceptsReturn = True
        Me._txtIM_25.AutoSize = False
        Me._txtIM_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtIM_25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIM_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtIM_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIM.SetIndex(Me._txtIM_25, CType(25, Short))
        Me._txtIM_25.Location = New System.Drawing.Point(608, 360)
        Me._txtIM_25.MaxLength = 0
        Me._txtIM_25.Name = "_txtIM_25"
        Me._txtIM_25.ReadOnly = True
        Me._txtIM_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIM_25.Size = New System.Drawing.Size(41, 20)
        Me._txtIM_25.TabIndex = 54
        Me._txtIM_25.Text = "0"
        Me._txtIM_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtIM_26
        '
        Me._txtIM_26.AcceptsReturn = True
        Me._txtIM_26.AutoSize = False
        Me._txtIM_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtIM_26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIM_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtIM_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIM.SetIndex(Me._txtIM_26, CType(26, Short))
        Me._txtIM_26.Location = New System.Drawing.Point(656, 360)
        Me._txtIM_26.MaxLength = 0
        Me._txtIM_26.Name = "_txtIM_26"
        Me._txtIM_26.ReadOnly = True
        Me._txtIM_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIM_26.Size = New System.Drawing.Size(41, 20)
        Me._txtIM_26.TabIndex = 55
        Me._txtIM_26.Text = "0"
        Me._txtIM_26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtIM_34
        '
        Me._txtIM_34.AcceptsReturn = True
        Me._txtIM_34.AutoSize = False
        Me._txtIM_34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtIM_34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIM_34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtIM_34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIM.SetIndex(Me._txtIM_34, CType(34, Short))
        Me._txtIM_34.Location = New System.Drawing.Point(560, 384)
        Me._txtIM_34.MaxLength = 0
        Me._txtIM_34.Name = "_txtIM_34"
        Me._txtIM_34.ReadOnly = True
        Me._txtIM_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIM_34.Size = New System.Drawing.Size(41, 20)
        Me._txtIM_34.TabIndex = 59
        Me._txtIM_34.Text = "0"
        Me._txtIM_34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtIM_35
        '
        Me._txtIM_35.AcceptsReturn = True
        Me._txtIM_35.AutoSize = False
        Me._txtIM_35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtIM_35.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIM_35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtIM_35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIM.SetIndex(Me._txtIM_35, CType(35, Short))
        Me._txtIM_35.Location = New System.Drawing.Point(608, 384)
        Me._txtIM_35.MaxLength = 0
        Me._txtIM_35.Name = "_txtIM_35"
        Me._txtIM_35.ReadOnly = True
        Me._txtIM_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIM_35.Size = New System.Drawing.Size(41, 20)
        Me._txtIM_35.TabIndex = 60
        Me._txtIM_35.Text = "0"
        Me._txtIM_35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtIM_36
        '
        Me._txtIM_36.AcceptsReturn = True
        Me._txtIM_36.AutoSize = False
        Me._txtIM_36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtIM_36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIM_36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtIM_36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIM.SetIndex(Me._txtIM_36, CType(36, Short))
        Me._txtIM_36.Location = New System.Drawing.Point(656, 384)
        Me._txtIM_36.MaxLength = 0
        Me._txtIM_36.Name = "_txtIM_36"
        Me._txtIM_36.ReadOnly = True
        Me._txtIM_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIM_36.Size = New System.Drawing.Size(41, 20)
        Me._txtIM_36.TabIndex = 61
        Me._txtIM_36.Text = "0"
        Me._txtIM_36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtY_5
        '
        Me._txtY_5.AcceptsReturn = True
        Me._txtY_5.AutoSize = False
        Me._txtY_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._txtY_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtY_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtY_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtY.SetIndex(Me._txtY_5, CType(5, Short))
        Me._txtY_5.Location = New System.Drawing.Point(512, 152)
        Me._txtY_5.MaxLength = 0
        Me._txtY_5.Name = "_txtY_5"
        Me._txtY_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtY_5.Size = New System.Drawing.Size(41, 20)
        Me._txtY_5.TabIndex = 41
        Me._txtY_5.Text = ""
        Me._txtY_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtY_4
        '
        Me._txtY_4.AcceptsReturn = True
        Me._txtY_4.AutoSize = False
        Me._txtY_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._txtY_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtY_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtY_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtY.SetIndex(Me._txtY_4, CType(4, Short))
        Me._txtY_4.Location = New System.Drawing.Point(512, 128)
        Me._txtY_4.MaxLength = 0
        Me._txtY_4.Name = "_txtY_4"
        Me._txtY_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtY_4.Size = New System.Drawing.Size(41, 20)
        Me._txtY_4.TabIndex = 40
        Me._txtY_4.Text = ""
        Me._txtY_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtY_6
        '
        Me._txtY_6.AcceptsReturn = True
        Me._txtY_6.AutoSize = False
        Me._txtY_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._txtY_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtY_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtY_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtY.SetIndex(Me._txtY_6, CType(6, Short))
        Me._txtY_6.Location = New System.Drawing.Point(512, 176)
        Me._txtY_6.MaxLength = 0
        Me._txtY_6.Name = "_txtY_6"
        Me._txtY_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtY_6.Size = New System.Drawing.Size(41, 20)
        Me._txtY_6.TabIndex = 42
        Me._txtY_6.Text = ""
        Me._txtY_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtSol_5
        '
        Me._txtSol_5.AcceptsReturn = True
        Me._txtSol_5.AutoSize = False
        Me._txtSol_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._txtSol_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSol_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSol_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSol.SetIndex(Me._txtSol_5, CType(5, Short))
        Me._txtSol_5.Location = New System.Drawing.Point(360, 224)
        Me._txtSol_5.MaxLength = 0
        Me._txtSol_5.Name = "_txtSol_5"
        Me._txtSol_5.ReadOnly = True
        Me._txtSol_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSol_5.Size = New System.Drawing.Size(41, 20)
        Me._txtSol_5.TabIndex = 84
        Me._txtSol_5.Text = ""
        Me._txtSol_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtSol_4
        '
        Me._txtSol_4.AcceptsReturn = True
        Me._txtSol_4.AutoSize = False
        Me._txtSol_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._txtSol_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSol_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSol_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSol.SetIndex(Me._txtSol_4, CType(4, Short))
        Me._txtSol_4.Location = New System.Drawing.Point(304, 224)
        Me._txtSol_4.MaxLength = 0
        Me._txtSol_4.Name = "_txtSol_4"
        Me._txtSol_4.ReadOnly = True
        Me._txtSol_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSol_4.Size = New System.Drawing.Size(41, 20)
        Me._txtSol_4.TabIndex = 83
        Me._txtSol_4.Text = ""
        Me._txtSol_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtSol_6
        '
        Me._txtSol_6.AcceptsReturn = True
        Me._txtSol_6.AutoSize = False
        Me._txtSol_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._txtSol_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSol_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSol_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSol.SetIndex(Me._txtSol_6, CType(6, Short))
        Me._txtSol_6.Location = New System.Drawing.Point(416, 224)
        Me._txtSol_6.MaxLength = 0
        Me._txtSol_6.Name = "_txtSol_6"
        Me._txtSol_6.ReadOnly = True
        Me._txtSol_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSol_6.Size = New System.Drawing.Size(41, 20)
        Me._txtSol_6.TabIndex = 85
        Me._txtSol_6.Text = ""
        Me._txtSol_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMat_66
        '
        Me._txtMat_66.AcceptsReturn = True
        Me._txtMat_66.AutoSize = False
        Me._txtMat_66.BackColor = System.Drawing.SystemColors.Window
        Me._txtMat_66.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMat_66.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMat_66.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMat.SetIndex(Me._txtMat_66, CType(66, Short))
        Me._txtMat_66.Location = New System.Drawing.Point(416, 176)
        Me._txtMat_66.MaxLength = 0
        Me._txtMat_66.Name = "_txtMat_66"
        Me._txtMat_66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMat_66.Size = New System.Drawing.Size(41, 20)
        Me._txtMat_66.TabIndex = 36
        Me._txtMat_66.Text = ""
        Me._txtMat_66.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMat_56
        '
        Me._txtMat_56.AcceptsReturn = True
        Me._txtMat_56.AutoSize = False
        Me._txtMat_56.BackColor = System.Drawing.SystemColors.Window
        Me._txtMat_56.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMat_56.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMat_56.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMat.SetIndex(Me._txtMat_56, CType(56, Short))
        Me._txtMat_56.Location = New System.Drawing.Point(416, 152)
        Me._txtMat_56.MaxLength = 0
        Me._txtMat_56.Name = "_txtMat_56"
        Me._txtMat_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMat_56.Size = New System.Drawing.Size(41, 20)
        Me._txtMat_56.TabIndex = 30
        Me._txtMat_56.Text = ""
        Me._txtMat_56.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMat_46
        '
        Me._txtMat_46.AcceptsReturn = True
        Me._txtMat_46.AutoSize = False
        Me._txtMat_46.BackColor = System.Drawing.SystemColors.Window
        Me._txtMat_46.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMat_46.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMat_46.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMat.SetIndex(Me._txtMat_46, CType(46, Short))
        Me._txtMat_46.Location = New System.Drawing.Point(416, 128)
        Me._txtMat_46.MaxLength = 0
        Me._txtMat_46.Name = "_txtMat_46"
        Me._txtMat_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMat_46.Size = New System.Drawing.Size(41, 20)
        Me._txtMat_46.TabIndex = 24
        Me._txtMat_46.Text = ""
        Me._txtMat_46.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMat_65
        '
        Me._txtMat_65.AcceptsReturn = True
        Me._txtMat_65.AutoSize = False
        Me._txtMat_65.BackColor = System.Drawing.SystemColors.Window
        Me._txtMat_65.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMat_65.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMat_65.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMat.SetIndex(Me._txtMat_65, CType(65, Short))
        Me._txtMat_65.Location = New System.Drawing.Point(360, 176)
        Me._txtMat_65.MaxLength = 0
        Me._txtMat_65.Name = "_txtMat_65"
        Me._txtMat_65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMat_65.Size = New System.Drawing.Size(41, 20)
        Me._txtMat_65.TabIndex = 35
        Me._txtMat_65.Text = ""
        Me._txtMat_65.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMat_55
        '
        Me._txtMat_55.AcceptsReturn = True
        Me._txtMat_55.AutoSize = False
        Me._txtMat_55.BackColor = System.Drawing.SystemColors.Window
        Me._txtMat_55.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMat_55.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMat_55.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMat.SetIndex(Me._txtMat_55, CType(55, Short))
        Me._txtMat_55.Location = New System.Drawing.Point(360, 152)
        Me._txtMat_55.MaxLength = 0
        Me._txtMat_55.Name = "_txtMat_55"
        Me._txtMat_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMat_55.Size = New System.Drawing.Size(41, 20)
        Me._txtMat_55.TabIndex = 29
        Me._txtMat_55.Text = ""
        Me._txtMat_55.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMat_45
        '
        Me._txtMat_45.AcceptsReturn = True
        Me._txtMat_45.AutoSize = False
        Me._txtMat_45.BackColor = System.Drawing.SystemColors.Window
        Me._txtMat_45.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMat_45.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMat_45.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMat.SetIndex(Me._txtMat_45, CType(45, Short))
        Me._txtMat_45.Location = New System.Drawing.Point(360, 128)
        Me._txtMat_45.MaxLength = 0
        Me._txtMat_45.Name = "_txtMat_45"
        Me._txtMat_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMat_45.Size = New System.Drawing.Size(41, 20)
        Me._txtMat_45.TabIndex = 23
        Me._txtMat_45.Text = ""
        Me._txtMat_45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMat_64
        '
        Me._txtMat_64.AcceptsReturn = True
        Me._txtMat_64.AutoSize = False
        Me._txtMat_64.BackColor = System.Drawing.SystemColors.Window
        Me._txtMat_64.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMat_64.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMat_64.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMat.SetIndex(Me._txtMat_64, CType(64, Short))
        Me._txtMat_64.Location = New System.Drawing.Point(304, 176)
        Me._txtMat_64.MaxLength = 0
        Me._txtMat_64.Name = "_txtMat_64"
        Me._txtMat_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMat_64.Size = New System.Drawing.Size(41, 20)
        Me._txtMat_64.TabIndex = 34
        Me._txtMat_64.Text = ""
        Me._txtMat_64.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMat_54
        '
        Me._txtMat_54.AcceptsReturn = True
        Me._txtMat_54.AutoSize = False
        Me._txtMat_54.BackColor = System.Drawing.SystemColors.Window
        Me._txtMat_54.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMat_54.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMat_54.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMat.SetIndex(Me._txtMat_54, CType(54, Short))
        Me._txtMat_54.Location = New System.Drawing.Point(304, 152)
        Me._txtMat_54.MaxLength = 0
        Me._txtMat_54.Name = "_txtMat_54"
        Me._txtMat_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMat_54.Size = New System.Drawing.Size(41, 20)
        Me._txtMat_54.TabIndex = 28
        Me._txtMat_54.Text = ""
        Me._txtMat_54.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMat_44
        '
        Me._txtMat_44.AcceptsReturn = True
        Me._txtMat_44.AutoSize = False
        Me._txtMat_44.BackColor = System.Drawing.SystemColors.Window
        Me._txtMat_44.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMat_44.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMat_44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMat.SetIndex(Me._txtMat_44, CType(44, Short))
        Me._txtMat_44.Location = New System.Drawing.Point(304, 128)
        Me._txtMat_44.MaxLength = 0
        Me._txtMat_44.Name = "_txtMat_44"
        Me._txtMat_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMat_44.Size = New System.Drawing.Size(41, 20)
        Me._txtMat_44.TabIndex = 22
        Me._txtMat_44.Text = ""
        Me._txtMat_44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMat_63
        '
        Me._txtMat_63.AcceptsReturn = True
        Me._txtMat_63.AutoSize = False
        Me._txtMat_63.BackColor = System.Drawing.SystemColors.Window
        Me._txtMat_63.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMat_63.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMat_63.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMat.SetIndex(Me._txtMat_63, CType(63, Short))
        Me._txtMat_63.Location = New System.Drawing.Point(248, 176)
        Me._txtMat_63.MaxLength = 0
        Me._txtMat_63.Name = "_txtMat_63"
        Me._txtMat_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMat_63.Size = New System.Drawing.Size(41, 20)
        Me._txtMat_63.TabIndex = 33
        Me._txtMat_63.Text = ""
        Me._txtMat_63.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMat_53
        '
        Me._txtMat_53.AcceptsReturn = True
        Me._txtMat_53.AutoSize = False
        Me._txtMat_53.BackColor = System.Drawing.SystemColors.Window
        Me._txtMat_53.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMat_53.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMat_53.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMat.SetIndex(Me._txtMat_53, CType(53, Short))
        Me._txtMat_53.Location = New System.Drawing.Point(248, 152)
        Me._txtMat_53.MaxLength = 0
        Me._txtMat_53.Name = "_txtMat_53"
        Me._txtMat_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMat_53.Size = New System.Drawing.Size(41, 20)
        Me._txtMat_53.TabIndex = 27
        Me._txtMat_53.Text = ""
        Me._txtMat_53.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMat_43
        '
        Me._txtMat_43.AcceptsReturn = True
        Me._txtMat_43.AutoSize = False
        Me._txtMat_43.BackColor = System.Drawing.SystemColors.Window
        Me._txtMat_43.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMat_43.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMat_43.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMat.SetIndex(Me._txtMat_43, CType(43, Short))
        Me._txtMat_43.Location = New System.Drawing.Point(248, 128)
        Me._txtMat_43.MaxLength = 0
        Me._txtMat_43.Name = "_txtMat_43"
        Me._txtMat_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMat_43.Size = New System.Drawing.Size(41, 20)
        Me._txtMat_43.TabIndex = 21
        Me._txtMat_43.Text = ""
        Me._txtMat_43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMat_62
        '
        Me._txtMat_62.AcceptsReturn = True
        Me._txtMat_62.AutoSize = False
        Me._txtMat_62.BackColor = System.Drawing.SystemColors.Window
        Me._txtMat_62.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMat_62.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMat_62.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMat.SetIndex(Me._txtMat_62, CType(62, Short))
        Me._txtMat_62.Location = New System.Drawing.Point(192, 176)
        Me._txtMat_62.MaxLength = 0
        Me._txtMat_62.Name = "_txtMat_62"
        Me._txtMat_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMat_62.Size = New System.Drawing.Size(41, 20)
        Me._txtMat_62.TabIndex = 32
        Me._txtMat_62.Text = ""
        Me._txtMat_62.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMat_52
        '
        Me._txtMat_52.AcceptsReturn = True
        Me._txtMat_52.AutoSize = False
        Me._txtMat_52.BackColor = System.Drawing.SystemColors.Window
        Me._txtMat_52.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMat_52.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMat_52.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMat.SetIndex(Me._txtMat_52, CType(52, Short))
        Me._txtMat_52.Location = New System.Drawing.Point(192, 152)
        Me._txtMat_52.MaxLength = 0
        Me._txtMat_52.Name = "_txtMat_52"
        Me._txtMat_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMat_52.Size = New System.Drawing.Size(41, 20)
        Me._txtMat_52.TabIndex = 26
        Me._txtMat_52.Text = ""
        Me._txtMat_52.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMat_42
        '
        Me._txtMat_42.AcceptsReturn = True
        Me._txtMat_42.AutoSize = False
        Me._txtMat_42.BackColor = System.Drawing.SystemColors.Window
        Me._txtMat_42.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMat_42.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMat_42.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMat.SetIndex(Me._txtMat_42, CType(42, Short))
        Me._txtMat_42.Location = New System.Drawing.Point(192, 128)
        Me._txtMat_42.MaxLength = 0
        Me._txtMat_42.Name = "_txtMat_42"
        Me._txtMat_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMat_42.Size = New System.Drawing.Size(41, 20)
        Me._txtMat_42.TabIndex = 20
        Me._txtMat_42.Text = ""
        Me._txtMat_42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMat_61
        '
        Me._txtMat_61.AcceptsReturn = True
        Me._txtMat_61.AutoSize = False
        Me._txtMat_61.BackColor = System.Drawing.SystemColors.Window
        Me._txtMat_61.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMat_61.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMat_61.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMat.SetIndex(Me._txtMat_61, CType(61, Short))
        Me._txtMat_61.Location = New System.Drawing.Point(136, 176)
        Me._txtMat_61.MaxLength = 0
        Me._txtMat_61.Name = "_txtMat_61"
        Me._txtMat_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMat_61.Size = New System.Drawing.Size(41, 20)
        Me._txtMat_61.TabIndex = 31
        Me._txtMat_61.Text = ""
        Me._txtMat_61.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMat_51
        '
        Me._txtMat_51.AcceptsReturn = True
        Me._txtMat_51.AutoSize = False
        Me._txtMat_51.BackColor = System.Drawing.SystemColors.Window
        Me._txtMat_51.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMat_51.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMat_51.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMat.SetIndex(Me._txtMat_51, CType(51, Short))
        Me._txtMat_51.Location = New System.Drawing.Point(136, 152)
        Me._txtMat_51.MaxLength = 0
        Me._txtMat_51.Name = "_txtMat_51"
        Me._txtMat_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMat_51.Size = New System.Drawing.Size(41, 20)
        Me._txtMat_51.TabIndex = 25
        Me._txtMat_51.Text = ""
        Me._txtMat_51.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMat_41
        '
        Me._txtMat_41.AcceptsReturn = True
        Me._txtMat_41.AutoSize = False
        Me._txtMat_41.BackColor = System.Drawing.SystemColors.Window
        Me._txtMat_41.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMat_41.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMat_41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMat.SetIndex(Me._txtMat_41, CType(41, Short))
        Me._txtMat_41.Location = New System.Drawing.Point(136, 128)
        Me._txtMat_41.MaxLength = 0
        Me._txtMat_41.Name = "_txtMat_41"
        Me._txtMat_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMat_41.Size = New System.Drawing.Size(41, 20)
        Me._txtMat_41.TabIndex = 19
        Me._txtMat_41.Text = ""
        Me._txtMat_41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMat_36
        '
        Me._txtMat_36.AcceptsReturn = True
        Me._txtMat_36.AutoSize = False
        Me._txtMat_36.BackColor = System.Drawing.SystemColors.Window
        Me._txtMat_36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMat_36.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMat_36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMat.SetIndex(Me._txtMat_36, CType(36, Short))
        Me._txtMat_36.Location = New System.Drawing.Point(416, 104)
        Me._txtMat_36.MaxLength = 0
        Me._txtMat_36.Name = "_txtMat_36"
        Me._txtMat_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMat_36.Size = New System.Drawing.Size(41, 20)
        Me._txtMat_36.TabIndex = 18
        Me._txtMat_36.Text = ""
        Me._txtMat_36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMat_26
        '
        Me._txtMat_26.AcceptsReturn = True
        Me._txtMat_26.AutoSize = False
        Me._txtMat_26.BackColor = System.Drawing.SystemColors.Window
        Me._txtMat_26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMat_26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMat_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMat.SetIndex(Me._txtMat_26, CType(26, Short))
        Me._txtMat_26.Location = New System.Drawing.Point(416, 80)
        Me._txtMat_26.MaxLength = 0
        Me._txtMat_26.Name = "_txtMat_26"
        Me._txtMat_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMat_26.Size = New System.Drawing.Size(41, 20)
        Me._txtMat_26.TabIndex = 12
        Me._txtMat_26.Text = ""
        Me._txtMat_26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMat_35
        '
        Me._txtMat_35.AcceptsReturn = True
        Me._txtMat_35.AutoSize = False
        Me._txtMat_35.BackColor = System.Drawing.SystemColors.Window
        Me._txtMat_35.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMat_35.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMat_35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMat.SetIndex(Me._txtMat_35, CType(35, Short))
        Me._txtMat_35.Location = New System.Drawing.Point(360, 104)
        Me._txtMat_35.MaxLength = 0
        Me._txtMat_35.Name = "_txtMat_35"
        Me._txtMat_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMat_35.Size = New System.Drawing.Size(41, 20)
        Me._txtMat_35.TabIndex = 17
        Me._txtMat_35.Text = ""
        Me._txtMat_35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMat_25
        '
        Me._txtMat_25.AcceptsReturn = True
        Me._txtMat_25.AutoSize = False
        Me._txtMat_25.BackColor = System.Drawing.SystemColors.Window
        Me._txtMat_25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMat_25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMat_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMat.SetIndex(Me._txtMat_25, CType(25, Short))
        Me._txtMat_25.Location = New System.Drawing.Point(360, 80)
        Me._txtMat_25.MaxLength = 0
        Me._txtMat_25.Name = "_txtMat_25"
        Me._txtMat_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMat_25.Size = New System.Drawing.Size(41, 20)
        Me._txtMat_25.TabIndex = 11
        Me._txtMat_25.Text = ""
        Me._txtMat_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMat_16
        '
        Me._txtMat_16.AcceptsReturn = True
        Me._txtMat_16.AutoSize = False
        Me._txtMat_16.BackColor = System.Drawing.SystemColors.Window
        Me._txtMat_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMat_16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMat_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMat.SetIndex(Me._txtMat_16, CType(16, Short))
        Me._txtMat_16.Location = New System.Drawing.Point(416, 56)
        Me._txtMat_16.MaxLength = 0
        Me._txtMat_16.Name = "_txtMat_16"
        Me._txtMat_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMat_16.Size = New System.Drawing.Size(41, 20)
        Me._txtMat_16.TabIndex = 6
        Me._txtMat_16.Text = ""
        Me._txtMat_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMat_15
        '
        Me._txtMat_15.AcceptsReturn = True
        Me._txtMat_15.AutoSize = False
        Me._txtMat_15.BackColor = System.Drawing.SystemColors.Window
        Me._txtMat_15.Cursor = System.Windows.Forms.Cursors.IBeam
	End Sub
End Class
