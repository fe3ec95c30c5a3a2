Option Strict Off
Option Explicit On

Partial Class frmVectInfo
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents RichTextBox2 As AxRichTextLib.AxRichTextBox
	Public WithEvents _SSTab1_TabPage0 As System.Windows.Forms.TabPage
	Public WithEvents RichTextBox1 As AxRichTextLib.AxRichTextBox
	Public WithEvents _SSTab1_TabPage1 As System.Windows.Forms.TabPage
	Public WithEvents SSTab1 As System.Windows.Forms.TabControl
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmVectInfo))
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.ToolTip1.Active = True
		Me.SSTab1 = New System.Windows.Forms.TabControl
		Me._SSTab1_TabPage0 = New System.Windows.Forms.TabPage
		Me.RichTextBox2 = New AxRichTextLib.AxRichTextBox
		Me._SSTab1_TabPage1 = New System.Windows.Forms.TabPage
		Me.RichTextBox1 = New AxRichTextLib.AxRichTextBox
		CType(Me.RichTextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RichTextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Text = "Information and Instructions"
		Me.ClientSize = New System.Drawing.Size(601, 423)
		Me.Location = New System.Drawing.Point(4, 23)
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.ControlBox = True
		Me.Enabled = True
		Me.KeyPreview = False
		Me.MaximizeBox = True
		Me.MinimizeBox = True
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = True
		Me.HelpButton = False
		Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		Me.Name = "frmVectInfo"
		Me.SSTab1.Size = New System.Drawing.Size(585, 409)
		Me.SSTab1.Location = New System.Drawing.Point(8, 8)
		Me.SSTab1.TabIndex = 0
		Me.SSTab1.ItemSize = New System.Drawing.Size(42, 14)
		Me.SSTab1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SSTab1.Name = "SSTab1"
		Me._SSTab1_TabPage0.Text = "Information"
		Me.RichTextBox2.OcxState = CType(resources.GetObject("RichTextBox2.OcxState"), System.Windows.Forms.AxHost.State)
		Me.RichTextBox2.Size = New System.Drawing.Size(545, 369)
		Me.RichTextBox2.Location = New System.Drawing.Point(24, 32)
		Me.RichTextBox2.TabIndex = 2
		Me.RichTextBox2.Name = "RichTextBox2"
		Me._SSTab1_TabPage1.Text = "Instructions"
		Me.RichTextBox1.OcxState = CType(resources.GetObject("RichTextBox1.OcxState"), System.Windows.Forms.AxHost.State)
		Me.RichTextBox1.Size = New System.Drawing.Size(553, 377)
		Me.RichTextBox1.Location = New System.Drawing.Point(16, 24)
		Me.RichTextBox1.TabIndex = 1
		Me.RichTextBox1.Name = "RichTextBox1"
		Me.Controls.Add(SSTab1)
		Me.SSTab1.Controls.Add(_SSTab1_TabPage0)
		Me.SSTab1.Controls.Add(_SSTab1_TabPage1)
		Me._SSTab1_TabPage0.Controls.Add(RichTextBox2)
		Me._SSTab1_TabPage1.Controls.Add(RichTextBox1)
		CType(Me.RichTextBox1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RichTextBox2, System.ComponentModel.ISupportInitialize).EndInit()
	End Sub
#End Region 
End Class
