Partial Friend Class frmVectorMath
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmVectorMath))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._txtCoord_2 = New System.Windows.Forms.TextBox
        Me.cmdUpgrd = New System.Windows.Forms.Button
        Me.cmdInfo = New System.Windows.Forms.Button
        Me._txtMath_19 = New System.Windows.Forms.TextBox
        Me._txtMath_18 = New System.Windows.Forms.TextBox
        Me._txtMath_15 = New System.Windows.Forms.TextBox
        Me._txtMath_16 = New System.Windows.Forms.TextBox
        Me._txtMath_17 = New System.Windows.Forms.TextBox
        Me._txtMath_12 = New System.Windows.Forms.TextBox
        Me._txtMath_13 = New System.Windows.Forms.TextBox
        Me._txtMath_14 = New System.Windows.Forms.TextBox
        Me._txtMath_6 = New System.Windows.Forms.TextBox
        Me._txtMath_7 = New System.Windows.Forms.TextBox
        Me._txtMath_8 = New System.Windows.Forms.TextBox
        Me._txtMath_3 = New System.Windows.Forms.TextBox
        Me._txtMath_4 = New System.Windows.Forms.TextBox
        Me._txtMath_5 = New System.Windows.Forms.TextBox
        Me._txtMath_9 = New System.Windows.Forms.TextBox
        Me._txtMath_10 = New System.Windows.Forms.TextBox
        Me._txtMath_11 = New System.Windows.Forms.TextBox
        Me._txtMath_0 = New System.Windows.Forms.TextBox
        Me._txtMath_1 = New System.Windows.Forms.TextBox
        Me._txtMath_2 = New System.Windows.Forms.TextBox
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me._optAng_2 = New System.Windows.Forms.RadioButton
        Me._optAng_1 = New System.Windows.Forms.RadioButton
        Me._optAng_0 = New System.Windows.Forms.RadioButton
        Me._optDimension_1 = New System.Windows.Forms.RadioButton
        Me._optDimension_0 = New System.Windows.Forms.RadioButton
        Me._txtCoord_17 = New System.Windows.Forms.TextBox
        Me._txtCoord_16 = New System.Windows.Forms.TextBox
        Me._txtCoord_15 = New System.Windows.Forms.TextBox
        Me._txtCoord_14 = New System.Windows.Forms.TextBox
        Me._txtCoord_13 = New System.Windows.Forms.TextBox
        Me._txtCoord_12 = New System.Windows.Forms.TextBox
        Me._txtCoord_11 = New System.Windows.Forms.TextBox
        Me._txtCoord_10 = New System.Windows.Forms.TextBox
        Me._txtCoord_9 = New System.Windows.Forms.TextBox
        Me._txtCoord_8 = New System.Windows.Forms.TextBox
        Me._txtCoord_7 = New System.Windows.Forms.TextBox
        Me._txtCoord_6 = New System.Windows.Forms.TextBox
        Me._txtCoord_5 = New System.Windows.Forms.TextBox
        Me._txtCoord_4 = New System.Windows.Forms.TextBox
        Me._txtCoord_3 = New System.Windows.Forms.TextBox
        Me._txtCoord_1 = New System.Windows.Forms.TextBox
        Me._txtCoord_0 = New System.Windows.Forms.TextBox
        Me._lblMath_16 = New System.Windows.Forms.Label
        Me._lblMath_13 = New System.Windows.Forms.Label
        Me._lblMath_4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me._lblMath_17 = New System.Windows.Forms.Label
        Me._lblMath_7 = New System.Windows.Forms.Label
        Me._lblMath_15 = New System.Windows.Forms.Label
        Me._lblMath_12 = New System.Windows.Forms.Label
        Me._lblMath_14 = New System.Windows.Forms.Label
        Me._lblMath_6 = New System.Windows.Forms.Label
        Me._lblMath_8 = New System.Windows.Forms.Label
        Me._lblMath_3 = New System.Windows.Forms.Label
        Me._lblMath_5 = New System.Windows.Forms.Label
        Me._lblMath_9 = New System.Windows.Forms.Label
        Me._lblMath_10 = New System.Windows.Forms.Label
        Me._lblMath_11 = New System.Windows.Forms.Label
        Me._lblMath_0 = New System.Windows.Forms.Label
        Me._lblMath_1 = New System.Windows.Forms.Label
        Me._lblMath_2 = New System.Windows.Forms.Label
        Me.Line9 = New System.Windows.Forms.Label
        Me.Line8 = New System.Windows.Forms.Label
        Me._Line7_6 = New System.Windows.Forms.Label
        Me._Line6_6 = New System.Windows.Forms.Label
        Me._lblVM_7 = New System.Windows.Forms.Label
        Me._Line7_5 = New System.Windows.Forms.Label
        Me._Line6_5 = New System.Windows.Forms.Label
        Me._lblVM_6 = New System.Windows.Forms.Label
        Me._lblVMOp_2 = New System.Windows.Forms.Label
        Me._Line7_4 = New System.Windows.Forms.Label
        Me._Line6_4 = New System.Windows.Forms.Label
        Me._lblVM_5 = New System.Windows.Forms.Label
        Me._Line7_3 = New System.Windows.Forms.Label
        Me._Line6_3 = New System.Windows.Forms.Label
        Me._lblVM_4 = New System.Windows.Forms.Label
        Me._lblVMOp_1 = New System.Windows.Forms.Label
        Me._Line7_2 = New System.Windows.Forms.Label
        Me._Line6_2 = New System.Windows.Forms.Label
        Me._lblVM_3 = New System.Windows.Forms.Label
        Me._Line7_1 = New System.Windows.Forms.Label
        Me._Line6_1 = New System.Windows.Forms.Label
        Me._lblVM_2 = New System.Windows.Forms.Label
        Me._lblVMOp_0 = New System.Windows.Forms.Label
        Me._Line7_13 = New System.Windows.Forms.Label
        Me._Line6_13 = New System.Windows.Forms.Label
        Me._lblVM_1 = New System.Windows.Forms.Label
        Me._Line7_0 = New System.Windows.Forms.Label
        Me._Line6_0 = New System.Windows.Forms.Label
        Me._lblVM_0 = New System.Windows.Forms.Label
        Me.Line5 = New System.Windows.Forms.Label
        Me.Line4 = New System.Windows.Forms.Label
        Me.Line3 = New System.Windows.Forms.Label
        Me.Line2 = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me._lblCoord_17 = New System.Windows.Forms.Label
        Me._lblCoord_16 = New System.Windows.Forms.Label
        Me._lblCoord_15 = New System.Windows.Forms.Label
        Me._lblCoord_14 = New System.Windows.Forms.Label
        Me._lblCoord_13 = New System.Windows.Forms.Label
        Me._lblCoord_12 = New System.Windows.Forms.Label
        Me._lblCoord_11 = New System.Windows.Forms.Label
        Me._lblCoord_10 = New System.Windows.Forms.Label
        Me._lblCoord_9 = New System.Windows.Forms.Label
        Me._lblVect_1 = New System.Windows.Forms.Label
        Me._lblCoord_8 = New System.Windows.Forms.Label
        Me._lblCoord_7 = New System.Windows.Forms.Label
        Me._lblCoord_6 = New System.Windows.Forms.Label
        Me._lblCoord_5 = New System.Windows.Forms.Label
        Me._lblCoord_4 = New System.Windows.Forms.Label
        Me._lblCoord_3 = New System.Windows.Forms.Label
        Me._lblCoord_2 = New System.Windows.Forms.Label
        Me._lblCoord_1 = New System.Windows.Forms.Label
        Me._lblCrdType_2 = New System.Windows.Forms.Label
        Me._lblCrdType_1 = New System.Windows.Forms.Label
        Me._lblCrdType_0 = New System.Windows.Forms.Label
        Me._lblCoord_0 = New System.Windows.Forms.Label
        Me._lblVect_0 = New System.Windows.Forms.Label
        Me.Line6 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Line7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblCoord = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblCrdType = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblMath = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblVM = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblVMOp = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblVect = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.optAng = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.optDimension = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.txtCoord = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtMath = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Frame1.SuspendLayout()
        CType(Me.Line6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCoord, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCrdType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMath, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVMOp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optAng, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optDimension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoord, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMath, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_txtCoord_2
        '
        Me._txtCoord_2.AcceptsReturn = True
        Me._txtCoord_2.AutoSize = False
        Me._txtCoord_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtCoord_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCoord_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCoord_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCoord.SetIndex(Me._txtCoord_2, CType(2, Short))
        Me._txtCoord_2.Location = New System.Drawing.Point(208, 136)
        Me._txtCoord_2.MaxLength = 0
        Me._txtCoord_2.Name = "_txtCoord_2"
        Me._txtCoord_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCoord_2.Size = New System.Drawing.Size(54, 20)
        Me._txtCoord_2.TabIndex = 8
        Me._txtCoord_2.Text = ""
        Me._txtCoord_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtCoord_2.Visible = False
        '
        'cmdUpgrd
        '
        Me.cmdUpgrd.BackColor = System.Drawing.SystemColors.Control
        Me.cmdUpgrd.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdUpgrd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpgrd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdUpgrd.Location = New System.Drawing.Point(616, 12)
        Me.cmdUpgrd.Name = "cmdUpgrd"
        Me.cmdUpgrd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdUpgrd.Size = New System.Drawing.Size(57, 25)
        Me.cmdUpgrd.TabIndex = 0
        Me.cmdUpgrd.Text = "Upgrade"
        '
        'cmdInfo
        '
        Me.cmdInfo.BackColor = System.Drawing.SystemColors.Control
        Me.cmdInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdInfo.Font = New System.Drawing.Font("Courier New", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdInfo.Location = New System.Drawing.Point(692, 12)
        Me.cmdInfo.Name = "cmdInfo"
        Me.cmdInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdInfo.Size = New System.Drawing.Size(65, 25)
        Me.cmdInfo.TabIndex = 1
        Me.cmdInfo.Text = "Info"
        '
        '_txtMath_19
        '
        Me._txtMath_19.AcceptsReturn = True
        Me._txtMath_19.AutoSize = False
        Me._txtMath_19.BackColor = System.Drawing.SystemColors.Window
        Me._txtMath_19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMath_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMath_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMath.SetIndex(Me._txtMath_19, CType(19, Short))
        Me._txtMath_19.Location = New System.Drawing.Point(124, 456)
        Me._txtMath_19.MaxLength = 0
        Me._txtMath_19.Name = "_txtMath_19"
        Me._txtMath_19.ReadOnly = True
        Me._txtMath_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMath_19.Size = New System.Drawing.Size(60, 20)
        Me._txtMath_19.TabIndex = 34
        Me._txtMath_19.Text = ""
        Me._txtMath_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMath_18
        '
        Me._txtMath_18.AcceptsReturn = True
        Me._txtMath_18.AutoSize = False
        Me._txtMath_18.BackColor = System.Drawing.SystemColors.Window
        Me._txtMath_18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMath_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMath_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMath.SetIndex(Me._txtMath_18, CType(18, Short))
        Me._txtMath_18.Location = New System.Drawing.Point(124, 404)
        Me._txtMath_18.MaxLength = 0
        Me._txtMath_18.Name = "_txtMath_18"
        Me._txtMath_18.ReadOnly = True
        Me._txtMath_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMath_18.Size = New System.Drawing.Size(60, 20)
        Me._txtMath_18.TabIndex = 33
        Me._txtMath_18.Text = ""
        Me._txtMath_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMath_15
        '
        Me._txtMath_15.AcceptsReturn = True
        Me._txtMath_15.AutoSize = False
        Me._txtMath_15.BackColor = System.Drawing.SystemColors.Window
        Me._txtMath_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMath_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMath_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMath.SetIndex(Me._txtMath_15, CType(15, Short))
        Me._txtMath_15.Location = New System.Drawing.Point(588, 528)
        Me._txtMath_15.MaxLength = 0
        Me._txtMath_15.Name = "_txtMath_15"
        Me._txtMath_15.ReadOnly = True
        Me._txtMath_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMath_15.Size = New System.Drawing.Size(54, 20)
        Me._txtMath_15.TabIndex = 41
        Me._txtMath_15.Text = ""
        Me._txtMath_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtMath_15.Visible = False
        '
        '_txtMath_16
        '
        Me._txtMath_16.AcceptsReturn = True
        Me._txtMath_16.AutoSize = False
        Me._txtMath_16.BackColor = System.Drawing.SystemColors.Window
        Me._txtMath_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMath_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMath_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMath.SetIndex(Me._txtMath_16, CType(16, Short))
        Me._txtMath_16.Location = New System.Drawing.Point(700, 528)
        Me._txtMath_16.MaxLength = 0
        Me._txtMath_16.Name = "_txtMath_16"
        Me._txtMath_16.ReadOnly = True
        Me._txtMath_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMath_16.Size = New System.Drawing.Size(54, 20)
        Me._txtMath_16.TabIndex = 42
        Me._txtMath_16.Text = ""
        Me._txtMath_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtMath_16.Visible = False
        '
        '_txtMath_17
        '
        Me._txtMath_17.AcceptsReturn = True
        Me._txtMath_17.AutoSize = False
        Me._txtMath_17.BackColor = System.Drawing.SystemColors.Window
        Me._txtMath_17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMath_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMath_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMath.SetIndex(Me._txtMath_17, CType(17, Short))
        Me._txtMath_17.Location = New System.Drawing.Point(660, 504)
        Me._txtMath_17.MaxLength = 0
        Me._txtMath_17.Name = "_txtMath_17"
        Me._txtMath_17.ReadOnly = True
        Me._txtMath_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMath_17.Size = New System.Drawing.Size(54, 20)
        Me._txtMath_17.TabIndex = 43
        Me._txtMath_17.Text = ""
        Me._txtMath_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtMath_17.Visible = False
        '
        '_txtMath_12
        '
        Me._txtMath_12.AcceptsReturn = True
        Me._txtMath_12.AutoSize = False
        Me._txtMath_12.BackColor = System.Drawing.SystemColors.Window
        Me._txtMath_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMath_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMath_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMath.SetIndex(Me._txtMath_12, CType(12, Short))
        Me._txtMath_12.Location = New System.Drawing.Point(344, 528)
        Me._txtMath_12.MaxLength = 0
        Me._txtMath_12.Name = "_txtMath_12"
        Me._txtMath_12.ReadOnly = True
        Me._txtMath_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMath_12.Size = New System.Drawing.Size(54, 20)
        Me._txtMath_12.TabIndex = 38
        Me._txtMath_12.Text = ""
        Me._txtMath_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtMath_12.Visible = False
        '
        '_txtMath_13
        '
        Me._txtMath_13.AcceptsReturn = True
        Me._txtMath_13.AutoSize = False
        Me._txtMath_13.BackColor = System.Drawing.SystemColors.Window
        Me._txtMath_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMath_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMath_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMath.SetIndex(Me._txtMath_13, CType(13, Short))
        Me._txtMath_13.Location = New System.Drawing.Point(448, 528)
        Me._txtMath_13.MaxLength = 0
        Me._txtMath_13.Name = "_txtMath_13"
        Me._txtMath_13.ReadOnly = True
        Me._txtMath_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMath_13.Size = New System.Drawing.Size(54, 20)
        Me._txtMath_13.TabIndex = 39
        Me._txtMath_13.Text = ""
        Me._txtMath_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtMath_13.Visible = False
        '
        '_txtMath_14
        '
        Me._txtMath_14.AcceptsReturn = True
        Me._txtMath_14.AutoSize = False
        Me._txtMath_14.BackColor = System.Drawing.SystemColors.Window
        Me._txtMath_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMath_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMath_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMath.SetIndex(Me._txtMath_14, CType(14, Short))
        Me._txtMath_14.Location = New System.Drawing.Point(412, 504)
        Me._txtMath_14.MaxLength = 0
        Me._txtMath_14.Name = "_txtMath_14"
        Me._txtMath_14.ReadOnly = True
        Me._txtMath_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMath_14.Size = New System.Drawing.Size(41, 20)
        Me._txtMath_14.TabIndex = 40
        Me._txtMath_14.Text = ""
        Me._txtMath_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtMath_14.Visible = False
        '
        '_txtMath_6
        '
        Me._txtMath_6.AcceptsReturn = True
        Me._txtMath_6.AutoSize = False
        Me._txtMath_6.BackColor = System.Drawing.SystemColors.Window
        Me._txtMath_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMath_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMath_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMath.SetIndex(Me._txtMath_6, CType(6, Short))
        Me._txtMath_6.Location = New System.Drawing.Point(588, 356)
        Me._txtMath_6.MaxLength = 0
        Me._txtMath_6.Name = "_txtMath_6"
        Me._txtMath_6.ReadOnly = True
        Me._txtMath_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMath_6.Size = New System.Drawing.Size(54, 20)
        Me._txtMath_6.TabIndex = 30
        Me._txtMath_6.Text = ""
        Me._txtMath_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMath_7
        '
        Me._txtMath_7.AcceptsReturn = True
        Me._txtMath_7.AutoSize = False
        Me._txtMath_7.BackColor = System.Drawing.SystemColors.Window
        Me._txtMath_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMath_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMath_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMath.SetIndex(Me._txtMath_7, CType(7, Short))
        Me._txtMath_7.Location = New System.Drawing.Point(700, 356)
        Me._txtMath_7.MaxLength = 0
        Me._txtMath_7.Name = "_txtMath_7"
        Me._txtMath_7.ReadOnly = True
        Me._txtMath_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMath_7.Size = New System.Drawing.Size(54, 20)
        Me._txtMath_7.TabIndex = 31
        Me._txtMath_7.Text = ""
        Me._txtMath_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMath_8
        '
        Me._txtMath_8.AcceptsReturn = True
        Me._txtMath_8.AutoSize = False
        Me._txtMath_8.BackColor = System.Drawing.SystemColors.Window
        Me._txtMath_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMath_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMath_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMath.SetIndex(Me._txtMath_8, CType(8, Short))
        Me._txtMath_8.Location = New System.Drawing.Point(660, 332)
        Me._txtMath_8.MaxLength = 0
        Me._txtMath_8.Name = "_txtMath_8"
        Me._txtMath_8.ReadOnly = True
        Me._txtMath_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMath_8.Size = New System.Drawing.Size(54, 20)
        Me._txtMath_8.TabIndex = 32
        Me._txtMath_8.Text = ""
        Me._txtMath_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtMath_8.Visible = False
        '
        '_txtMath_3
        '
        Me._txtMath_3.AcceptsReturn = True
        Me._txtMath_3.AutoSize = False
        Me._txtMath_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtMath_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMath_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMath_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMath.SetIndex(Me._txtMath_3, CType(3, Short))
        Me._txtMath_3.Location = New System.Drawing.Point(340, 356)
        Me._txtMath_3.MaxLength = 0
        Me._txtMath_3.Name = "_txtMath_3"
        Me._txtMath_3.ReadOnly = True
        Me._txtMath_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMath_3.Size = New System.Drawing.Size(54, 20)
        Me._txtMath_3.TabIndex = 27
        Me._txtMath_3.Text = ""
        Me._txtMath_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMath_4
        '
        Me._txtMath_4.AcceptsReturn = True
        Me._txtMath_4.AutoSize = False
        Me._txtMath_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtMath_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMath_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMath_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMath.SetIndex(Me._txtMath_4, CType(4, Short))
        Me._txtMath_4.Location = New System.Drawing.Point(452, 356)
        Me._txtMath_4.MaxLength = 0
        Me._txtMath_4.Name = "_txtMath_4"
        Me._txtMath_4.ReadOnly = True
        Me._txtMath_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMath_4.Size = New System.Drawing.Size(54, 20)
        Me._txtMath_4.TabIndex = 28
        Me._txtMath_4.Text = ""
        Me._txtMath_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMath_5
        '
        Me._txtMath_5.AcceptsReturn = True
        Me._txtMath_5.AutoSize = False
        Me._txtMath_5.BackColor = System.Drawing.SystemColors.Window
        Me._txtMath_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMath_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMath_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMath.SetIndex(Me._txtMath_5, CType(5, Short))
        Me._txtMath_5.Location = New System.Drawing.Point(412, 332)
        Me._txtMath_5.MaxLength = 0
        Me._txtMath_5.Name = "_txtMath_5"
        Me._txtMath_5.ReadOnly = True
        Me._txtMath_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMath_5.Size = New System.Drawing.Size(41, 20)
        Me._txtMath_5.TabIndex = 29
        Me._txtMath_5.Text = ""
        Me._txtMath_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtMath_5.Visible = False
        '
        '_txtMath_9
        '
        Me._txtMath_9.AcceptsReturn = True
        Me._txtMath_9.AutoSize = False
        Me._txtMath_9.BackColor = System.Drawing.SystemColors.Window
        Me._txtMath_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMath_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMath_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMath.SetIndex(Me._txtMath_9, CType(9, Short))
        Me._txtMath_9.Location = New System.Drawing.Point(140, 528)
        Me._txtMath_9.MaxLength = 0
        Me._txtMath_9.Name = "_txtMath_9"
        Me._txtMath_9.ReadOnly = True
        Me._txtMath_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMath_9.Size = New System.Drawing.Size(54, 20)
        Me._txtMath_9.TabIndex = 35
        Me._txtMath_9.Text = ""
        Me._txtMath_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtMath_9.Visible = False
        '
        '_txtMath_10
        '
        Me._txtMath_10.AcceptsReturn = True
        Me._txtMath_10.AutoSize = False
        Me._txtMath_10.BackColor = System.Drawing.SystemColors.Window
        Me._txtMath_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMath_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMath_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMath.SetIndex(Me._txtMath_10, CType(10, Short))
        Me._txtMath_10.Location = New System.Drawing.Point(220, 528)
        Me._txtMath_10.MaxLength = 0
        Me._txtMath_10.Name = "_txtMath_10"
        Me._txtMath_10.ReadOnly = True
        Me._txtMath_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMath_10.Size = New System.Drawing.Size(54, 20)
        Me._txtMath_10.TabIndex = 36
        Me._txtMath_10.Text = ""
        Me._txtMath_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtMath_10.Visible = False
        '
        '_txtMath_11
        '
        Me._txtMath_11.AcceptsReturn = True
        Me._txtMath_11.AutoSize = False
        Me._txtMath_11.BackColor = System.Drawing.SystemColors.Window
        Me._txtMath_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMath_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMath_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMath.SetIndex(Me._txtMath_11, CType(11, Short))
        Me._txtMath_11.Location = New System.Drawing.Point(212, 504)
        Me._txtMath_11.MaxLength = 0
        Me._txtMath_11.Name = "_txtMath_11"
        Me._txtMath_11.ReadOnly = True
        Me._txtMath_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMath_11.Size = New System.Drawing.Size(54, 20)
        Me._txtMath_11.TabIndex = 37
        Me._txtMath_11.Text = ""
        Me._txtMath_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtMath_11.Visible = False
        '
        '_txtMath_0
        '
        Me._txtMath_0.AcceptsReturn = True
        Me._txtMath_0.AutoSize = False
        Me._txtMath_0.BackColor = System.Drawing.SystemColors.Window
        Me._txtMath_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMath_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMath_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMath.SetIndex(Me._txtMath_0, CType(0, Short))
        Me._txtMath_0.Location = New System.Drawing.Point(140, 356)
        Me._txtMath_0.MaxLength = 0
        Me._txtMath_0.Name = "_txtMath_0"
        Me._txtMath_0.ReadOnly = True
        Me._txtMath_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMath_0.Size = New System.Drawing.Size(54, 20)
        Me._txtMath_0.TabIndex = 24
        Me._txtMath_0.Text = ""
        Me._txtMath_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMath_1
        '
        Me._txtMath_1.AcceptsReturn = True
        Me._txtMath_1.AutoSize = False
        Me._txtMath_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtMath_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMath_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMath_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMath.SetIndex(Me._txtMath_1, CType(1, Short))
        Me._txtMath_1.Location = New System.Drawing.Point(220, 356)
        Me._txtMath_1.MaxLength = 0
        Me._txtMath_1.Name = "_txtMath_1"
        Me._txtMath_1.ReadOnly = True
        Me._txtMath_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMath_1.Size = New System.Drawing.Size(54, 20)
        Me._txtMath_1.TabIndex = 25
        Me._txtMath_1.Text = ""
        Me._txtMath_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMath_2
        '
        Me._txtMath_2.AcceptsReturn = True
        Me._txtMath_2.AutoSize = False
        Me._txtMath_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtMath_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMath_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMath_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMath.SetIndex(Me._txtMath_2, CType(2, Short))
        Me._txtMath_2.Location = New System.Drawing.Point(212, 332)
        Me._txtMath_2.MaxLength = 0
        Me._txtMath_2.Name = "_txtMath_2"
        Me._txtMath_2.ReadOnly = True
        Me._txtMath_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMath_2.Size = New System.Drawing.Size(54, 20)
        Me._txtMath_2.TabIndex = 26
        Me._txtMath_2.Text = ""
        Me._txtMath_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtMath_2.Visible = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Frame1.Controls.Add(Me._optAng_2)
        Me.Frame1.Controls.Add(Me._optAng_1)
        Me.Frame1.Controls.Add(Me._optAng_0)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(8, 24)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(89, 73)
        Me.Frame1.TabIndex = 79
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Angle"
        '
        '_optAng_2
        '
        Me._optAng_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._optAng_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optAng_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optAng_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAng.SetIndex(Me._optAng_2, CType(2, Short))
        Me._optAng_2.Location = New System.Drawing.Point(8, 48)
        Me._optAng_2.Name = "_optAng_2"
        Me._optAng_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optAng_2.Size = New System.Drawing.Size(73, 17)
        Me._optAng_2.TabIndex = 5
        Me._optAng_2.TabStop = True
        Me._optAng_2.Text = "Grads"
        '
        '_optAng_1
        '
        Me._optAng_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._optAng_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optAng_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optAng_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAng.SetIndex(Me._optAng_1, CType(1, Short))
        Me._optAng_1.Location = New System.Drawing.Point(8, 32)
        Me._optAng_1.Name = "_optAng_1"
        Me._optAng_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optAng_1.Size = New System.Drawing.Size(73, 17)
        Me._optAng_1.TabIndex = 4
        Me._optAng_1.TabStop = True
        Me._optAng_1.Text = "Radians"
        '
        '_optAng_0
        '
        Me._optAng_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._optAng_0.Checked = True
        Me._optAng_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._optAng_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optAng_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAng.SetIndex(Me._optAng_0, CType(0, Short))
        Me._optAng_0.Location = New System.Drawing.Point(8, 16)
        Me._optAng_0.Name = "_optAng_0"
        Me._optAng_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optAng_0.Size = New System.Drawing.Size(73, 17)
        Me._optAng_0.TabIndex = 3
        Me._optAng_0.TabStop = True
        Me._optAng_0.Text = "Degrees"
        '
        '_optDimension_1
        '
        Me._optDimension_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._optDimension_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optDimension_1.Enabled = False
        Me._optDimension_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optDimension_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optDimension.SetIndex(Me._optDimension_1, CType(1, Short))
        Me._optDimension_1.Location = New System.Drawing.Point(120, 8)
        Me._optDimension_1.Name = "_optDimension_1"
        Me._optDimension_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optDimension_1.Size = New System.Drawing.Size(105, 17)
        Me._optDimension_1.TabIndex = 45
        Me._optDimension_1.TabStop = True
        Me._optDimension_1.Text = "3 Dimensional"
        '
        '_optDimension_0
        '
        Me._optDimension_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._optDimension_0.Checked = True
        Me._optDimension_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._optDimension_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optDimension_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optDimension.SetIndex(Me._optDimension_0, CType(0, Short))
        Me._optDimension_0.Location = New System.Drawing.Point(4, 8)
        Me._optDimension_0.Name = "_optDimension_0"
        Me._optDimension_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optDimension_0.Size = New System.Drawing.Size(113, 17)
        Me._optDimension_0.TabIndex = 44
        Me._optDimension_0.TabStop = True
        Me._optDimension_0.Text = "2 Dimensional"
        '
        '_txtCoord_17
        '
        Me._txtCoord_17.AcceptsReturn = True
        Me._txtCoord_17.AutoSize = False
        Me._txtCoord_17.BackColor = System.Drawing.SystemColors.Window
        Me._txtCoord_17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCoord_17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCoord_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCoord.SetIndex(Me._txtCoord_17, CType(17, Short))
        Me._txtCoord_17.Location = New System.Drawing.Point(684, 232)
        Me._txtCoord_17.MaxLength = 0
        Me._txtCoord_17.Name = "_txtCoord_17"
        Me._txtCoord_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCoord_17.Size = New System.Drawing.Size(54, 20)
        Me._txtCoord_17.TabIndex = 23
        Me._txtCoord_17.Text = ""
        Me._txtCoord_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtCoord_17.Visible = False
        '
        '_txtCoord_16
        '
        Me._txtCoord_16.AcceptsReturn = True
        Me._txtCoord_16.AutoSize = False
        Me._txtCoord_16.BackColor = System.Drawing.SystemColors.Window
        Me._txtCoord_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCoord_16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCoord_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCoord.SetIndex(Me._txtCoord_16, CType(16, Short))
        Me._txtCoord_16.Location = New System.Drawing.Point(684, 264)
        Me._txtCoord_16.MaxLength = 0
        Me._txtCoord_16.Name = "_txtCoord_16"
        Me._txtCoord_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCoord_16.Size = New System.Drawing.Size(54, 20)
        Me._txtCoord_16.TabIndex = 22
        Me._txtCoord_16.Text = ""
        Me._txtCoord_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtCoord_15
        '
        Me._txtCoord_15.AcceptsReturn = True
        Me._txtCoord_15.AutoSize = False
        Me._txtCoord_15.BackColor = System.Drawing.SystemColors.Window
        Me._txtCoord_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCoord_15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCoord_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCoord.SetIndex(Me._txtCoord_15, CType(15, Short))
        Me._txtCoord_15.Location = New System.Drawing.Point(588, 264)
        Me._txtCoord_15.MaxLength = 0
        Me._txtCoord_15.Name = "_txtCoord_15"
        Me._txtCoord_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCoord_15.Size = New System.Drawing.Size(54, 20)
        Me._txtCoord_15.TabIndex = 21
        Me._txtCoord_15.Text = ""
        Me._txtCoord_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtCoord_14
        '
        Me._txtCoord_14.AcceptsReturn = True
        Me._txtCoord_14.AutoSize = False
        Me._txtCoord_14.BackColor = System.Drawing.SystemColors.Window
        Me._txtCoord_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCoord_14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCoord_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCoord.SetIndex(Me._txtCoord_14, CType(14, Short))
        Me._txtCoord_14.Location = New System.Drawing.Point(444, 232)
        Me._txtCoord_14.MaxLength = 0
        Me._txtCoord_14.Name = "_txtCoord_14"
        Me._txtCoord_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCoord_14.Size = New System.Drawing.Size(54, 20)
        Me._txtCoord_14.TabIndex = 17
        Me._txtCoord_14.Text = ""
        Me._txtCoord_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtCoord_14.Visible = False
        '
        '_txtCoord_13
        '
        Me._txtCoord_13.AcceptsReturn = True
        Me._txtCoord_13.AutoSize = False
        Me._txtCoord_13.BackColor = System.Drawing.SystemColors.Window
        Me._txtCoord_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCoord_13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCoord_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCoord.SetIndex(Me._txtCoord_13, CType(13, Short))
        Me._txtCoord_13.Location = New System.Drawing.Point(444, 264)
        Me._txtCoord_13.MaxLength = 0
        Me._txtCoord_13.Name = "_txtCoord_13"
        Me._txtCoord_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCoord_13.Size = New System.Drawing.Size(54, 20)
        Me._txtCoord_13.TabIndex = 16
        Me._txtCoord_13.Text = ""
        Me._txtCoord_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtCoord_12
        '
        Me._txtCoord_12.AcceptsReturn = True
        Me._txtCoord_12.AutoSize = False
        Me._txtCoord_12.BackColor = System.Drawing.SystemColors.Window
        Me._txtCoord_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCoord_12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCoord_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCoord.SetIndex(Me._txtCoord_12, CType(12, Short))
        Me._txtCoord_12.Location = New System.Drawing.Point(348, 264)
        Me._txtCoord_12.MaxLength = 0
        Me._txtCoord_12.Name = "_txtCoord_12"
        Me._txtCoord_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCoord_12.Size = New System.Drawing.Size(54, 20)
        Me._txtCoord_12.TabIndex = 15
        Me._txtCoord_12.Text = ""
        Me._txtCoord_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtCoord_11
        '
        Me._txtCoord_11.AcceptsReturn = True
        Me._txtCoord_11.AutoSize = False
        Me._txtCoord_11.BackColor = System.Drawing.SystemColors.Window
        Me._txtCoord_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCoord_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCoord_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCoord.SetIndex(Me._txtCoord_11, CType(11, Short))
        Me._txtCoord_11.Location = New System.Drawing.Point(208, 232)
        Me._txtCoord_11.MaxLength = 0
        Me._txtCoord_11.Name = "_txtCoord_11"
        Me._txtCoord_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCoord_11.Size = New System.Drawing.Size(54, 20)
        Me._txtCoord_11.TabIndex = 11
        Me._txtCoord_11.Text = ""
        Me._txtCoord_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtCoord_11.Visible = False
        '
        '_txtCoord_10
        '
        Me._txtCoord_10.AcceptsReturn = True
        Me._txtCoord_10.AutoSize = False
        Me._txtCoord_10.BackColor = System.Drawing.SystemColors.Window
        Me._txtCoord_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCoord_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCoord_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCoord.SetIndex(Me._txtCoord_10, CType(10, Short))
        Me._txtCoord_10.Location = New System.Drawing.Point(208, 264)
        Me._txtCoord_10.MaxLength = 0
        Me._txtCoord_10.Name = "_txtCoord_10"
        Me._txtCoord_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCoord_10.Size = New System.Drawing.Size(54, 20)
        Me._txtCoord_10.TabIndex = 10
        Me._txtCoord_10.Text = ""
        Me._txtCoord_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtCoord_9
        '
        Me._txtCoord_9.AcceptsReturn = True
        Me._txtCoord_9.AutoSize = False
        Me._txtCoord_9.BackColor = System.Drawing.SystemColors.Window
        Me._txtCoord_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCoord_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCoord_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCoord.SetIndex(Me._txtCoord_9, CType(9, Short))
        Me._txtCoord_9.Location = New System.Drawing.Point(96, 264)
        Me._txtCoord_9.MaxLength = 0
        Me._txtCoord_9.Name = "_txtCoord_9"
        Me._txtCoord_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCoord_9.Size = New System.Drawing.Size(54, 20)
        Me._txtCoord_9.TabIndex = 9
        Me._txtCoord_9.Text = ""
        Me._txtCoord_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtCoord_8
        '
        Me._txtCoord_8.AcceptsReturn = True
        Me._txtCoord_8.AutoSize = False
        Me._txtCoord_8.BackColor = System.Drawing.SystemColors.Window
        Me._txtCoord_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCoord_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCoord_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCoord.SetIndex(Me._txtCoord_8, CType(8, Short))
        Me._txtCoord_8.Location = New System.Drawing.Point(684, 136)
        Me._txtCoord_8.MaxLength = 0
        Me._txtCoord_8.Name = "_txtCoord_8"
        Me._txtCoord_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCoord_8.Size = New System.Drawing.Size(54, 20)
        Me._txtCoord_8.TabIndex = 20
        Me._txtCoord_8.Text = ""
        Me._txtCoord_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtCoord_8.Visible = False
        '
        '_txtCoord_7
        '
        Me._txtCoord_7.AcceptsReturn = True
        Me._txtCoord_7.AutoSize = False
        Me._txtCoord_7.BackColor = System.Drawing.SystemColors.Window
        Me._txtCoord_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCoord_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCoord_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCoord.SetIndex(Me._txtCoord_7, CType(7, Short))
        Me._txtCoord_7.Location = New System.Drawing.Point(684, 168)
        Me._txtCoord_7.MaxLength = 0
        Me._txtCoord_7.Name = "_txtCoord_7"
        Me._txtCoord_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCoord_7.Size = New System.Drawing.Size(54, 20)
        Me._txtCoord_7.TabIndex = 19
        Me._txtCoord_7.Text = ""
        Me._txtCoord_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtCoord_6
        '
        Me._txtCoord_6.AcceptsReturn = True
        Me._txtCoord_6.AutoSize = False
        Me._txtCoord_6.BackColor = System.Drawing.SystemColors.Window
        Me._txtCoord_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCoord_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCoord_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCoord.SetIndex(Me._txtCoord_6, CType(6, Short))
        Me._txtCoord_6.Location = New System.Drawing.Point(588, 168)
        Me._txtCoord_6.MaxLength = 0
        Me._txtCoord_6.Name = "_txtCoord_6"
        Me._txtCoord_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCoord_6.Size = New System.Drawing.Size(54, 20)
        Me._txtCoord_6.TabIndex = 18
        Me._txtCoord_6.Text = ""
        Me._txtCoord_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtCoord_5
        '
        Me._txtCoord_5.AcceptsReturn = True
        Me._txtCoord_5.AutoSize = False
        Me._txtCoord_5.BackColor = System.Drawing.SystemColors.Window
        Me._txtCoord_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCoord_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCoord_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCoord.SetIndex(Me._txtCoord_5, CType(5, Short))
        Me._txtCoord_5.Location = New System.Drawing.Point(444, 136)
        Me._txtCoord_5.MaxLength = 0
        Me._txtCoord_5.Name = "_txtCoord_5"
        Me._txtCoord_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCoord_5.Size = New System.Drawing.Size(54, 20)
        Me._txtCoord_5.TabIndex = 14
        Me._txtCoord_5.Text = ""
        Me._txtCoord_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtCoord_5.Visible = False
        '
        '_txtCoord_4
        '
        Me._txtCoord_4.AcceptsReturn = True
        Me._txtCoord_4.AutoSize = False
        Me._txtCoord_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtCoord_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCoord_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCoord_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCoord.SetIndex(Me._txtCoord_4, CType(4, Short))
        Me._txtCoord_4.Location = New System.Drawing.Point(444, 168)
        Me._txtCoord_4.MaxLength = 0
        Me._txtCoord_4.Name = "_txtCoord_4"
        Me._txtCoord_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCoord_4.Size = New System.Drawing.Size(54, 20)
        Me._txtCoord_4.TabIndex = 13
        Me._txtCoord_4.Text = ""
        Me._txtCoord_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtCoord_3
        '
        Me._txtCoord_3.AcceptsReturn = True
        Me._txtCoord_3.AutoSize = False
        Me._txtCoord_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtCoord_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCoord_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCoord_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCoord.SetIndex(Me._txtCoord_3, CType(3, Short))
        Me._txtCoord_3.Location = New System.Drawing.Point(348, 168)
        Me._txtCoord_3.MaxLength = 0
        Me._txtCoord_3.Name = "_txtCoord_3"
        Me._txtCoord_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCoord_3.Size = New System.Drawing.Size(54, 20)
        Me._txtCoord_3.TabIndex = 12
        Me._txtCoord_3.Text = ""
        Me._txtCoord_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtCoord_1
        '
        Me._txtCoord_1.AcceptsReturn = True
        Me._txtCoord_1.AutoSize = False
        Me._txtCoord_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtCoord_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCoord_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCoord_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCoord.SetIndex(Me._txtCoord_1, CType(1, Short))
        Me._txtCoord_1.Location = New System.Drawing.Point(208, 168)
        Me._txtCoord_1.MaxLength = 0
        Me._txtCoord_1.Name = "_txtCoord_1"
        Me._txtCoord_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCoord_1.Size = New System.Drawing.Size(54, 20)
        Me._txtCoord_1.TabIndex = 7
        Me._txtCoord_1.Text = ""
        Me._txtCoord_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtCoord_0
        '
        Me._txtCoord_0.AcceptsReturn = True
        Me._txtCoord_0.AutoSize = False
        Me._txtCoord_0.BackColor = System.Drawing.SystemColors.Window
        Me._txtCoord_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCoord_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCoord_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCoord.SetIndex(Me._txtCoord_0, CType(0, Short))
        Me._txtCoord_0.Location = New System.Drawing.Point(96, 168)
        Me._txtCoord_0.MaxLength = 0
        Me._txtCoord_0.Name = "_txtCoord_0"
        Me._txtCoord_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCoord_0.Size = New System.Drawing.Size(54, 20)
        Me._txtCoord_0.TabIndex = 6
        Me._txtCoord_0.Text = ""
        Me._txtCoord_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_lblMath_16
        '
        Me._lblMath_16.BackColor = System.Drawing.Color.Transparent
        Me._lblMath_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMath_16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMath_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMath.SetIndex(Me._lblMath_16, CType(16, Short))
        Me._lblMath_16.Location = New System.Drawing.Point(660, 528)
        Me._lblMath_16.Name = "_lblMath_16"
        Me._lblMath_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMath_16.Size = New System.Drawing.Size(37, 17)
        Me._lblMath_16.TabIndex = 98
        Me._lblMath_16.Text = "Theta"
        Me._lblMath_16.Visible = False
        '
        '_lblMath_13
        '
        Me._lblMath_13.BackColor = System.Drawing.Color.Transparent
        Me._lblMath_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMath_13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMath_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMath.SetIndex(Me._lblMath_13, CType(13, Short))
        Me._lblMath_13.Location = New System.Drawing.Point(412, 528)
        Me._lblMath_13.Name = "_lblMath_13"
        Me._lblMath_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMath_13.Size = New System.Drawing.Size(37, 17)
        Me._lblMath_13.TabIndex = 97
        Me._lblMath_13.Text = "Theta"
        Me._lblMath_13.Visible = False
        '
        '_lblMath_4
        '
        Me._lblMath_4.BackColor = System.Drawing.Color.Transparent
        Me._lblMath_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMath_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMath_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMath.SetIndex(Me._lblMath_4, CType(4, Short))
        Me._lblMath_4.Location = New System.Drawing.Point(412, 356)
        Me._lblMath_4.Name = "_lblMath_4"
        Me._lblMath_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMath_4.Size = New System.Drawing.Size(37, 17)
        Me._lblMath_4.TabIndex = 96
        Me._lblMath_4.Text = "Theta"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(4, 576)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(121, 17)
        Me.Label1.TabIndex = 95
        Me.Label1.Text = "www.shop.example"
        '
        '_lblMath_17
        '
        Me._lblMath_17.BackColor = System.Drawing.Color.Transparent
        Me._lblMath_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMath_17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMath_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMath.SetIndex(Me._lblMath_17, CType(17, Short))
        Me._lblMath_17.Location = New System.Drawing.Point(636, 504)
        Me._lblMath_17.Name = "_lblMath_17"
        Me._lblMath_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMath_17.Size = New System.Drawing.Size(25, 17)
        Me._lblMath_17.TabIndex = 94
        Me._lblMath_17.Text = "Phi"
        Me._lblMath_17.Visible = False
        '
        '_lblMath_7
        '
        Me._lblMath_7.BackColor = System.Drawing.Color.Transparent
        Me._lblMath_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMath_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMath_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMath.SetIndex(Me._lblMath_7, CType(7, Short))
        Me._lblMath_7.Location = New System.Drawing.Point(660, 359)
        Me._lblMath_7.Name = "_lblMath_7"
        Me._lblMath_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMath_7.Size = New System.Drawing.Size(37, 17)
        Me._lblMath_7.TabIndex = 93
        Me._lblMath_7.Text = "Theta"
        '
        '_lblMath_15
        '
        Me._lblMath_15.BackColor = System.Drawing.Color.Transparent
        Me._lblMath_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMath_15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMath_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMath.SetIndex(Me._lblMath_15, CType(15, Short))
        Me._lblMath_15.Location = New System.Drawing.Point(572, 528)
        Me._lblMath_15.Name = "_lblMath_15"
        Me._lblMath_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMath_15.Size = New System.Drawing.Size(17, 17)
        Me._lblMath_15.TabIndex = 92
        Me._lblMath_15.Text = "R"
        Me._lblMath_15.Visible = False
        '
        '_lblMath_12
        '
        Me._lblMath_12.BackColor = System.Drawing.Color.Transparent
        Me._lblMath_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMath_12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMath_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMath.SetIndex(Me._lblMath_12, CType(12, Short))
        Me._lblMath_12.Location = New System.Drawing.Point(328, 528)
        Me._lblMath_12.Name = "_lblMath_12"
        Me._lblMath_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMath_12.Size = New System.Drawing.Size(17, 17)
        Me._lblMath_12.TabIndex = 91
        Me._lblMath_12.Text = "R"
        Me._lblMath_12.Visible = False
        '
        '_lblMath_14
        '
        Me._lblMath_14.BackColor = System.Drawing.Color.Transparent
        Me._lblMath_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMath_14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMath_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMath.SetIndex(Me._lblMath_14, CType(14, Short))
        Me._lblMath_14.Location = New System.Drawing.Point(396, 504)
        Me._lblMath_14.Name = "_lblMath_14"
        Me._lblMath_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMath_14.Size = New System.Drawing.Size(17, 17)
        Me._lblMath_14.TabIndex = 90
        Me._lblMath_14.Text = "H"
        Me._lblMath_14.Visible = False
        '
        '_lblMath_6
        '
        Me._lblMath_6.BackColor = System.Drawing.Color.Transparent
        Me._lblMath_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMath_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMath_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMath.SetIndex(Me._lblMath_6, CType(6, Short))
        Me._lblMath_6.Location = New System.Drawing.Point(572, 356)
        Me._lblMath_6.Name = "_lblMath_6"
        Me._lblMath_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMath_6.Size = New System.Drawing.Size(17, 17)
        Me._lblMath_6.TabIndex = 89
        Me._lblMath_6.Text = "R"
        '
        '_lblMath_8
        '
        Me._lblMath_8.BackColor = System.Drawing.Color.Transparent
        Me._lblMath_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMath_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMath_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMath.SetIndex(Me._lblMath_8, CType(8, Short))
        Me._lblMath_8.Location = New System.Drawing.Point(636, 332)
        Me._lblMath_8.Name = "_lblMath_8"
        Me._lblMath_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMath_8.Size = New System.Drawing.Size(25, 17)
        Me._lblMath_8.TabIndex = 88
        Me._lblMath_8.Text = "Phi"
        Me._lblMath_8.Visible = False
        '
        '_lblMath_3
        '
        Me._lblMath_3.BackColor = System.Drawing.Color.Transparent
        Me._lblMath_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMath_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMath_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMath.SetIndex(Me._lblMath_3, CType(3, Short))
        Me._lblMath_3.Location = New System.Drawing.Point(324, 356)
        Me._lblMath_3.Name = "_lblMath_3"
        Me._lblMath_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMath_3.Size = New System.Drawing.Size(17, 17)
        Me._lblMath_3.TabIndex = 87
        Me._lblMath_3.Text = "R"
        '
        '_lblMath_5
        '
        Me._lblMath_5.BackColor = System.Drawing.Color.Transparent
        Me._lblMath_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMath_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMath_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMath.SetIndex(Me._lblMath_5, CType(5, Short))
        Me._lblMath_5.Location = New System.Drawing.Point(396, 332)
        Me._lblMath_5.Name = "_lblMath_5"
        Me._lblMath_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMath_5.Size = New System.Drawing.Size(17, 17)
        Me._lblMath_5.TabIndex = 86
        Me._lblMath_5.Text = "H"
        Me._lblMath_5.Visible = False
        '
        '_lblMath_9
        '
        Me._lblMath_9.BackColor = System.Drawing.Color.Transparent
        Me._lblMath_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMath_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMath_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMath.SetIndex(Me._lblMath_9, CType(9, Short))
        Me._lblMath_9.Location = New System.Drawing.Point(124, 528)
        Me._lblMath_9.Name = "_lblMath_9"
        Me._lblMath_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMath_9.Size = New System.Drawing.Size(17, 17)
        Me._lblMath_9.TabIndex = 85
        Me._lblMath_9.Text = "X"
        Me._lblMath_9.Visible = False
        '
        '_lblMath_10
        '
        Me._lblMath_10.BackColor = System.Drawing.Color.Transparent
        Me._lblMath_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMath_10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMath_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMath.SetIndex(Me._lblMath_10, CType(10, Short))
        Me._lblMath_10.Location = New System.Drawing.Point(204, 528)
        Me._lblMath_10.Name = "_lblMath_10"
        Me._lblMath_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMath_10.Size = New System.Drawing.Size(17, 17)
        Me._lblMath_10.TabIndex = 84
        Me._lblMath_10.Text = "Y"
        Me._lblMath_10.Visible = False
        '
        '_lblMath_11
        '
        Me._lblMath_11.BackColor = System.Drawing.Color.Transparent
        Me._lblMath_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMath_11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMath_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMath.SetIndex(Me._lblMath_11, CType(11, Short))
        Me._lblMath_11.Location = New System.Drawing.Point(196, 504)
        Me._lblMath_11.Name = "_lblMath_11"
        Me._lblMath_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMath_11.Size = New System.Drawing.Size(17, 17)
        Me._lblMath_11.TabIndex = 83
        Me._lblMath_11.Text = "Z"
        Me._lblMath_11.Visible = False
        '
        '_lblMath_0
        '
        Me._lblMath_0.BackColor = System.Drawing.Color.Transparent
        Me._lblMath_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMath_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMath_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMath.SetIndex(Me._lblMath_0, CType(0, Short))
        Me._lblMath_0.Location = New System.Drawing.Point(124, 356)
        Me._lblMath_0.Name = "_lblMath_0"
        Me._lblMath_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMath_0.Size = New System.Drawing.Size(17, 17)
        Me._lblMath_0.TabIndex = 82
        Me._lblMath_0.Text = "X"
        '
        '_lblMath_1
        '
        Me._lblMath_1.BackColor = System.Drawing.Color.Transparent
        Me._lblMath_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMath_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMath_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMath.SetIndex(Me._lblMath_1, CType(1, Short))
        Me._lblMath_1.Location = New System.Drawing.Point(204, 356)
        Me._lblMath_1.Name = "_lblMath_1"
        Me._lblMath_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMath_1.Size = New System.Drawing.Size(17, 17)
        Me._lblMath_1.TabIndex = 81
        Me._lblMath_1.Text = "Y"
        '
        '_lblMath_2
        '
        Me._lblMath_2.BackColor = System.Drawing.Color.Transparent
        Me._lblMath_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMath_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMath_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMath.SetIndex(Me._lblMath_2, CType(2, Short))
        Me._lblMath_2.Location = New System.Drawing.Point(196, 332)
        Me._lblMath_2.Name = "_lblMath_2"
        Me._lblMath_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMath_2.Size = New System.Drawing.Size(17, 17)
        Me._lblMath_2.TabIndex = 80
        Me._lblMath_2.Text = "Z"
        Me._lblMath_2.Visible = False
        '
        'Line9
        '
        Me.Line9.BackColor = System.Drawing.Color.Red
        Me.Line9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Line9.ForeColor = System.Drawing.Color.Black
        Me.Line9.Location = New System.Drawing.Point(48, 408)
        Me.Line9.Name = "Line9"
        Me.Line9.Size = New System.Drawing.Size(8, 6)
        Me.Line9.TabIndex = 99
        Me.Line9.Text = "Line9"
        '
        'Line8
        '
        Me.Line8.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line8.Location = New System.Drawing.Point(48, 414)
        Me.Line8.Name = "Line8"
        Me.Line8.Size = New System.Drawing.Size(8, 1)
        Me.Line8.TabIndex = 100
        '
        '_Line7_6
        '
        Me._Line7_6.BackColor = System.Drawing.Color.Red
        Me._Line7_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Line7_6.ForeColor = System.Drawing.Color.Black
        Me.Line7.SetIndex(Me._Line7_6, CType(6, Short))
        Me._Line7_6.Location = New System.Drawing.Point(70, 404)
        Me._Line7_6.Name = "_Line7_6"
        Me._Line7_6.Size = New System.Drawing.Size(3, 3)
        Me._Line7_6.TabIndex = 101
        Me._Line7_6.Text = "_Line7_6"
        '
        '_Line6_6
        '
        Me._Line6_6.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line6.SetIndex(Me._Line6_6, CType(6, Short))
        Me._Line6_6.Location = New System.Drawing.Point(64, 406)
        Me._Line6_6.Name = "_Line6_6"
        Me._Line6_6.Size = New System.Drawing.Size(8, 1)
        Me._Line6_6.TabIndex = 102
        '
        '_lblVM_7
        '
        Me._lblVM_7.BackColor = System.Drawing.Color.Transparent
        Me._lblVM_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblVM_7.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblVM_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVM.SetIndex(Me._lblVM_7, CType(7, Short))
        Me._lblVM_7.Location = New System.Drawing.Point(56, 406)
        Me._lblVM_7.Name = "_lblVM_7"
        Me._lblVM_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblVM_7.Size = New System.Drawing.Size(24, 17)
        Me._lblVM_7.TabIndex = 78
        Me._lblVM_7.Text = "B"
        Me._lblVM_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Line7_5
        '
        Me._Line7_5.BackColor = System.Drawing.Color.Red
        Me._Line7_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Line7_5.ForeColor = System.Drawing.Color.Black
        Me.Line7.SetIndex(Me._Line7_5, CType(5, Short))
        Me._Line7_5.Location = New System.Drawing.Point(38, 404)
        Me._Line7_5.Name = "_Line7_5"
        Me._Line7_5.Size = New System.Drawing.Size(3, 3)
        Me._Line7_5.TabIndex = 103
        Me._Line7_5.Text = "_Line7_5"
        '
        '_Line6_5
        '
        Me._Line6_5.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line6.SetIndex(Me._Line6_5, CType(5, Short))
        Me._Line6_5.Location = New System.Drawing.Point(32, 406)
        Me._Line6_5.Name = "_Line6_5"
        Me._Line6_5.Size = New System.Drawing.Size(8, 1)
        Me._Line6_5.TabIndex = 104
        '
        '_lblVM_6
        '
        Me._lblVM_6.BackColor = System.Drawing.Color.Transparent
        Me._lblVM_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblVM_6.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblVM_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVM.SetIndex(Me._lblVM_6, CType(6, Short))
        Me._lblVM_6.Location = New System.Drawing.Point(24, 406)
        Me._lblVM_6.Name = "_lblVM_6"
        Me._lblVM_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblVM_6.Size = New System.Drawing.Size(17, 17)
        Me._lblVM_6.TabIndex = 77
        Me._lblVM_6.Text = "A"
        Me._lblVM_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblVMOp_2
        '
        Me._lblVMOp_2.BackColor = System.Drawing.Color.Transparent
        Me._lblVMOp_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblVMOp_2.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblVMOp_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVMOp.SetIndex(Me._lblVMOp_2, CType(2, Short))
        Me._lblVMOp_2.Location = New System.Drawing.Point(48, 512)
        Me._lblVMOp_2.Name = "_lblVMOp_2"
        Me._lblVMOp_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblVMOp_2.Size = New System.Drawing.Size(17, 17)
        Me._lblVMOp_2.TabIndex = 76
        Me._lblVMOp_2.Text = "x"
        '
        '_Line7_4
        '
        Me._Line7_4.BackColor = System.Drawing.Color.Red
        Me._Line7_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Line7_4.ForeColor = System.Drawing.Color.Black
        Me.Line7.SetIndex(Me._Line7_4, CType(4, Short))
        Me._Line7_4.Location = New System.Drawing.Point(70, 512)
        Me._Line7_4.Name = "_Line7_4"
        Me._Line7_4.Size = New System.Drawing.Size(3, 3)
        Me._Line7_4.TabIndex = 105
        Me._Line7_4.Text = "_Line7_4"
        '
        '_Line6_4
        '
        Me._Line6_4.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line6.SetIndex(Me._Line6_4, CType(4, Short))
        Me._Line6_4.Location = New System.Drawing.Point(64, 514)
        Me._Line6_4.Name = "_Line6_4"
        Me._Line6_4.Size = New System.Drawing.Size(8, 1)
        Me._Line6_4.TabIndex = 106
        '
        '_lblVM_5
        '
        Me._lblVM_5.BackColor = System.Drawing.Color.Transparent
        Me._lblVM_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblVM_5.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblVM_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVM.SetIndex(Me._lblVM_5, CType(5, Short))
        Me._lblVM_5.Location = New System.Drawing.Point(56, 514)
        Me._lblVM_5.Name = "_lblVM_5"
        Me._lblVM_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblVM_5.Size = New System.Drawing.Size(24, 17)
        Me._lblVM_5.TabIndex = 75
        Me._lblVM_5.Text = "B"
        Me._lblVM_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Line7_3
        '
        Me._Line7_3.BackColor = System.Drawing.Color.Red
        Me._Line7_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Line7_3.ForeColor = System.Drawing.Color.Black
        Me.Line7.SetIndex(Me._Line7_3, CType(3, Short))
        Me._Line7_3.Location = New System.Drawing.Point(38, 512)
        Me._Line7_3.Name = "_Line7_3"
        Me._Line7_3.Size = New System.Drawing.Size(3, 3)
        Me._Line7_3.TabIndex = 107
        Me._Line7_3.Text = "_Line7_3"
        '
        '_Line6_3
        '
        Me._Line6_3.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line6.SetIndex(Me._Line6_3, CType(3, Short))
        Me._Line6_3.Location = New System.Drawing.Point(32, 514)
        Me._Line6_3.Name = "_Line6_3"
        Me._Line6_3.Size = New System.Drawing.Size(8, 1)
        Me._Line6_3.TabIndex = 108
        '
        '_lblVM_4
        '
        Me._lblVM_4.BackColor = System.Drawing.Color.Transparent
        Me._lblVM_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblVM_4.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblVM_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVM.SetIndex(Me._lblVM_4, CType(4, Short))
        Me._lblVM_4.Location = New System.Drawing.Point(24, 514)
        Me._lblVM_4.Name = "_lblVM_4"
        Me._lblVM_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblVM_4.Size = New System.Drawing.Size(17, 17)
        Me._lblVM_4.TabIndex = 74
        Me._lblVM_4.Text = "A"
        Me._lblVM_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblVMOp_1
        '
        Me._lblVMOp_1.BackColor = System.Drawing.Color.Transparent
        Me._lblVMOp_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblVMOp_1.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblVMOp_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVMOp.SetIndex(Me._lblVMOp_1, CType(1, Short))
        Me._lblVMOp_1.Location = New System.Drawing.Point(48, 456)
        Me._lblVMOp_1.Name = "_lblVMOp_1"
        Me._lblVMOp_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblVMOp_1.Size = New System.Drawing.Size(17, 17)
        Me._lblVMOp_1.TabIndex = 73
        Me._lblVMOp_1.Text = "*"
        '
        '_Line7_2
        '
        Me._Line7_2.BackColor = System.Drawing.Color.Red
        Me._Line7_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Line7_2.ForeColor = System.Drawing.Color.Black
        Me.Line7.SetIndex(Me._Line7_2, CType(2, Short))
        Me._Line7_2.Location = New System.Drawing.Point(70, 456)
        Me._Line7_2.Name = "_Line7_2"
        Me._Line7_2.Size = New System.Drawing.Size(3, 3)
        Me._Line7_2.TabIndex = 109
        Me._Line7_2.Text = "_Line7_2"
        '
        '_Line6_2
        '
        Me._Line6_2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line6.SetIndex(Me._Line6_2, CType(2, Short))
        Me._Line6_2.Location = New System.Drawing.Point(64, 458)
        Me._Line6_2.Name = "_Line6_2"
        Me._Line6_2.Size = New System.Drawing.Size(8, 1)
        Me._Line6_2.TabIndex = 110
        '
        '_lblVM_3
        '
        Me._lblVM_3.BackColor = System.Drawing.Color.Transparent
        Me._lblVM_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblVM_3.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblVM_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVM.SetIndex(Me._lblVM_3, CType(3, Short))
        Me._lblVM_3.Location = New System.Drawing.Point(56, 458)
        Me._lblVM_3.Name = "_lblVM_3"
        Me._lblVM_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblVM_3.Size = New System.Drawing.Size(24, 17)
        Me._lblVM_3.TabIndex = 72
        Me._lblVM_3.Text = "B"
        Me._lblVM_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Line7_1
        '
        Me._Line7_1.BackColor = System.Drawing.Color.Red
        Me._Line7_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Line7_1.ForeColor = System.Drawing.Color.Black
        Me.Line7.SetIndex(Me._Line7_1, CType(1, Short))
        Me._Line7_1.Location = New System.Drawing.Point(38, 456)
        Me._Line7_1.Name = "_Line7_1"
        Me._Line7_1.Size = New System.Drawing.Size(3, 3)
        Me._Line7_1.TabIndex = 111
        Me._Line7_1.Text = "_Line7_1"
        '
        '_Line6_1
        '
        Me._Line6_1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line6.SetIndex(Me._Line6_1, CType(1, Short))
        Me._Line6_1.Location = New System.Drawing.Point(32, 458)
        Me._Line6_1.Name = "_Line6_1"
        Me._Line6_1.Size = New System.Drawing.Size(8, 1)
        Me._Line6_1.TabIndex = 112
        '
        '_lblVM_2
        '
        Me._lblVM_2.BackColor = System.Drawing.Color.Transparent
        Me._lblVM_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblVM_2.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblVM_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVM.SetIndex(Me._lblVM_2, CType(2, Short))
        Me._lblVM_2.Location = New System.Drawing.Point(24, 458)
        Me._lblVM_2.Name = "_lblVM_2"
        Me._lblVM_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblVM_2.Size = New System.Drawing.Size(17, 17)
        Me._lblVM_2.TabIndex = 71
        Me._lblVM_2.Text = "A"
        Me._lblVM_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblVMOp_0
        '
        Me._lblVMOp_0.BackColor = System.Drawing.Color.Transparent
        Me._lblVMOp_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblVMOp_0.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblVMOp_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVMOp.SetIndex(Me._lblVMOp_0, CType(0, Short))
        Me._lblVMOp_0.Location = New System.Drawing.Point(48, 340)
        Me._lblVMOp_0.Name = "_lblVMOp_0"
        Me._lblVMOp_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblVMOp_0.Size = New System.Drawing.Size(17, 17)
        Me._lblVMOp_0.TabIndex = 70
        Me._lblVMOp_0.Text = "+"
        '
        '_Line7_13
        '
        Me._Line7_13.BackColor = System.Drawing.Color.Red
        Me._Line7_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Line7_13.ForeColor = System.Drawing.Color.Black
        Me.Line7.SetIndex(Me._Line7_13, CType(13, Short))
        Me._Line7_13.Location = New System.Drawing.Point(70, 340)
        Me._Line7_13.Name = "_Line7_13"
        Me._Line7_13.Size = New System.Drawing.Size(3, 3)
        Me._Line7_13.TabIndex = 113
        Me._Line7_13.Text = "_Line7_13"
        '
        '_Line6_13
        '
        Me._Line6_13.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line6.SetIndex(Me._Line6_13, CType(13, Short))
        Me._Line6_13.Location = New System.Drawing.Point(64, 342)
        Me._Line6_13.Name = "_Line6_13"
        Me._Line6_13.Size = New System.Drawing.Size(8, 1)
        Me._Line6_13.TabIndex = 114
        '
        '_lblVM_1
        '
        Me._lblVM_1.BackColor = System.Drawing.Color.Transparent
        Me._lblVM_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblVM_1.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblVM_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVM.SetIndex(Me._lblVM_1, CType(1, Short))
        Me._lblVM_1.Location = New System.Drawing.Point(56, 342)
        Me._lblVM_1.Name = "_lblVM_1"
        Me._lblVM_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblVM_1.Size = New System.Drawing.Size(24, 17)
        Me._lblVM_1.TabIndex = 69
        Me._lblVM_1.Text = "B"
        Me._lblVM_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Line7_0
        '
        Me._Line7_0.BackColor = System.Drawing.Color.Red
        Me._Line7_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Line7_0.ForeColor = System.Drawing.Color.Black
        Me.Line7.SetIndex(Me._Line7_0, CType(0, Short))
        Me._Line7_0.Location = New System.Drawing.Point(38, 340)
        Me._Line7_0.Name = "_Line7_0"
        Me._Line7_0.Size = New System.Drawing.Size(3, 3)
        Me._Line7_0.TabIndex = 115
        Me._Line7_0.Text = "_Line7_0"
        '
        '_Line6_0
        '
        Me._Line6_0.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line6.SetIndex(Me._Line6_0, CType(0, Short))
        Me._Line6_0.Location = New System.Drawing.Point(32, 342)
        Me._Line6_0.Name = "_Line6_0"
        Me._Line6_0.Size = New System.Drawing.Size(8, 1)
        Me._Line6_0.TabIndex = 116
        '
        '_lblVM_0
        '
        Me._lblVM_0.BackColor = System.Drawing.Color.Transparent
        Me._lblVM_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblVM_0.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblVM_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVM.SetIndex(Me._lblVM_0, CType(0, Short))
        Me._lblVM_0.Location = New System.Drawing.Point(24, 342)
        Me._lblVM_0.Name = "_lblVM_0"
        Me._lblVM_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblVM_0.Size = New System.Drawing.Size(17, 17)
        Me._lblVM_0.TabIndex = 68
        Me._lblVM_0.Text = "A"
        Me._lblVM_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Line5
        '
        Me.Line5.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line5.Location = New System.Drawing.Point(528, 56)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(1, 240)
        Me.Line5.TabIndex = 117
        '
        'Line4
        '
        Me.Line4.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line4.Location = New System.Drawing.Point(292, 56)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(1, 240)
        Me.Line4.TabIndex = 118
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line3.Location = New System.Drawing.Point(8, 296)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(776, 1)
        Me.Line3.TabIndex = 119
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line2.Location = New System.Drawing.Point(8, 104)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(760, 1)
        Me.Line2.TabIndex = 120
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(8, 200)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(760, 1)
        Me.Line1.TabIndex = 121
        '
        '_lblCoord_17
        '
        Me._lblCoord_17.BackColor = System.Drawing.Color.Transparent
        Me._lblCoord_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCoord_17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCoord_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCoord.SetIndex(Me._lblCoord_17, CType(17, Short))
        Me._lblCoord_17.Location = New System.Drawing.Point(652, 232)
        Me._lblCoord_17.Name = "_lblCoord_17"
        Me._lblCoord_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCoord_17.Size = New System.Drawing.Size(49, 17)
        Me._lblCoord_17.TabIndex = 67
        Me._lblCoord_17.Text = "Phi"
        Me._lblCoord_17.Visible = False
        '
        '_lblCoord_16
        '
        Me._lblCoord_16.BackColor = System.Drawing.Color.Transparent
        Me._lblCoord_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCoord_16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCoord_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCoord.SetIndex(Me._lblCoord_16, CType(16, Short))
        Me._lblCoord_16.Location = New System.Drawing.Point(652, 264)
        Me._lblCoord_16.Name = "_lblCoord_16"
        Me._lblCoord_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCoord_16.Size = New System.Drawing.Size(33, 17)
        Me._lblCoord_16.TabIndex = 66
        Me._lblCoord_16.Text = "Theta"
        '
        '_lblCoord_15
        '
        Me._lblCoord_15.BackColor = System.Drawing.Color.Transparent
        Me._lblCoord_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCoord_15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCoord_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCoord.SetIndex(Me._lblCoord_15, CType(15, Short))
        Me._lblCoord_15.Location = New System.Drawing.Point(548, 264)
        Me._lblCoord_15.Name = "_lblCoord_15"
        Me._lblCoord_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCoord_15.Size = New System.Drawing.Size(49, 17)
        Me._lblCoord_15.TabIndex = 65
        Me._lblCoord_15.Text = "Radial"
        '
        '_lblCoord_14
        '
        Me._lblCoord_14.BackColor = System.Drawing.Color.Transparent
        Me._lblCoord_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCoord_14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCoord_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCoord.SetIndex(Me._lblCoord_14, CType(14, Short))
        Me._lblCoord_14.Location = New System.Drawing.Point(396, 232)
        Me._lblCoord_14.Name = "_lblCoord_14"
        Me._lblCoord_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCoord_14.Size = New System.Drawing.Size(49, 17)
        Me._lblCoord_14.TabIndex = 64
        Me._lblCoord_14.Text = "H coord"
        Me._lblCoord_14.Visible = False
        '
        '_lblCoord_13
        '
        Me._lblCoord_13.BackColor = System.Drawing.Color.Transparent
        Me._lblCoord_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCoord_13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCoord_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCoord.SetIndex(Me._lblCoord_13, CType(13, Short))
        Me._lblCoord_13.Location = New System.Drawing.Point(412, 264)
        Me._lblCoord_13.Name = "_lblCoord_13"
        Me._lblCoord_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCoord_13.Size = New System.Drawing.Size(33, 17)
        Me._lblCoord_13.TabIndex = 63
        Me._lblCoord_13.Text = "Theta"
        '
        '_lblCoord_12
        '
        Me._lblCoord_12.BackColor = System.Drawing.Color.Transparent
        Me._lblCoord_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCoord_12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCoord_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCoord.SetIndex(Me._lblCoord_12, CType(12, Short))
        Me._lblCoord_12.Location = New System.Drawing.Point(308, 264)
        Me._lblCoord_12.Name = "_lblCoord_12"
        Me._lblCoord_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCoord_12.Size = New System.Drawing.Size(49, 17)
        Me._lblCoord_12.TabIndex = 62
        Me._lblCoord_12.Text = "Radial"
        '
        '_lblCoord_11
        '
        Me._lblCoord_11.BackColor = System.Drawing.Color.Transparent
        Me._lblCoord_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCoord_11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCoord_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCoord.SetIndex(Me._lblCoord_11, CType(11, Short))
        Me._lblCoord_11.Location = New System.Drawing.Point(164, 232)
        Me._lblCoord_11.Name = "_lblCoord_11"
        Me._lblCoord_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCoord_11.Size = New System.Drawing.Size(49, 17)
        Me._lblCoord_11.TabIndex = 61
        Me._lblCoord_11.Text = "Z coord"
        Me._lblCoord_11.Visible = False
        '
        '_lblCoord_10
        '
        Me._lblCoord_10.BackColor = System.Drawing.Color.Transparent
        Me._lblCoord_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCoord_10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCoord_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCoord.SetIndex(Me._lblCoord_10, CType(10, Short))
        Me._lblCoord_10.Location = New System.Drawing.Point(164, 264)
        Me._lblCoord_10.Name = "_lblCoord_10"
        Me._lblCoord_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCoord_10.Size = New System.Drawing.Size(49, 17)
        Me._lblCoord_10.TabIndex = 60
        Me._lblCoord_10.Text = "Y coord"
        '
        '_lblCoord_9
        '
        Me._lblCoord_9.BackColor = System.Drawing.Color.Transparent
        Me._lblCoord_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCoord_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCoord_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCoord.SetIndex(Me._lblCoord_9, CType(9, Short))
        Me._lblCoord_9.Location = New System.Drawing.Point(52, 264)
        Me._lblCoord_9.Name = "_lblCoord_9"
        Me._lblCoord_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCoord_9.Size = New System.Drawing.Size(49, 17)
        Me._lblCoord_9.TabIndex = 59
        Me._lblCoord_9.Text = "X coord"
        '
        '_lblVect_1
        '
        Me._lblVect_1.BackColor = System.Drawing.Color.Transparent
        Me._lblVect_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblVect_1.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblVect_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVect.SetIndex(Me._lblVect_1, CType(1, Short))
        Me._lblVect_1.Location = New System.Drawing.Point(16, 216)
        Me._lblVect_1.Name = "_lblVect_1"
        Me._lblVect_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblVect_1.Size = New System.Drawing.Size(65, 17)
        Me._lblVect_1.TabIndex = 58
        Me._lblVect_1.Text = "Vector B"
        '
        '_lblCoord_8
        '
        Me._lblCoord_8.BackColor = System.Drawing.Color.Transparent
        Me._lblCoord_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCoord_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCoord_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCoord.SetIndex(Me._lblCoord_8, CType(8, Short))
        Me._lblCoord_8.Location = New System.Drawing.Point(652, 136)
        Me._lblCoord_8.Name = "_lblCoord_8"
        Me._lblCoord_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCoord_8.Size = New System.Drawing.Size(49, 17)
        Me._lblCoord_8.TabIndex = 57
        Me._lblCoord_8.Text = "Phi"
        Me._lblCoord_8.Visible = False
        '
        '_lblCoord_7
        '
        Me._lblCoord_7.BackColor = System.Drawing.Color.Transparent
        Me._lblCoord_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCoord_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCoord_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCoord.SetIndex(Me._lblCoord_7, CType(7, Short))
        Me._lblCoord_7.Location = New System.Drawing.Point(652, 168)
        Me._lblCoord_7.Name = "_lblCoord_7"
        Me._lblCoord_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCoord_7.Size = New System.Drawing.Size(33, 17)
        Me._lblCoord_7.TabIndex = 56
        Me._lblCoord_7.Text = "Theta"
        '
        '_lblCoord_6
        '
        Me._lblCoord_6.BackColor = System.Drawing.Color.Transparent
        Me._lblCoord_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCoord_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCoord_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCoord.SetIndex(Me._lblCoord_6, CType(6, Short))
        Me._lblCoord_6.Location = New System.Drawing.Point(548, 168)
        Me._lblCoord_6.Name = "_lblCoord_6"
        Me._lblCoord_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCoord_6.Size = New System.Drawing.Size(49, 17)
        Me._lblCoord_6.TabIndex = 55
        Me._lblCoord_6.Text = "Radial"
        '
        '_lblCoord_5
        '
        Me._lblCoord_5.BackColor = System.Drawing.Color.Transparent
        Me._lblCoord_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCoord_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCoord_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCoord.SetIndex(Me._lblCoord_5, CType(5, Short))
        Me._lblCoord_5.Location = New System.Drawing.Point(396, 136)
        Me._lblCoord_5.Name = "_lblCoord_5"
        Me._lblCoord_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCoord_5.Size = New System.Drawing.Size(49, 17)
        Me._lblCoord_5.TabIndex = 54
        Me._lblCoord_5.Text = "H coord"
        Me._lblCoord_5.Visible = False
        '
        '_lblCoord_4
        '
        Me._lblCoord_4.BackColor = System.Drawing.Color.Transparent
        Me._lblCoord_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCoord_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCoord_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCoord.SetIndex(Me._lblCoord_4, CType(4, Short))
        Me._lblCoord_4.Location = New System.Drawing.Point(412, 168)
        Me._lblCoord_4.Name = "_lblCoord_4"
        Me._lblCoord_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCoord_4.Size = New System.Drawing.Size(33, 17)
        Me._lblCoord_4.TabIndex = 53
        Me._lblCoord_4.Text = "Theta"
        '
        '_lblCoord_3
        '
        Me._lblCoord_3.BackColor = System.Drawing.Color.Transparent
        Me._lblCoord_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCoord_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCoord_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCoord.SetIndex(Me._lblCoord_3, CType(3, Short))
        Me._lblCoord_3.Location = New System.Drawing.Point(308, 168)
        Me._lblCoord_3.Name = "_lblCoord_3"
        Me._lblCoord_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCoord_3.Size = New System.Drawing.Size(49, 17)
        Me._lblCoord_3.TabIndex = 52
        Me._lblCoord_3.Text = "Radial"
        '
        '_lblCoord_2
        '
        Me._lblCoord_2.BackColor = System.Drawing.Color.Transparent
        Me._lblCoord_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCoord_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCoord_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCoord.SetIndex(Me._lblCoord_2, CType(2, Short))
        Me._lblCoord_2.Location = New System.Drawing.Point(164, 136)
        Me._lblCoord_2.Name = "_lblCoord_2"
        Me._lblCoord_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCoord_2.Size = New System.Drawing.Size(49, 17)
        Me._lblCoord_2.TabIndex = 51
        Me._lblCoord_2.Text = "Z coord"
        Me._lblCoord_2.Visible = False
        '
        '_lblCoord_1
        '
        Me._lblCoord_1.BackColor = System.Drawing.Color.Transparent
        Me._lblCoord_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCoord_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCoord_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCoord.SetIndex(Me._lblCoord_1, CType(1, Short))
        Me._lblCoord_1.Location = New System.Drawing.Point(164, 168)
        Me._lblCoord_1.Name = "_lblCoord_1"
        Me._lblCoord_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCoord_1.Size = New System.Drawing.Size(49, 17)
        Me._lblCoord_1.TabIndex = 50
        Me._lblCoord_1.Text = "Y coord"
        '
        '_lblCrdType_2
        '
        Me._lblCrdType_2.BackColor = System.Drawing.Color.Transparent
        Me._lblCrdType_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCrdType_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCrdType_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCrdType.SetIndex(Me._lblCrdType_2, CType(2, Short))
        Me._lblCrdType_2.Location = New System.Drawing.Point(604, 60)
        Me._lblCrdType_2.Name = "_lblCrdType_2"
        Me._lblCrdType_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCrdType_2.Size = New System.Drawing.Size(81, 33)
        Me._lblCrdType_2.TabIndex = 49
        Me._lblCrdType_2.Text = "Spherical Coordinates"
        Me._lblCrdType_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblCrdType_1
        '
        Me._lblCrdType_1.BackColor = System.Drawing.Color.Transparent
        Me._lblCrdType_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCrdType_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCrdType_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCrdType.SetIndex(Me._lblCrdType_1, CType(1, Short))
        Me._lblCrdType_1.Location = New System.Drawing.Point(368, 60)
        Me._lblCrdType_1.Name = "_lblCrdType_1"
        Me._lblCrdType_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCrdType_1.Size = New System.Drawing.Size(81, 33)
        Me._lblCrdType_1.TabIndex = 48
        Me._lblCrdType_1.Text = "Cylindrical Coordinates"
        Me._lblCrdType_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblCrdType_0
        '
        Me._lblCrdType_0.BackColor = System.Drawing.Color.Transparent
        Me._lblCrdType_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCrdType_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCrdType_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCrdType.SetIndex(Me._lblCrdType_0, CType(0, Short))
        Me._lblCrdType_0.Location = New System.Drawing.Point(148, 60)
        Me._lblCrdType_0.Name = "_lblCrdType_0"
        Me._lblCrdType_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCrdType_0.Size = New System.Drawing.Size(81, 33)
        Me._lblCrdType_0.TabIndex = 47
        Me._lblCrdType_0.Text = "Cartesian Coordinates"
        Me._lblCrdType_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblCoord_0
        '
        Me._lblCoord_0.BackColor = System.Drawing.Color.Transparent
        Me._lblCoord_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCoord_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCoord_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCoord.SetIndex(Me._lblCoord_0, CType(0, Short))
        Me._lblCoord_0.Location = New System.Drawing.Point(52, 168)
        Me._lblCoord_0.Name = "_lblCoord_0"
        Me._lblCoord_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCoord_0.Size = New System.Drawing.Size(49, 17)
        Me._lblCoord_0.TabIndex = 46
        Me._lblCoord_0.Text = "X coord"
        '
        '_lblVect_0
        '
        Me._lblVect_0.BackColor = System.Drawing.Color.Transparent
        Me._lblVect_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblVect_0.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblVect_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVect.SetIndex(Me._lblVect_0, CType(0, Short))
        Me._lblVect_0.Location = New System.Drawing.Point(16, 120)
        Me._lblVect_0.Name = "_lblVect_0"
        Me._lblVect_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblVect_0.Size = New System.Drawing.Size(65, 17)
        Me._lblVect_0.TabIndex = 2
        Me._lblVect_0.Text = "Vector A"
        '
        'frmVectorMath
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(804, 604)
        Me.Controls.Add(Me._txtCoord_2)
        Me.Controls.Add(Me.cmdUpgrd)
        Me.Controls.Add(Me.cmdInfo)
        Me.Controls.Add(Me._txtMath_19)
        Me.Controls.Add(Me._txtMath_18)
        Me.Controls.Add(Me._txtMath_15)
        Me.Controls.Add(Me._txtMath_16)
        Me.Controls.Add(Me._txtMath_17)
        Me.Controls.Add(Me._txtMath_12)
        Me.Controls.Add(Me._txtMath_13)
        Me.Controls.Add(Me._txtMath_14)
        Me.Controls.Add(Me._txtMath_6)
        Me.Controls.Add(Me._txtMath_7)
        Me.Controls.Add(Me._txtMath_8)
        Me.Controls.Add(Me._txtMath_3)
        Me.Controls.Add(Me._txtMath_4)
        Me.Controls.Add(Me._txtMath_5)
        Me.Controls.Add(Me._txtMath_9)
        Me.Controls.Add(Me._txtMath_10)
        Me.Controls.Add(Me._txtMath_11)
        Me.Controls.Add(Me._txtMath_0)
        Me.Controls.Add(Me._txtMath_1)
        Me.Controls.Add(Me._txtMath_2)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me._optDimension_1)
        Me.Controls.Add(Me._optDimension_0)
        Me.Controls.Add(Me._txtCoord_17)
        Me.Controls.Add(Me._txtCoord_16)
        Me.Controls.Add(Me._txtCoord_15)
        Me.Controls.Add(Me._txtCoord_14)
        Me.Controls.Add(Me._txtCoord_13)
        Me.Controls.Add(Me._txtCoord_12)
        Me.Controls.Add(Me._txtCoord_11)
        Me.Controls.Add(Me._txtCoord_10)
        Me.Controls.Add(Me._txtCoord_9)
        Me.Controls.Add(Me._txtCoord_8)
        Me.Controls.Add(Me._txtCoord_7)
        Me.Controls.Add(Me._txtCoord_6)
        Me.Controls.Add(Me._txtCoord_5)
        Me.Controls.Add(Me._txtCoord_4)
        Me.Controls.Add(Me._txtCoord_3)
        Me.Controls.Add(Me._txtCoord_1)
        Me.Controls.Add(Me._txtCoord_0)
        Me.Controls.Add(Me._lblMath_16)
        Me.Controls.Add(Me._lblMath_13)
        Me.Controls.Add(Me._lblMath_4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me._lblMath_17)
        Me.Controls.Add(Me._lblMath_7)
        Me.Controls.Add(Me._lblMath_15)
        Me.Controls.Add(Me._lblMath_12)
        Me.Controls.Add(Me._lblMath_14)
        Me.Controls.Add(Me._lblMath_6)
        Me.Controls.Add(Me._lblMath_8)
        Me.Controls.Add(Me._lblMath_3)
        Me.Controls.Add(Me._lblMath_5)
        Me.Controls.Add(Me._lblMath_9)
        Me.Controls.Add(Me._lblMath_10)
        Me.Controls.Add(Me._lblMath_11)
        Me.Controls.Add(Me._lblMath_0)
        Me.Controls.Add(Me._lblMath_1)
        Me.Controls.Add(Me._lblMath_2)
        Me.Controls.Add(Me.Line9)
        Me.Controls.Add(Me.Line8)
        Me.Controls.Add(Me._Line7_6)
        Me.Controls.Add(Me._Line6_6)
        Me.Controls.Add(Me._lblVM_7)
        Me.Controls.Add(Me._Line7_5)
        Me.Controls.Add(Me._Line6_5)
        Me.Controls.Add(Me._lblVM_6)
        Me.Controls.Add(Me._lblVMOp_2)
        Me.Controls.Add(Me._Line7_4)
        Me.Controls.Add(Me._Line6_4)
        Me.Controls.Add(Me._lblVM_5)
        Me.Controls.Add(Me._Line7_3)
        Me.Controls.Add(Me._Line6_3)
        Me.Controls.Add(Me._lblVM_4)
        Me.Controls.Add(Me._lblVMOp_1)
        Me.Controls.Add(Me._Line7_2)
        Me.Controls.Add(Me._Line6_2)
        Me.Controls.Add(Me._lblVM_3)
        Me.Controls.Add(Me._Line7_1)
        Me.Controls.Add(Me._Line6_1)
        Me.Controls.Add(Me._lblVM_2)
        Me.Controls.Add(Me._lblVMOp_0)
        Me.Controls.Add(Me._Line7_13)
        Me.Controls.Add(Me._Line6_13)
        Me.Controls.Add(Me._lblVM_1)
        Me.Controls.Add(Me._Line7_0)
        Me.Controls.Add(Me._Line6_0)
        Me.Controls.Add(Me._lblVM_0)
        Me.Controls.Add(Me.Line5)
        Me.Controls.Add(Me.Line4)
        Me.Controls.Add(Me.Line3)
        Me.Controls.Add(Me.Line2)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me._lblCoord_17)
        Me.Controls.Add(Me._lblCoord_16)
        Me.Controls.Add(Me._lblCoord_15)
        Me.Controls.Add(Me._lblCoord_14)
        Me.Controls.Add(Me._lblCoord_13)
        Me.Controls.Add(Me._lblCoord_12)
        Me.Controls.Add(Me._lblCoord_11)
        Me.Controls.Add(Me._lblCoord_10)
        Me.Controls.Add(Me._lblCoord_9)
        Me.Controls.Add(Me._lblVect_1)
        Me.Controls.Add(Me._lblCoord_8)
        Me.Controls.Add(Me._lblCoord_7)
        Me.Controls.Add(Me._lblCoord_6)
        Me.Controls.Add(Me._lblCoord_5)
        Me.Controls.Add(Me._lblCoord_4)
        Me.Controls.Add(Me._lblCoord_3)
        Me.Controls.Add(Me._lblCoord_2)
        Me.Controls.Add(Me._lblCoord_1)
        Me.Controls.Add(Me._lblCrdType_2)
        Me.Controls.Add(Me._lblCrdType_1)
        Me.Controls.Add(Me._lblCrdType_0)
        Me.Controls.Add(Me._lblCoord_0)
        Me.Controls.Add(Me._lblVect_0)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(2, 22)
        Me.MaximizeBox = False
        Me.Name = "frmVectorMath"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Vector Math"
        Me.Frame1.ResumeLayout(False)
        CType(Me.Line6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCoord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCrdType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMath, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVMOp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optAng, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optDimension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCoord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMath, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
