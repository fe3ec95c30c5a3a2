Friend Partial Class frmVectorMath
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents txtMath As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtCoord As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents optDimension As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optAng As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents lblVect As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblVMOp As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblVM As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblMath As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblCrdType As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblCoord As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Line7 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Line6 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents _lblVect_0 As System.Windows.Forms.Label
	Public WithEvents _lblCoord_0 As System.Windows.Forms.Label
	Public WithEvents _lblCrdType_0 As System.Windows.Forms.Label
	Public WithEvents _lblCrdType_1 As System.Windows.Forms.Label
	Public WithEvents _lblCrdType_2 As System.Windows.Forms.Label
	Public WithEvents _lblCoord_1 As System.Windows.Forms.Label
	Public WithEvents _lblCoord_2 As System.Windows.Forms.Label
	Public WithEvents _lblCoord_3 As System.Windows.Forms.Label
	Public WithEvents _lblCoord_4 As System.Windows.Forms.Label
	Public WithEvents _lblCoord_5 As System.Windows.Forms.Label
	Public WithEvents _lblCoord_6 As System.Windows.Forms.Label
	Public WithEvents _lblCoord_7 As System.Windows.Forms.Label
	Public WithEvents _lblCoord_8 As System.Windows.Forms.Label
	Public WithEvents _lblVect_1 As System.Windows.Forms.Label
	Public WithEvents _lblCoord_9 As System.Windows.Forms.Label
	Public WithEvents _lblCoord_10 As System.Windows.Forms.Label
	Public WithEvents _lblCoord_11 As System.Windows.Forms.Label
	Public WithEvents _lblCoord_12 As System.Windows.Forms.Label
#End Region
End Class
