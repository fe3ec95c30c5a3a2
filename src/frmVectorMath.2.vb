Option Strict Off
Option Explicit On

Partial Friend Class frmVectorMath
	Inherits System.Windows.Forms.Form
End Class
