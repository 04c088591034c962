Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Math
Partial Friend Class frmMMMain
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me._optMat_1 = New System.Windows.Forms.RadioButton
        Me._optMat_0 = New System.Windows.Forms.RadioButton
        Me.cmdUpgrd = New System.Windows.Forms.Button
        Me._txtDetRow_5 = New System.Windows.Forms.TextBox
        Me._txtDetRow_4 = New System.Windows.Forms.TextBox
        Me._txtDetRow_3 = New System.Windows.Forms.TextBox
        Me._txtDetRow_2 = New System.Windows.Forms.TextBox
        Me._txtDetRow_1 = New System.Windows.Forms.TextBox
        Me._txtDetRow_6 = New System.Windows.Forms.TextBox
        Me._txtDetCol_5 = New System.Windows.Forms.TextBox
        Me._txtDetCol_4 = New System.Windows.Forms.TextBox
        Me._txtDetCol_3 = New System.Windows.Forms.TextBox
        Me._txtDetCol_2 = New System.Windows.Forms.TextBox
        Me._txtDetCol_1 = New System.Windows.Forms.TextBox
        Me._txtDetCol_6 = New System.Windows.Forms.TextBox
        Me.txtDeterminant = New System.Windows.Forms.TextBox
        Me._txtMinMat_66 = New System.Windows.Forms.TextBox
        Me._txtMinMat_65 = New System.Windows.Forms.TextBox
        Me._txtMinMat_64 = New System.Windows.Forms.TextBox
        Me._txtMinMat_63 = New System.Windows.Forms.TextBox
        Me._txtMinMat_62 = New System.Windows.Forms.TextBox
        Me._txtMinMat_61 = New System.Windows.Forms.TextBox
        Me._txtMinMat_56 = New System.Windows.Forms.TextBox
        Me._txtMinMat_55 = New System.Windows.Forms.TextBox
        Me._txtMinMat_54 = New System.Windows.Forms.TextBox
        Me._txtMinMat_53 = New System.Windows.Forms.TextBox
        Me._txtMinMat_52 = New System.Windows.Forms.TextBox
        Me._txtMinMat_51 = New System.Windows.Forms.TextBox
        Me._txtMinMat_46 = New System.Windows.Forms.TextBox
        Me._txtMinMat_45 = New System.Windows.Forms.TextBox
        Me._txtMinMat_44 = New System.Windows.Forms.TextBox
        Me._txtMinMat_43 = New System.Windows.Forms.TextBox
        Me._txtMinMat_42 = New System.Windows.Forms.TextBox
        Me._txtMinMat_41 = New System.Windows.Forms.TextBox
        Me._txtMinMat_36 = New System.Windows.Forms.TextBox
        Me._txtMinMat_35 = New System.Windows.Forms.TextBox
        Me._txtMinMat_34 = New System.Windows.Forms.TextBox
        Me._txtMinMat_33 = New System.Windows.Forms.TextBox
        Me._txtMinMat_32 = New System.Windows.Forms.TextBox
        Me._txtMinMat_31 = New System.Windows.Forms.TextBox
        Me._txtMinMat_26 = New System.Windows.Forms.TextBox
        Me._txtMinMat_25 = New System.Windows.Forms.TextBox
        Me._txtMinMat_24 = New System.Windows.Forms.TextBox
        Me._txtMinMat_23 = New System.Windows.Forms.TextBox
        Me._txtMinMat_22 = New System.Windows.Forms.TextBox
        Me._txtMinMat_21 = New System.Windows.Forms.TextBox
        Me._txtMinMat_16 = New System.Windows.Forms.TextBox
        Me._txtMinMat_15 = New System.Windows.Forms.TextBox
        Me._txtMinMat_14 = New System.Windows.Forms.TextBox
        Me._txtMinMat_13 = New System.Windows.Forms.TextBox
        Me._txtMinMat_12 = New System.Windows.Forms.TextBox
        Me._txtMinMat_11 = New System.Windows.Forms.TextBox
        Me._txtMat_12 = New System.Windows.Forms.TextBox
        Me._txtIM_44 = New System.Windows.Forms.TextBox
        Me._txtIM_45 = New System.Windows.Forms.TextBox
        Me._txtIM_46 = New System.Windows.Forms.TextBox
        Me._txtIM_54 = New System.Windows.Forms.TextBox
        Me._txtIM_55 = New System.Windows.Forms.TextBox
        Me._txtIM_56 = New System.Windows.Forms.TextBox
        Me._txtIM_64 = New System.Windows.Forms.TextBox
        Me._txtIM_65 = New System.Windows.Forms.TextBox
        Me._txtIM_66 = New System.Windows.Forms.TextBox
        Me._txtIM_41 = New System.Windows.Forms.TextBox
        Me._txtIM_42 = New System.Windows.Forms.TextBox
        Me._txtIM_43 = New System.Windows.Forms.TextBox
        Me._txtIM_51 = New System.Windows.Forms.TextBox
        Me._txtIM_52 = New System.Windows.Forms.TextBox
        Me._txtIM_53 = New System.Windows.Forms.TextBox
        Me._txtIM_61 = New System.Windows.Forms.TextBox
        Me._txtIM_62 = New System.Windows.Forms.TextBox
        Me._txtIM_63 = New System.Windows.Forms.TextBox
        Me._txtIM_14 = New System.Windows.Forms.TextBox
        Me._txtIM_15 = New System.Windows.Forms.TextBox
        Me._txtIM_16 = New System.Windows.Forms.TextBox
        Me._txtIM_24 = New System.Windows.Forms.TextBox
        Me._txtIM_25 = New System.Windows.Forms.TextBox
        Me._txtIM_26 = New System.Windows.Forms.TextBox
        Me._txtIM_34 = New System.Windows.Forms.TextBox
        Me._txtIM_35 = New System.Windows.Forms.TextBox
        Me._txtIM_36 = New System.Windows.Forms.TextBox
        Me._txtY_5 = New System.Windows.Forms.TextBox
        Me._txtY_4 = New System.Windows.Forms.TextBox
        Me._txtY_6 = New System.Windows.Forms.TextBox
        Me._txtSol_5 = New System.Windows.Forms.TextBox
        Me._txtSol_4 = New System.Windows.Forms.TextBox
        Me._txtSol_6 = New System.Windows.Forms.TextBox
        Me._txtMat_66 = New System.Windows.Forms.TextBox
        Me._txtMat_56 = New System.Windows.Forms.TextBox
        Me._txtMat_46 = New System.Windows.Forms.TextBox
        Me._txtMat_65 = New System.Windows.Forms.TextBox
        Me._txtMat_55 = New System.Windows.Forms.TextBox
        Me._txtMat_45 = New System.Windows.Forms.TextBox
        Me._txtMat_64 = New System.Windows.Forms.TextBox
        Me._txtMat_54 = New System.Windows.Forms.TextBox
        Me._txtMat_44 = New System.Windows.Forms.TextBox
        Me._txtMat_63 = New System.Windows.Forms.TextBox
        Me._txtMat_53 = New System.Windows.Forms.TextBox
        Me._txtMat_43 = New System.Windows.Forms.TextBox
        Me._txtMat_62 = New System.Windows.Forms.TextBox
        Me._txtMat_52 = New System.Windows.Forms.TextBox
        Me._txtMat_42 = New System.Windows.Forms.TextBox
        Me._txtMat_61 = New System.Windows.Forms.TextBox
        Me._txtMat_51 = New System.Windows.Forms.TextBox
        Me._txtMat_41 = New System.Windows.Forms.TextBox
        Me._txtMat_36 = New System.Windows.Forms.TextBox
        Me._txtMat_26 = New System.Windows.Forms.TextBox
        Me._txtMat_35 = New System.Windows.Forms.TextBox
        Me._txtMat_25 = New System.Windows.Forms.TextBox
        Me._txtMat_16 = New System.Windows.Forms.TextBox
        Me._txtMat_15 = New System.Windows.Forms.TextBox
        Me._txtMat_34 = New System.Windows.Forms.TextBox
        Me._txtMat_24 = New System.Windows.Forms.TextBox
        Me._txtMat_14 = New System.Windows.Forms.TextBox
        Me.txtMatSize = New System.Windows.Forms.TextBox
        Me.cmdSolve = New System.Windows.Forms.Button
        Me._txtSol_3 = New System.Windows.Forms.TextBox
        Me._txtSol_2 = New System.Windows.Forms.TextBox
        Me._txtSol_1 = New System.Windows.Forms.TextBox
        Me._txtY_3 = New System.Windows.Forms.TextBox
        Me._txtY_2 = New System.Windows.Forms.TextBox
        Me._txtY_1 = New System.Windows.Forms.TextBox
        Me._txtIM_33 = New System.Windows.Forms.TextBox
        Me._txtIM_32 = New System.Windows.Forms.TextBox
        Me._txtIM_31 = New System.Windows.Forms.TextBox
        Me._txtIM_23 = New System.Windows.Forms.TextBox
        Me._txtIM_22 = New System.Windows.Forms.TextBox
        Me._txtIM_21 = New System.Windows.Forms.TextBox
        Me._txtIM_13 = New System.Windows.Forms.TextBox
        Me._txtIM_12 = New System.Windows.Forms.TextBox
        Me._txtIM_11 = New System.Windows.Forms.TextBox
        Me._txtMat_33 = New System.Windows.Forms.TextBox
        Me._txtMat_32 = New System.Windows.Forms.TextBox
        Me._txtMat_31 = New System.Windows.Forms.TextBox
        Me._txtMat_23 = New System.Windows.Forms.TextBox
        Me._txtMat_22 = New System.Windows.Forms.TextBox
        Me._txtMat_21 = New System.Windows.Forms.TextBox
        Me._txtMat_13 = New System.Windows.Forms.TextBox
        Me._txtMat_11 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Line14 = New System.Windows.Forms.Label
        Me.Line13 = New System.Windows.Forms.Label
        Me.Line12 = New System.Windows.Forms.Label
        Me.Line11 = New System.Windows.Forms.Label
        Me.Line10 = New System.Windows.Forms.Label
        Me.Line9 = New System.Windows.Forms.Label
        Me.Line8 = New System.Windows.Forms.Label
        Me.Line7 = New System.Windows.Forms.Label
        Me.Line6 = New System.Windows.Forms.Label
        Me.Line5 = New System.Windows.Forms.Label
        Me.Line4 = New System.Windows.Forms.Label
        Me.Line3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Line2 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.optMat = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.txtDetCol = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtDetRow = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtIM = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtMat = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtMinMat = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtSol = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtY = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        CType(Me.optMat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDetCol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDetRow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinMat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtY, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_optMat_1
        '
        Me._optMat_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._optMat_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optMat_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optMat_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMat.SetIndex(Me._optMat_1, CType(1, Short))
        Me._optMat_1.Location = New System.Drawing.Point(216, 312)
        Me._optMat_1.Name = "_optMat_1"
        Me._optMat_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optMat_1.Size = New System.Drawing.Size(57, 17)
        Me._optMat_1.TabIndex = 145
        Me._optMat_1.TabStop = True
        Me._optMat_1.Text = "Minors"
        '
        '_optMat_0
        '
        Me._optMat_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._optMat_0.Checked = True
        Me._optMat_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._optMat_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optMat_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMat.SetIndex(Me._optMat_0, CType(0, Short))
        Me._optMat_0.Location = New System.Drawing.Point(216, 296)
        Me._optMat_0.Name = "_optMat_0"
        Me._optMat_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optMat_0.Size = New System.Drawing.Size(88, 17)
        Me._optMat_0.TabIndex = 144
        Me._optMat_0.TabStop = True
        Me._optMat_0.Text = "Determinants"
        '
        'cmdUpgrd
        '
        Me.cmdUpgrd.BackColor = System.Drawing.SystemColors.Control
        Me.cmdUpgrd.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdUpgrd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpgrd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdUpgrd.Location = New System.Drawing.Point(680, 72)
        Me.cmdUpgrd.Name = "cmdUpgrd"
        Me.cmdUpgrd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdUpgrd.Size = New System.Drawing.Size(73, 33)
        Me.cmdUpgrd.TabIndex = 142
        Me.cmdUpgrd.Text = "Upgrade"
        '
        '_txtDetRow_5
        '
        Me._txtDetRow_5.AcceptsReturn = True
        Me._txtDetRow_5.AutoSize = False
        Me._txtDetRow_5.BackColor = System.Drawing.SystemColors.Window
        Me._txtDetRow_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDetRow_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDetRow_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDetRow.SetIndex(Me._txtDetRow_5, CType(5, Short))
        Me._txtDetRow_5.Location = New System.Drawing.Point(328, 432)
        Me._txtDetRow_5.MaxLength = 0
        Me._txtDetRow_5.Name = "_txtDetRow_5"
        Me._txtDetRow_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDetRow_5.Size = New System.Drawing.Size(33, 20)
        Me._txtDetRow_5.TabIndex = 138
        Me._txtDetRow_5.Text = ""
        Me._txtDetRow_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtDetRow_5.Visible = False
        '
        '_txtDetRow_4
        '
        Me._txtDetRow_4.AcceptsReturn = True
        Me._txtDetRow_4.AutoSize = False
        Me._txtDetRow_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtDetRow_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDetRow_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDetRow_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDetRow.SetIndex(Me._txtDetRow_4, CType(4, Short))
        Me._txtDetRow_4.Location = New System.Drawing.Point(328, 408)
        Me._txtDetRow_4.MaxLength = 0
        Me._txtDetRow_4.Name = "_txtDetRow_4"
        Me._txtDetRow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDetRow_4.Size = New System.Drawing.Size(33, 20)
        Me._txtDetRow_4.TabIndex = 137
        Me._txtDetRow_4.Text = ""
        Me._txtDetRow_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtDetRow_4.Visible = False
        '
        '_txtDetRow_3
        '
        Me._txtDetRow_3.AcceptsReturn = True
        Me._txtDetRow_3.AutoSize = False
        Me._txtDetRow_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtDetRow_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDetRow_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDetRow_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDetRow.SetIndex(Me._txtDetRow_3, CType(3, Short))
        Me._txtDetRow_3.Location = New System.Drawing.Point(328, 384)
        Me._txtDetRow_3.MaxLength = 0
        Me._txtDetRow_3.Name = "_txtDetRow_3"
        Me._txtDetRow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDetRow_3.Size = New System.Drawing.Size(33, 20)
        Me._txtDetRow_3.TabIndex = 136
        Me._txtDetRow_3.Text = ""
        Me._txtDetRow_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtDetRow_3.Visible = False
        '
        '_txtDetRow_2
        '
        Me._txtDetRow_2.AcceptsReturn = True
        Me._txtDetRow_2.AutoSize = False
        Me._txtDetRow_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtDetRow_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDetRow_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDetRow_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDetRow.SetIndex(Me._txtDetRow_2, CType(2, Short))
        Me._txtDetRow_2.Location = New System.Drawing.Point(328, 360)
        Me._txtDetRow_2.MaxLength = 0
        Me._txtDetRow_2.Name = "_txtDetRow_2"
        Me._txtDetRow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDetRow_2.Size = New System.Drawing.Size(33, 20)
        Me._txtDetRow_2.TabIndex = 135
        Me._txtDetRow_2.Text = ""
        Me._txtDetRow_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtDetRow_2.Visible = False
        '
        '_txtDetRow_1
        '
        Me._txtDetRow_1.AcceptsReturn = True
        Me._txtDetRow_1.AutoSize = False
        Me._txtDetRow_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtDetRow_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDetRow_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDetRow_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDetRow.SetIndex(Me._txtDetRow_1, CType(1, Short))
        Me._txtDetRow_1.Location = New System.Drawing.Point(328, 336)
        Me._txtDetRow_1.MaxLength = 0
        Me._txtDetRow_1.Name = "_txtDetRow_1"
        Me._txtDetRow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDetRow_1.Size = New System.Drawing.Size(33, 20)
        Me._txtDetRow_1.TabIndex = 134
        Me._txtDetRow_1.Text = ""
        Me._txtDetRow_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtDetRow_1.Visible = False
        '
        '_txtDetRow_6
        '
        Me._txtDetRow_6.AcceptsReturn = True
        Me._txtDetRow_6.AutoSize = False
        Me._txtDetRow_6.BackColor = System.Drawing.SystemColors.Window
        Me._txtDetRow_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDetRow_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDetRow_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDetRow.SetIndex(Me._txtDetRow_6, CType(6, Short))
        Me._txtDetRow_6.Location = New System.Drawing.Point(328, 456)
        Me._txtDetRow_6.MaxLength = 0
        Me._txtDetRow_6.Name = "_txtDetRow_6"
        Me._txtDetRow_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDetRow_6.Size = New System.Drawing.Size(33, 20)
        Me._txtDetRow_6.TabIndex = 133
        Me._txtDetRow_6.Text = ""
        Me._txtDetRow_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtDetRow_6.Visible = False
        '
        '_txtDetCol_5
        '
        Me._txtDetCol_5.AcceptsReturn = True
        Me._txtDetCol_5.AutoSize = False
        Me._txtDetCol_5.BackColor = System.Drawing.SystemColors.Window
        Me._txtDetCol_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDetCol_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDetCol_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDetCol.SetIndex(Me._txtDetCol_5, CType(5, Short))
        Me._txtDetCol_5.Location = New System.Drawing.Point(224, 488)
        Me._txtDetCol_5.MaxLength = 0
        Me._txtDetCol_5.Name = "_txtDetCol_5"
        Me._txtDetCol_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDetCol_5.Size = New System.Drawing.Size(41, 20)
        Me._txtDetCol_5.TabIndex = 132
        Me._txtDetCol_5.Text = ""
        Me._txtDetCol_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtDetCol_5.Visible = False
        '
        '_txtDetCol_4
        '
        Me._txtDetCol_4.AcceptsReturn = True
        Me._txtDetCol_4.AutoSize = False
        Me._txtDetCol_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtDetCol_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDetCol_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDetCol_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDetCol.SetIndex(Me._txtDetCol_4, CType(4, Short))
        Me._txtDetCol_4.Location = New System.Drawing.Point(176, 488)
        Me._txtDetCol_4.MaxLength = 0
        Me._txtDetCol_4.Name = "_txtDetCol_4"
        Me._txtDetCol_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDetCol_4.Size = New System.Drawing.Size(41, 20)
        Me._txtDetCol_4.TabIndex = 131
        Me._txtDetCol_4.Text = ""
        Me._txtDetCol_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtDetCol_4.Visible = False
        '
        '_txtDetCol_3
        '
        Me._txtDetCol_3.AcceptsReturn = True
        Me._txtDetCol_3.AutoSize = False
        Me._txtDetCol_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtDetCol_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDetCol_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDetCol_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDetCol.SetIndex(Me._txtDetCol_3, CType(3, Short))
        Me._txtDetCol_3.Location = New System.Drawing.Point(128, 488)
        Me._txtDetCol_3.MaxLength = 0
        Me._txtDetCol_3.Name = "_txtDetCol_3"
        Me._txtDetCol_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDetCol_3.Size = New System.Drawing.Size(41, 20)
        Me._txtDetCol_3.TabIndex = 130
        Me._txtDetCol_3.Text = ""
        Me._txtDetCol_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtDetCol_3.Visible = False
        '
        '_txtDetCol_2
        '
        Me._txtDetCol_2.AcceptsReturn = True
        Me._txtDetCol_2.AutoSize = False
        Me._txtDetCol_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtDetCol_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDetCol_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDetCol_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDetCol.SetIndex(Me._txtDetCol_2, CType(2, Short))
        Me._txtDetCol_2.Location = New System.Drawing.Point(80, 488)
        Me._txtDetCol_2.MaxLength = 0
        Me._txtDetCol_2.Name = "_txtDetCol_2"
        Me._txtDetCol_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDetCol_2.Size = New System.Drawing.Size(41, 20)
        Me._txtDetCol_2.TabIndex = 129
        Me._txtDetCol_2.Text = ""
        Me._txtDetCol_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtDetCol_2.Visible = False
        '
        '_txtDetCol_1
        '
        Me._txtDetCol_1.AcceptsReturn = True
        Me._txtDetCol_1.AutoSize = False
        Me._txtDetCol_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtDetCol_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDetCol_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDetCol_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDetCol.SetIndex(Me._txtDetCol_1, CType(1, Short))
        Me._txtDetCol_1.Location = New System.Drawing.Point(32, 488)
        Me._txtDetCol_1.MaxLength = 0
        Me._txtDetCol_1.Name = "_txtDetCol_1"
        Me._txtDetCol_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDetCol_1.Size = New System.Drawing.Size(41, 20)
        Me._txtDetCol_1.TabIndex = 128
        Me._txtDetCol_1.Text = ""
        Me._txtDetCol_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtDetCol_1.Visible = False
        '
        '_txtDetCol_6
        '
        Me._txtDetCol_6.AcceptsReturn = True
        Me._txtDetCol_6.AutoSize = False
        Me._txtDetCol_6.BackColor = System.Drawing.SystemColors.Window
        Me._txtDetCol_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDetCol_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDetCol_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDetCol.SetIndex(Me._txtDetCol_6, CType(6, Short))
        Me._txtDetCol_6.Location = New System.Drawing.Point(272, 488)
        Me._txtDetCol_6.MaxLength = 0
        Me._txtDetCol_6.Name = "_txtDetCol_6"
        Me._txtDetCol_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDetCol_6.Size = New System.Drawing.Size(41, 20)
        Me._txtDetCol_6.TabIndex = 127
        Me._txtDetCol_6.Text = ""
        Me._txtDetCol_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtDetCol_6.Visible = False
        '
        'txtDeterminant
        '
        Me.txtDeterminant.AcceptsReturn = True
        Me.txtDeterminant.AutoSize = False
        Me.txtDeterminant.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDeterminant.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDeterminant.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDeterminant.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDeterminant.Location = New System.Drawing.Point(600, 216)
        Me.txtDeterminant.MaxLength = 0
        Me.txtDeterminant.Name = "txtDeterminant"
        Me.txtDeterminant.ReadOnly = True
        Me.txtDeterminant.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDeterminant.Size = New System.Drawing.Size(57, 20)
        Me.txtDeterminant.TabIndex = 125
        Me.txtDeterminant.Text = ""
        Me.txtDeterminant.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMinMat_66
        '
        Me._txtMinMat_66.AcceptsReturn = True
        Me._txtMinMat_66.AutoSize = False
        Me._txtMinMat_66.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._txtMinMat_66.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMinMat_66.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMinMat_66.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMinMat.SetIndex(Me._txtMinMat_66, CType(66, Short))
        Me._txtMinMat_66.Location = New System.Drawing.Point(272, 456)
        Me._txtMinMat_66.MaxLength = 0
        Me._txtMinMat_66.Name = "_txtMinMat_66"
        Me._txtMinMat_66.ReadOnly = True
        Me._txtMinMat_66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMinMat_66.Size = New System.Drawing.Size(41, 20)
        Me._txtMinMat_66.TabIndex = 124
        Me._txtMinMat_66.Text = ""
        Me._txtMinMat_66.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMinMat_65
        '
        Me._txtMinMat_65.AcceptsReturn = True
        Me._txtMinMat_65.AutoSize = False
        Me._txtMinMat_65.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._txtMinMat_65.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMinMat_65.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMinMat_65.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMinMat.SetIndex(Me._txtMinMat_65, CType(65, Short))
        Me._txtMinMat_65.Location = New System.Drawing.Point(224, 456)
        Me._txtMinMat_65.MaxLength = 0
        Me._txtMinMat_65.Name = "_txtMinMat_65"
        Me._txtMinMat_65.ReadOnly = True
        Me._txtMinMat_65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMinMat_65.Size = New System.Drawing.Size(41, 20)
        Me._txtMinMat_65.TabIndex = 123
        Me._txtMinMat_65.Text = ""
        Me._txtMinMat_65.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMinMat_64
        '
        Me._txtMinMat_64.AcceptsReturn = True
        Me._txtMinMat_64.AutoSize = False
        Me._txtMinMat_64.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._txtMinMat_64.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMinMat_64.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMinMat_64.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMinMat.SetIndex(Me._txtMinMat_64, CType(64, Short))
        Me._txtMinMat_64.Location = New System.Drawing.Point(176, 456)
        Me._txtMinMat_64.MaxLength = 0
        Me._txtMinMat_64.Name = "_txtMinMat_64"
        Me._txtMinMat_64.ReadOnly = True
        Me._txtMinMat_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMinMat_64.Size = New System.Drawing.Size(41, 20)
        Me._txtMinMat_64.TabIndex = 122
        Me._txtMinMat_64.Text = ""
        Me._txtMinMat_64.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMinMat_63
        '
        Me._txtMinMat_63.AcceptsReturn = True
        Me._txtMinMat_63.AutoSize = False
        Me._txtMinMat_63.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._txtMinMat_63.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMinMat_63.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMinMat_63.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMinMat.SetIndex(Me._txtMinMat_63, CType(63, Short))
        Me._txtMinMat_63.Location = New System.Drawing.Point(128, 456)
        Me._txtMinMat_63.MaxLength = 0
        Me._txtMinMat_63.Name = "_txtMinMat_63"
        Me._txtMinMat_63.ReadOnly = True
        Me._txtMinMat_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMinMat_63.Size = New System.Drawing.Size(41, 20)
        Me._txtMinMat_63.TabIndex = 121
        Me._txtMinMat_63.Text = ""
        Me._txtMinMat_63.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMinMat_62
        '
        Me._txtMinMat_62.AcceptsReturn = True
        Me._txtMinMat_62.AutoSize = False
        Me._txtMinMat_62.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._txtMinMat_62.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMinMat_62.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMinMat_62.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMinMat.SetIndex(Me._txtMinMat_62, CType(62, Short))
        Me._txtMinMat_62.Location = New System.Drawing.Point(80, 456)
        Me._txtMinMat_62.MaxLength = 0
        Me._txtMinMat_62.Name = "_txtMinMat_62"
        Me._txtMinMat_62.ReadOnly = True
        Me._txtMinMat_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMinMat_62.Size = New System.Drawing.Size(41, 20)
        Me._txtMinMat_62.TabIndex = 120
        Me._txtMinMat_62.Text = ""
        Me._txtMinMat_62.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMinMat_61
        '
        Me._txtMinMat_61.AcceptsReturn = True
        Me._txtMinMat_61.AutoSize = False
        Me._txtMinMat_61.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._txtMinMat_61.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMinMat_61.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMinMat_61.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMinMat.SetIndex(Me._txtMinMat_61, CType(61, Short))
        Me._txtMinMat_61.Location = New System.Drawing.Point(32, 456)
        Me._txtMinMat_61.MaxLength = 0
        Me._txtMinMat_61.Name = "_txtMinMat_61"
        Me._txtMinMat_61.ReadOnly = True
        Me._txtMinMat_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMinMat_61.Size = New System.Drawing.Size(41, 20)
        Me._txtMinMat_61.TabIndex = 119
        Me._txtMinMat_61.Text = ""
        Me._txtMinMat_61.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMinMat_56
        '
        Me._txtMinMat_56.AcceptsReturn = True
        Me._txtMinMat_56.AutoSize = False
        Me._txtMinMat_56.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._txtMinMat_56.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMinMat_56.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMinMat_56.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMinMat.SetIndex(Me._txtMinMat_56, CType(56, Short))
        Me._txtMinMat_56.Location = New System.Drawing.Point(272, 432)
        Me._txtMinMat_56.MaxLength = 0
        Me._txtMinMat_56.Name = "_txtMinMat_56"
        Me._txtMinMat_56.ReadOnly = True
        Me._txtMinMat_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMinMat_56.Size = New System.Drawing.Size(41, 20)
        Me._txtMinMat_56.TabIndex = 118
        Me._txtMinMat_56.Text = ""
        Me._txtMinMat_56.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMinMat_55
        '
        Me._txtMinMat_55.AcceptsReturn = True
        Me._txtMinMat_55.AutoSize = False
        Me._txtMinMat_55.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._txtMinMat_55.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMinMat_55.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMinMat_55.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMinMat.SetIndex(Me._txtMinMat_55, CType(55, Short))
        Me._txtMinMat_55.Location = New System.Drawing.Point(224, 432)
        Me._txtMinMat_55.MaxLength = 0
        Me._txtMinMat_55.Name = "_txtMinMat_55"
        Me._txtMinMat_55.ReadOnly = True
        Me._txtMinMat_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMinMat_55.Size = New System.Drawing.Size(41, 20)
        Me._txtMinMat_55.TabIndex = 117
        Me._txtMinMat_55.Text = ""
        Me._txtMinMat_55.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMinMat_54
        '
        Me._txtMinMat_54.AcceptsReturn = True
        Me._txtMinMat_54.AutoSize = False
        Me._txtMinMat_54.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._txtMinMat_54.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMinMat_54.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMinMat_54.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMinMat.SetIndex(Me._txtMinMat_54, CType(54, Short))
        Me._txtMinMat_54.Location = New System.Drawing.Point(176, 432)
        Me._txtMinMat_54.MaxLength = 0
        Me._txtMinMat_54.Name = "_txtMinMat_54"
        Me._txtMinMat_54.ReadOnly = True
        Me._txtMinMat_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMinMat_54.Size = New System.Drawing.Size(41, 20)
        Me._txtMinMat_54.TabIndex = 116
        Me._txtMinMat_54.Text = ""
        Me._txtMinMat_54.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMinMat_53
        '
        Me._txtMinMat_53.AcceptsReturn = True
        Me._txtMinMat_53.AutoSize = False
        Me._txtMinMat_53.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._txtMinMat_53.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMinMat_53.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMinMat_53.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMinMat.SetIndex(Me._txtMinMat_53, CType(53, Short))
        Me._txtMinMat_53.Location = New System.Drawing.Point(128, 432)
        Me._txtMinMat_53.MaxLength = 0
        Me._txtMinMat_53.Name = "_txtMinMat_53"
        Me._txtMinMat_53.ReadOnly = True
        Me._txtMinMat_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMinMat_53.Size = New System.Drawing.Size(41, 20)
        Me._txtMinMat_53.TabIndex = 115
        Me._txtMinMat_53.Text = ""
        Me._txtMinMat_53.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMinMat_52
        '
        Me._txtMinMat_52.AcceptsReturn = True
        Me._txtMinMat_52.AutoSize = False
        Me._txtMinMat_52.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._txtMinMat_52.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMinMat_52.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMinMat_52.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMinMat.SetIndex(Me._txtMinMat_52, CType(52, Short))
        Me._txtMinMat_52.Location = New System.Drawing.Point(80, 432)
        Me._txtMinMat_52.MaxLength = 0
        Me._txtMinMat_52.Name = "_txtMinMat_52"
        Me._txtMinMat_52.ReadOnly = True
        Me._txtMinMat_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMinMat_52.Size = New System.Drawing.Size(41, 20)
        Me._txtMinMat_52.TabIndex = 114
        Me._txtMinMat_52.Text = ""
        Me._txtMinMat_52.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMinMat_51
        '
        Me._txtMinMat_51.AcceptsReturn = True
        Me._txtMinMat_51.AutoSize = False
        Me._txtMinMat_51.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._txtMinMat_51.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMinMat_51.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMinMat_51.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMinMat.SetIndex(Me._txtMinMat_51, CType(51, Short))
        Me._txtMinMat_51.Location = New System.Drawing.Point(32, 432)
        Me._txtMinMat_51.MaxLength = 0
        Me._txtMinMat_51.Name = "_txtMinMat_51"
        Me._txtMinMat_51.ReadOnly = True
        Me._txtMinMat_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMinMat_51.Size = New System.Drawing.Size(41, 20)
        Me._txtMinMat_51.TabIndex = 113
        Me._txtMinMat_51.Text = ""
        Me._txtMinMat_51.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMinMat_46
        '
        Me._txtMinMat_46.AcceptsReturn = True
        Me._txtMinMat_46.AutoSize = False
        Me._txtMinMat_46.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._txtMinMat_46.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMinMat_46.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMinMat_46.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMinMat.SetIndex(Me._txtMinMat_46, CType(46, Short))
        Me._txtMinMat_46.Location = New System.Drawing.Point(272, 408)
        Me._txtMinMat_46.MaxLength = 0
        Me._txtMinMat_46.Name = "_txtMinMat_46"
        Me._txtMinMat_46.ReadOnly = True
        Me._txtMinMat_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMinMat_46.Size = New System.Drawing.Size(41, 20)
        Me._txtMinMat_46.TabIndex = 112
        Me._txtMinMat_46.Text = ""
        Me._txtMinMat_46.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMinMat_45
        '
        Me._txtMinMat_45.AcceptsReturn = True
        Me._txtMinMat_45.AutoSize = False
        Me._txtMinMat_45.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._txtMinMat_45.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMinMat_45.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMinMat_45.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMinMat.SetIndex(Me._txtMinMat_45, CType(45, Short))
        Me._txtMinMat_45.Location = New System.Drawing.Point(224, 408)
        Me._txtMinMat_45.MaxLength = 0
        Me._txtMinMat_45.Name = "_txtMinMat_45"
        Me._txtMinMat_45.ReadOnly = True
        Me._txtMinMat_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMinMat_45.Size = New System.Drawing.Size(41, 20)
        Me._txtMinMat_45.TabIndex = 111
        Me._txtMinMat_45.Text = ""
        Me._txtMinMat_45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMinMat_44
        '
        Me._txtMinMat_44.AcceptsReturn = True
        Me._txtMinMat_44.AutoSize = False
        Me._txtMinMat_44.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._txtMinMat_44.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMinMat_44.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMinMat_44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMinMat.SetIndex(Me._txtMinMat_44, CType(44, Short))
        Me._txtMinMat_44.Location = New System.Drawing.Point(176, 408)
        Me._txtMinMat_44.MaxLength = 0
        Me._txtMinMat_44.Name = "_txtMinMat_44"
        Me._txtMinMat_44.ReadOnly = True
        Me._txtMinMat_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMinMat_44.Size = New System.Drawing.Size(41, 20)
        Me._txtMinMat_44.TabIndex = 110
        Me._txtMinMat_44.Text = ""
        Me._txtMinMat_44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMinMat_43
        '
        Me._txtMinMat_43.AcceptsReturn = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
#End Region
End Class
