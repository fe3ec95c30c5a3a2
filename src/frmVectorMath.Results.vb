' Computes results from two vectors on the form and clears the inputs and results. VectorMath
' reads vector A from txtCoord(0)-(2) and vector B from txtCoord(9)-(11). It writes their sum, the
' CFill values derived from that sum, the scalar product and the angle into txtMath, and in 3D it
' also writes the cross product and its CFill values. ClrVectA and ClrVectB unbold their half of
' txtCoord and can empty it. When they empty it, they also call ClrMath, which blanks every result
' box and resets VectorM.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmVectorMath
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Each value is shown with fewer decimals as it grows, from four decimals at or below 1 down
	''' to none above 1000. This keeps roughly four or five significant digits, so 5.67891 shows as
	''' "5.679".
	''' </summary>
	Private Sub VectorMath()
		
		Dim VecAngle, UnitV As Double
		Dim I As Integer
		Dim VectM As Double
		Dim VectL(2) As Double
		Dim VectS(5) As Double
		Dim UseZ As Boolean
		
		' CDbl throws on an empty or non-numeric box, so the x and y boxes of both vectors must
		' hold numbers before this runs.
		VectL(0) = CDbl(txtCoord(0).Text) + CDbl(txtCoord(9).Text)
		If Math.Abs(VectL(0)) > 1000 Then
			txtMath(0).Text = VB6.Format(VectL(0), "0")
		ElseIf Math.Abs(VectL(0)) > 100 Then 
			txtMath(0).Text = VB6.Format(VectL(0), "0.0")
		ElseIf Math.Abs(VectL(0)) > 10 Then 
			txtMath(0).Text = VB6.Format(VectL(0), "0.00")
		ElseIf Math.Abs(VectL(0)) > 1 Then 
			txtMath(0).Text = VB6.Format(VectL(0), "0.000")
		Else
			txtMath(0).Text = VB6.Format(VectL(0), "0.0000")
		End If
		
		VectL(1) = CDbl(txtCoord(1).Text) + CDbl(txtCoord(10).Text)
		If Math.Abs(VectL(1)) > 1000 Then
			txtMath(1).Text = VB6.Format(VectL(1), "0")
		ElseIf Math.Abs(VectL(1)) > 100 Then 
			txtMath(1).Text = VB6.Format(VectL(1), "0.0")
		ElseIf Math.Abs(VectL(1)) > 10 Then 
			txtMath(1).Text = VB6.Format(VectL(1), "0.00")
		ElseIf Math.Abs(VectL(1)) > 1 Then 
			txtMath(1).Text = VB6.Format(VectL(1), "0.000")
		Else
			txtMath(1).Text = VB6.Format(VectL(1), "0.0000")
		End If
		
		' In 2D, or when either z box is empty, the z sum is 0 and txtMath(2) keeps its old text;
		' A.B then leaves z out and A x B is not computed.
		UseZ = Dim3 And txtCoord(2).Text <> "" And txtCoord(11).Text <> ""
		If Not UseZ Then
			VectL(2) = 0
		Else
			VectL(2) = CDbl(txtCoord(2).Text) + CDbl(txtCoord(11).Text)
			If Math.Abs(VectL(2)) > 1000 Then
				txtMath(2).Text = VB6.Format(VectL(2), "0")
			ElseIf Math.Abs(VectL(2)) > 100 Then 
				txtMath(2).Text = VB6.Format(VectL(2), "0.0")
			ElseIf Math.Abs(VectL(2)) > 10 Then 
				txtMath(2).Text = VB6.Format(VectL(2), "0.00")
			ElseIf Math.Abs(VectL(2)) > 1 Then 
				txtMath(2).Text = VB6.Format(VectL(2), "0.000")
			Else
				txtMath(2).Text = VB6.Format(VectL(2), "0.0000")
			End If
		End If
		
		' CFill is given the sum vector, and its six outputs fill txtMath(3)-(8) in order.
		Call CFill(VectL, VectS)
		
		For I = 0 To 5
			If Math.Abs(VectS(I)) > 1000 Then
				txtMath(I + 3).Text = VB6.Format(VectS(I), "0")
			ElseIf Math.Abs(VectS(I)) > 100 Then 
				txtMath(I + 3).Text = VB6.Format(VectS(I), "0.0")
			ElseIf Math.Abs(VectS(I)) > 10 Then 
				txtMath(I + 3).Text = VB6.Format(VectS(I), "0.00")
			ElseIf Math.Abs(VectS(I)) > 1 Then 
				txtMath(I + 3).Text = VB6.Format(VectS(I), "0.000")
			Else
				txtMath(I + 3).Text = VB6.Format(VectS(I), "0.0000")
			End If
		Next 
		
		' calc Scalar Product
		
		VectM = CDbl(txtCoord(0).Text) * CDbl(txtCoord(9).Text) + CDbl(txtCoord(1).Text) * CDbl(txtCoord(10).Text)
		If UseZ Then VectM = VectM + CDbl(txtCoord(2).Text) * CDbl(txtCoord(11).Text)
		
		If Math.Abs(VectM) > 1000 Then
			txtMath(19).Text = VB6.Format(VectM, "0")
		ElseIf Math.Abs(VectM) > 100 Then 
			txtMath(19).Text = VB6.Format(VectM, "0.0")
		ElseIf Math.Abs(VectM) > 10 Then 
			txtMath(19).Text = VB6.Format(VectM, "0.00")
		ElseIf Math.Abs(VectM) > 1 Then 
			txtMath(19).Text = VB6.Format(VectM, "0.000")
		Else
			txtMath(19).Text = VB6.Format(VectM, "0.0000")
		End If
		
		' The ratio is turned into an angle with the identity arccos(u) = atan(-u / sqrt(1 - u^2))
		' + pi/2. For example, u = 0.5 gives atan(-0.5774) + 1.5708 = -0.5236 + 1.5708 = 1.0472
		' radians, which is 60 degrees.
		UnitV = VectM / CDbl(txtCoord(6).Text) / CDbl(txtCoord(15).Text)
		' A value at or beyond 1 or -1, which rounding can produce, would make Sqrt(1 - UnitV ^ 2)
		' invalid, so it counts as a zero or a straight angle.
		If UnitV >= 1 Then
			VecAngle = 0
		ElseIf UnitV <= -1 Then
			VecAngle = PI
		Else
			VecAngle = Math.Atan(-UnitV / Math.Sqrt(1 - UnitV ^ 2)) + 2 * Math.Atan(1)
		End If
		
		' AngType 0 shows degrees, 1 shows radians and 2 shows gon, where pi equals 200. For any
		' other AngType value, txtMath(18) keeps its old text.
		If AngType = 0 Then txtMath(18).Text = VB6.Format(VecAngle / PI * 180, "#0.00")
		
		If AngType = 1 Then txtMath(18).Text = VB6.Format(VecAngle, "0.0000")
		
		If AngType = 2 Then txtMath(18).Text = VB6.Format(VecAngle / PI * 200, "#0.00")
		
		' VectorM is set once the sum, scalar product and angle are shown, even in 2D, where no
		' cross product follows.
		VectorM = True
		
		If Not UseZ Then Exit Sub
		
		' VectL, which still holds the sum, is overwritten with A x B, computed component by
		' component. For example, A = (1,0,0) and B = (0,1,0) give (0,0,1).
		VectL(0) = CDbl(txtCoord(1).Text) * CDbl(txtCoord(11).Text) - CDbl(txtCoord(2).Text) * CDbl(txtCoord(10).Text)
		If Math.Abs(VectL(0)) > 1000 Then
			txtMath(9).Text = VB6.Format(VectL(0), "0")
		ElseIf Math.Abs(VectL(0)) > 100 Then 
			txtMath(9).Text = VB6.Format(VectL(0), "0.0")
		ElseIf Math.Abs(VectL(0)) > 10 Then 
			txtMath(9).Text = VB6.Format(VectL(0), "0.00")
		ElseIf Math.Abs(VectL(0)) > 1 Then 
			txtMath(9).Text = VB6.Format(VectL(0), "0.000")
		Else
			txtMath(9).Text = VB6.Format(VectL(0), "0.0000")
		End If
		
		VectL(1) = CDbl(txtCoord(2).Text) * CDbl(txtCoord(9).Text) - CDbl(txtCoord(0).Text) * CDbl(txtCoord(11).Text)
		If Math.Abs(VectL(1)) > 1000 Then
			txtMath(10).Text = VB6.Format(VectL(1), "0")
		ElseIf Math.Abs(VectL(1)) > 100 Then 
			txtMath(10).Text = VB6.Format(VectL(1), "0.0")
		ElseIf Math.Abs(VectL(1)) > 10 Then 
			txtMath(10).Text = VB6.Format(VectL(1), "0.00")
		ElseIf Math.Abs(VectL(1)) > 1 Then 
			txtMath(10).Text = VB6.Format(VectL(1), "0.000")
		Else
			txtMath(10).Text = VB6.Format(VectL(1), "0.0000")
		End If
		
		VectL(2) = CDbl(txtCoord(0).Text) * CDbl(txtCoord(10).Text) - CDbl(txtCoord(1).Text) * CDbl(txtCoord(9).Text)
		If Math.Abs(VectL(2)) > 1000 Then
			txtMath(11).Text = VB6.Format(VectL(2), "0")
		ElseIf Math.Abs(VectL(2)) > 100 Then 
			txtMath(11).Text = VB6.Format(VectL(2), "0.0")
		ElseIf Math.Abs(VectL(2)) > 10 Then 
			txtMath(11).Text = VB6.Format(VectL(2), "0.00")
		ElseIf Math.Abs(VectL(2)) > 1 Then 
			txtMath(11).Text = VB6.Format(VectL(2), "0.000")
		Else
			txtMath(11).Text = VB6.Format(VectL(2), "0.0000")
		End If
		
		' This time CFill is given the cross product, and its six outputs go to txtMath(12)-(17).
		Call CFill(VectL, VectS)
		
		For I = 0 To 5
			If Math.Abs(VectS(I)) > 1000 Then
				txtMath(I + 12).Text = VB6.Format(VectS(I), "0")
			ElseIf Math.Abs(VectS(I)) > 100 Then 
				txtMath(I + 12).Text = VB6.Format(VectS(I), "0.0")
			ElseIf Math.Abs(VectS(I)) > 10 Then 
				txtMath(I + 12).Text = VB6.Format(VectS(I), "0.00")
			ElseIf Math.Abs(VectS(I)) > 1 Then 
				txtMath(I + 12).Text = VB6.Format(VectS(I), "0.000")
			Else
				txtMath(I + 12).Text = VB6.Format(VectS(I), "0.0000")
			End If
		Next 
		
	End Sub
	
	
	''' <summary>
	''' When Rng is 1, vector A's boxes txtCoord(0)-(8) are emptied and all results are cleared. Any
	''' other Rng only removes bold from those boxes.
	''' </summary>
	Private Sub ClrVectA(ByRef Rng As Short)
		
		Dim I As Integer
		
		For I = 0 To 8
			If Rng = 1 Then txtCoord(I).Text = ""
			txtCoord(I).Font = VB6.FontChangeBold(txtCoord(I).Font, False)
		Next 
		
		' In a single-line If, both statements after the colon run only when Rng is 1.
		If Rng = 1 Then VectorA = False : Call ClrMath()
		
	End Sub
	
	
	''' <summary>
	''' This mirrors ClrVectA for vector B's boxes txtCoord(9)-(17).
	''' </summary>
	Private Sub ClrVectB(ByRef Rng As Short)
		
		Dim I As Integer
		
		For I = 9 To 17
			If Rng = 1 Then txtCoord(I).Text = ""
			txtCoord(I).Font = VB6.FontChangeBold(txtCoord(I).Font, False)
		Next 
		
		If Rng = 1 Then VectorB = False : Call ClrMath()
		
	End Sub
	
	Private Sub ClrMath()
		
		Dim I As Integer
		
		For I = 0 To 19
			txtMath(I).Text = ""
		Next 
		' VectorM is True only while VectorMath's results are on screen.
		VectorM = False
		
	End Sub
End Class
