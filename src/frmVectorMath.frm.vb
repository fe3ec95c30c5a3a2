' Converts two vectors, A and B, between Cartesian, cylindrical (modulus, azimuth, height) and
' spherical (modulus, azimuth, polar angle) coordinates, and hands them to VectorMath once both
' are entered. Coordinate boxes 0 to 8 belong to A and 9 to 17 to B, with triples starting at
' offsets 0, 3 and 6. When a box is left, txtCoord_Leave reads its triple, calls CFill, RFill or
' SFill to get six values, and writes them into the other two triples. The form shares Dim3,
' AngType (0 degrees, 1 radians, 2 grads) and the VectorA, VectorB, VectorM and Upgrd flags across
' its handlers. Load sets Upgrd before FormInit, and a change of angle unit rewrites the shown
' angles through ModAng before AngType moves to the new unit.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmVectorMath
	Inherits System.Windows.Forms.Form
#Region "Upgrade Support "
	''' <summary>
	''' Returns one shared form, building a new one when none is held or the held one was disposed;
	''' m_InitializingDefInstance is True only while the constructor runs, and the setter replaces
	''' the held instance.
	''' </summary>
	Public Shared Property DefInstance() As frmVectorMath
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmVectorMath()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
	'
	'*** VECTOR MATH ***
	'
	'Executable Name:                      VectorMath
	'Executable-No.:                       M1B1
	'
	'
	'
	'
	'
	'SAVE AREA FOR COORDINATES##################
	'
	'###########################################
	'
	'
	'
	'
	'
	'***DIMENSION FORM INITIALIZATION***
	'
    Private Sub cmdUpgrd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUpgrd.Click
        ' Only a True result switches to the upgraded layout, and FormInit then shows the extra
        ' fields at once on the open form.
        If Upgrade(ExecName, ExecID) = True Then
            Upgrd = True
            FormInit()
        End If
    End Sub
	'
	'
	'
	Private Sub frmVectorMath_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		'
		'***** VALID UPGRADE CHECK *****
        If ValidPWD(ExecName, ExecID) = True Then
            ' Upgrd must be decided before FormInit below, which does nothing unless it is True.
            Upgrd = True
        Else
            Upgrd = False
        End If
		'
		'***FORM INITIALIZATION***
		FormInit()
	End Sub
	'
	'
	'
	Private Sub FormInit()
		'
		'##########################################
        If Upgrd = True Then
            ' When Upgrd is False nothing in this block runs and the form keeps the layout it was
            ' built with.
            cmdUpgrd.Visible = False

            'display higher dimension

            Dim I As Integer
            I = 2
            Do
                If I < 9 Then
                    lblMath(I).Visible = True
                    txtMath(I).Visible = True
                End If
                lblCoord(I).Visible = True
                txtCoord(I).Visible = True
                I = I + 3
            Loop Until I > 17

            For I = 9 To 17
                lblMath(I).Visible = True
                txtMath(I).Visible = True
            Next I

            ' Checking option 1 raises optDimension_CheckedChanged, which shows every 3D box, sets
            ' Dim3 True and clears the math section.
            optDimension(1).Enabled = True
            optDimension(1).Checked = True
        End If
	End Sub
	'
	'
	'
    Private Sub cmdInfo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdInfo.Click
        frmVectInfo.DefInstance.Show()
    End Sub
	'
	'
	'#########################################
    Private Sub optAng_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optAng.CheckedChanged
        ' CheckedChanged fires both for the option being cleared and for the one being set; only
        ' the newly checked one acts, and its index is the new angle unit.
        If eventSender.Checked Then
            Dim Index As Short = optAng.GetIndex(eventSender)
            Dim Box As Integer

            'alter unit values of vector A

            If VectorA = True Then
                For Idx As Integer = 1 To 3
                    ' Boxes 4, 7 and 8 hold the cylindrical azimuth and both spherical angles of
                    ' A; 13, 16 and 17 are the same boxes for B.
                    Box = Choose(Idx, 4, 7, 8)
                    txtCoord(Box).Text = ModAng(txtCoord(Box).Text, Index)
                    If VectorM = True Then
                        txtMath(Box).Text = ModAng(txtMath(Box).Text, Index)
                    End If
                Next Idx
            End If

            'alter unit values of vector B

            If VectorB = True Then
                For Idx As Integer = 1 To 3
                    Box = Choose(Idx, 13, 16, 17)
                    txtCoord(Box).Text = ModAng(txtCoord(Box).Text, Index)
                    If VectorM And Dim3 Then
                        txtMath(Box).Text = ModAng(txtMath(Box).Text, Index)
                    End If
                Next Idx
            End If
            ' Math box 18 is converted as well, whatever Dim3 is.
            If VectorM = True Then txtMath(18).Text = ModAng(txtMath(18).Text, Index)

            ' AngType changes last because ModAng reads it as the unit the values are still in;
            ' setting it first would convert from the wrong unit.
            AngType = Index
        End If
    End Sub
    '
    Private Function ModAng(ByRef Angle As Double, ByRef ModNew As Short) As Single
        ' Converts from the unit in AngType to ModNew, where 200 grads or PI radians make a half
        ' turn; for example AngType 0, ModNew 2 and 90 give 90 / 180 * 200 = 100. Box text reaches
        ' the Double parameter by implicit conversion, the result is Single, and when ModNew
        ' equals AngType no branch assigns, so 0 is returned.
        If AngType = 2 Then
            If ModNew = 0 Then
                ModAng = Angle / 200 * 180
            End If
            If ModNew = 1 Then
                ModAng = Angle / 200 * PI
            End If
        ElseIf AngType = 1 Then
            If ModNew = 0 Then
                ModAng = (Angle / PI) * 180
            End If
            If ModNew = 2 Then
                ModAng = (Angle / PI) * 200
            End If
        Else
            If ModNew = 1 Then
                ModAng = Angle / 180 * PI
            End If
            If ModNew = 2 Then
                ModAng = Angle / 180 * 200
            End If
        End If
    End Function
    '
    '
    '#########################################
    Private Sub optDimension_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optDimension.CheckedChanged
        If eventSender.Checked Then
            Dim Index As Short = optDimension.GetIndex(eventSender)

            ' Index 0 is 2D: it hides the z boxes 2 and 11, boxes 5 to 8 and 14 to 17 (cylindrical
            ' height and the spherical triple) and math boxes 5 to 17; both branches end by
            ' clearing the math section.
            If Index = 0 Then
                lblCoord(2).Visible = False
                txtCoord(2).Visible = False
                lblCoord(11).Visible = False
                txtCoord(11).Visible = False
                Dim I As Integer
                For I = 5 To 8
                    lblCoord(I).Visible = False
                    txtCoord(I).Visible = False
                    lblCoord(I + 9).Visible = False
                    txtCoord(I + 9).Visible = False
                Next I
                For I = 5 To 17
                    lblMath(I).Visible = False
                    txtMath(I).Visible = False
                Next I
                Dim3 = False
            ElseIf Index = 1 Then
                lblCoord(2).Visible = True
                txtCoord(2).Visible = True
                lblCoord(11).Visible = True
                txtCoord(11).Visible = True
                Dim I As Integer
                For I = 5 To 8
                    lblCoord(I).Visible = True
                    txtCoord(I).Visible = True
                    lblCoord(I + 9).Visible = True
                    txtCoord(I + 9).Visible = True
                Next I
                For I = 5 To 17
                    lblMath(I).Visible = True
                    txtMath(I).Visible = True
                Next I
                Dim3 = True
            End If

            'Clear mathematic section

            Call ClrMath()
        End If
    End Sub
    '
    Private Sub txtCoord_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCoord.Enter
		Dim Index As Short = txtCoord.GetIndex(eventSender)
		' Selecting from 0 with length 9 highlights the entry so typing replaces it; longer text
		' is only partly selected.
		txtCoord(Index).SelectionStart = 0
		txtCoord(Index).SelectionLength = 9
	End Sub
    '
    Private Sub txtCoord_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCoord.Leave
        ' Val1 receives the triple read from the boxes and Val2 the six converted values.
        Dim Index As Short = txtCoord.GetIndex(eventSender)
        Dim I As Integer
        Dim Val1(2) As Double
        Dim Val2(5) As Double
        Dim Bas As Short
		'
		'Clear Math-Area if entry became erased
		'
		If txtCoord(Index).Text = "" Then
			' An emptied box clears its vector with argument 1 and stops, so no conversion runs on
			' a blank entry.
			If Index < 9 Then
				ClrVectA(1)
			End If
			If Index >= 9 Then
                ClrVectB(1)
            End If
            Exit Sub
        End If
		'
		'Enter following values zero if entry-field is empty
		'
		If Dim3 = False Then
			' In 2D the hidden third field is filled so that CSng gets a number: z and H are 0, and
			' the polar angle of a vector in the plane is a right angle in the current unit.
			' Nothing converts until both visible fields of the triple are filled.
			If Index = 0 Or Index = 3 Or Index = 6 Or Index = 9 Or Index = 12 Or Index = 15 Then
                If txtCoord(Index + 1).Text = "" Then Exit Sub
                txtCoord(Index + 2).Text = IIf(Index Mod 9 = 6, Choose(AngType + 1, 90, PI / 2, 100), 0)
            ElseIf Index = 1 Or Index = 4 Or Index = 7 Or Index = 10 Or Index = 13 Or Index = 16 Then
				If txtCoord(Index - 1).Text = "" Then Exit Sub
				txtCoord(Index + 1).Text = IIf(Index Mod 9 = 7, Choose(AngType + 1, 90, PI / 2, 100), 0)
            ElseIf Index = 2 Or Index = 5 Or Index = 8 Or Index = 11 Or Index = 14 Or Index = 17 Then
            End If
        Else
            ' In 3D nothing converts until all three boxes of the triple hold text.
            If Index = 0 Or Index = 3 Or Index = 6 Or Index = 9 Or Index = 12 Or Index = 15 Then
                If txtCoord(Index + 1).Text = "" Or _
                txtCoord(Index + 2).Text = "" Then Exit Sub
            ElseIf Index = 1 Or Index = 4 Or Index = 7 Or Index = 10 Or Index = 13 Or Index = 16 Then
                If txtCoord(Index - 1).Text = "" Or _
                txtCoord(Index + 1).Text = "" Then Exit Sub
            ElseIf Index = 2 Or Index = 5 Or Index = 8 Or Index = 11 Or Index = 14 Or Index = 17 Then
                If txtCoord(Index - 2).Text = "" Or _
                txtCoord(Index - 1).Text = "" Then Exit Sub
            End If
        End If
        '
        '
        'Basic-Program Selection
        '
        '
        If Index >= 9 Then
            ' Bas shifts every box index by 9 for vector B, so one block of code serves both
            ' vectors; the vector's flag is set and its clear routine runs with 0 before the new
            ' values are written.
            Bas = 9
            VectorB = True
            ClrVectB(0)
        Else
            Bas = 0
            VectorA = True
            ClrVectA(0)
        End If
        '
        'Calculations performed with Basic-Program
        '
		Select Case Index
            ' Cartesian entries have no case body and fall through to the CFill block after End
            ' Select.
            Case 0, 1, 2, 9, 10, 11
            Case 3, 4, 5, 12, 13, 14
                ' CSng rounds each entry to single precision before it is stored in the Double
                ' array.
                Val1(0) = CSng(txtCoord(3 + Bas).Text)
                Val1(1) = CSng(txtCoord(4 + Bas).Text)
                Val1(2) = CSng(txtCoord(5 + Bas).Text)
                ' RFill returns x, y, z in Val2(0 to 2) and the spherical triple in Val2(3 to 5);
                ' the loops write them to boxes 0 to 2 and 6 to 8, leaving the typed boxes 3 to 5
                ' as entered but bold.
                RFill(Val1, Val2)
                For I = 0 To 2
                    If I < 3 Then
                        txtCoord(I + 3 + Bas).Font = VB6.FontChangeBold(txtCoord(I + 3 + Bas).Font, True)
                    End If
                    ' Decimals shrink as magnitude grows: above 1000 none, above 100 one, above 10
                    ' two, above 1 three, otherwise four; 12.3456 shows as 12.35 and 0.5 as
                    ' 0.5000.
                    If System.Math.Abs(Val2(I)) > 1000 Then
                        txtCoord(I + Bas).Text = VB6.Format(Val2(I), "0")
                    ElseIf System.Math.Abs(Val2(I)) > 100 Then
                        txtCoord(I + Bas).Text = VB6.Format(Val2(I), "0.0")
                    ElseIf System.Math.Abs(Val2(I)) > 10 Then
                        txtCoord(I + Bas).Text = VB6.Format(Val2(I), "0.00")
                    ElseIf System.Math.Abs(Val2(I)) > 1 Then
                        txtCoord(I + Bas).Text = VB6.Format(Val2(I), "0.000")
                    Else
                        txtCoord(I + Bas).Text = VB6.Format(Val2(I), "0.0000")
                    End If
                Next I
                For I = 3 To 5
                    If System.Math.Abs(Val2(I)) > 1000 Then
                        txtCoord(3 + I + Bas).Text = VB6.Format(Val2(I), "0")
                    ElseIf System.Math.Abs(Val2(I)) > 100 Then
                        txtCoord(3 + I + Bas).Text = VB6.Format(Val2(I), "0.0")
                    ElseIf System.Math.Abs(Val2(I)) > 10 Then
                        txtCoord(3 + I + Bas).Text = VB6.Format(Val2(I), "0.00")
                    ElseIf System.Math.Abs(Val2(I)) > 1 Then
                        txtCoord(3 + I + Bas).Text = VB6.Format(Val2(I), "0.000")
                    Else
                        txtCoord(3 + I + Bas).Text = VB6.Format(Val2(I), "0.0000")
                    End If
                Next I
                ' VectorMath runs only after both vectors have been entered; Exit Sub keeps the
                ' CFill block below from running.
                If VectorA = True And VectorB = True Then VectorMath()
                Exit Sub
            Case 6, 7, 8, 15, 16, 17 'Spheric -> Cartesia
                ' The jump skips the CFill block.
                GoTo L1
        End Select
        Val1(0) = CSng(txtCoord(0 + Bas).Text)
        Val1(1) = CSng(txtCoord(1 + Bas).Text)
        Val1(2) = CSng(txtCoord(2 + Bas).Text)
        ' CFill returns the cylindrical triple then the spherical triple, written to boxes 3 to 8;
        ' the Cartesian boxes become bold and the written boxes lose bold.
        CFill(Val1, Val2)
        For I = 0 To 5
            If I < 3 Then
                txtCoord(I + Bas).Font = VB6.FontChangeBold(txtCoord(I + Bas).Font, True)
            End If
            txtCoord(3 + I + Bas).Font = VB6.FontChangeBold(txtCoord(3 + I + Bas).Font, False)
            If System.Math.Abs(Val2(I)) > 1000 Then
                txtCoord(3 + I + Bas).Text = VB6.Format(Val2(I), "0")
            Else
                If System.Math.Abs(Val2(I)) > 100 Then
                    txtCoord(3 + I + Bas).Text = VB6.Format(Val2(I), "0.0")
                Else
                    If System.Math.Abs(Val2(I)) > 10 Then
                        txtCoord(3 + I + Bas).Text = VB6.Format(Val2(I), "0.00")
                    Else
                        If System.Math.Abs(Val2(I)) > 1 Then
                            txtCoord(3 + I + Bas).Text = VB6.Format(Val2(I), "0.000")
                        Else
                            txtCoord(3 + I + Bas).Text = VB6.Format(Val2(I), "0.0000")
                        End If
                    End If
                End If
            End If
        Next I
        If VectorA = True And VectorB = True Then VectorMath()
        ' Exit Sub keeps the SFill block from running.
        Exit Sub
L1:
        Val1(0) = CSng(txtCoord(6 + Bas).Text)
        Val1(1) = CSng(txtCoord(7 + Bas).Text)
        Val1(2) = CSng(txtCoord(8 + Bas).Text)
        ' SFill returns x, y, z and then the cylindrical triple, written to boxes 0 to 5.
        SFill(Val1, Val2)
        For I = 0 To 5
            If I < 3 Then
                txtCoord(I + 6 + Bas).Font = VB6.FontChangeBold(txtCoord(I + 6 + Bas).Font, True)
            End If
            If System.Math.Abs(Val2(I)) > 1000 Then
                txtCoord(I + Bas).Text = VB6.Format(Val2(I), "0")
            Else
                If System.Math.Abs(Val2(I)) > 100 Then
                    txtCoord(I + Bas).Text = VB6.Format(Val2(I), "0.0")
                Else
                    If System.Math.Abs(Val2(I)) > 10 Then
                        txtCoord(I + Bas).Text = VB6.Format(Val2(I), "0.00")
                    Else
                        If System.Math.Abs(Val2(I)) > 1 Then
                            txtCoord(I + Bas).Text = VB6.Format(Val2(I), "0.000")
                        Else
                            txtCoord(I + Bas).Text = VB6.Format(Val2(I), "0.0000")
                        End If
                    End If
                End If
            End If
        Next I
        If VectorA = True And VectorB = True Then VectorMath()
    End Sub
    '
    '
    'Conversion Form Cartesia to Spheric
    '
    '
    Private Sub CFill(ByRef VOrig() As Double, ByRef VConv() As Double)
        ' VOrig holds x, y, z; VConv gets the cylindrical modulus, azimuth and height in 0 to 2
        ' and the spherical modulus, azimuth and polar angle in 3 to 5, angles in the AngType
        ' unit.
        Dim Angle As Double

        'calculate modulus

        VConv(0) = Math.Sqrt(VOrig(0) ^ 2 + VOrig(1) ^ 2)

        'calculate angle

        If VOrig(0) = 0 Then
            Angle = IIf(VOrig(1) < 0, -PI / 2, PI / 2)
        Else
            ' Atan only returns values between -90 and 90 degrees; x = 0 is taken as 90 degrees,
            ' or -90 below the x axis.
            Angle = Math.Atan(VOrig(1) / VOrig(0))
        End If
        If VOrig(0) < 0 Then
            ' For x below 0 the Atan result is moved into the left half plane: x = -1, y = 1 gives
            ' atan(-1) = -PI/4, then PI - PI/4 = 3PI/4 (135 degrees); x = -1, y = -1 gives atan(1)
            ' = PI/4, then -(PI - PI/4) = -3PI/4; x = -1, y = 0 gives -PI.
            Angle = (PI + IIf(VOrig(1) > 0, 1, -1) * Angle) * IIf(VOrig(1) > 0, 1, -1)
        End If

        'Calculate modul and angle in 2-dimension
        'convert angle to fitting unit

        If AngType = 0 Then
            VConv(1) = (Angle / PI) * 180
        End If
        If AngType = 1 Then
            VConv(1) = Angle
        End If
        If AngType = 2 Then
            VConv(1) = (Angle / PI) * 200
        End If

        ' The height is kept only in 3D; in 2D it is 0 whatever VOrig(2) holds.
        If Dim3 = False Or VOrig(2) = 0 Then
            VConv(2) = 0
        Else
            VConv(2) = VOrig(2)
        End If

        'Calculate modulus in 3-dimension

        VConv(3) = Math.Sqrt(VOrig(0) ^ 2 + VOrig(1) ^ 2 + IIf(Dim3, VOrig(2) ^ 2, 0))
        ' The azimuth is the same in both systems, so it is copied.
        VConv(4) = VConv(1)

        ' With no height the vector lies in the xy plane, so the polar angle is a right angle.
        If Dim3 = False Or VOrig(2) = 0 Then

            'angle in 3-dimension

            If AngType = 0 Then
                VConv(5) = 90
            End If
            If AngType = 1 Then
                VConv(5) = PI / 2
            End If
            If AngType = 2 Then
                VConv(5) = 100
            End If
        Else

            'angle in 3-dimension

            Angle = Math.Atan(Math.Sqrt(VOrig(0) ^ 2 + VOrig(1) ^ 2) / VOrig(2))
            ' Atan(r / z) is negative for z below 0, and adding PI puts the angle past a right
            ' angle: x = 3, y = 0, z = -4 gives atan(-0.75), about -0.6435, plus PI, about 2.498
            ' radians or 143.13 degrees.
            If VOrig(2) < 0 Then
                Angle = PI + Angle
            End If
            If AngType = 0 Then
                VConv(5) = Angle / PI * 180
            End If
            If AngType = 1 Then
                VConv(5) = Angle
            End If
            If AngType = 2 Then
                VConv(5) = Angle / PI * 200
            End If
        End If
    End Sub
    '
    '
    'Conversion Form Spheric to Cartesia
    '
    '
    Private Sub RFill(ByRef VOrig() As Double, ByRef VConv() As Double)
        ' VOrig holds modulus, azimuth in the AngType unit and height; VConv gets x, y, z, then
        ' spherical modulus, azimuth and polar angle. Modulus 3, azimuth 90 degrees and height 4
        ' give x near 0, y = 3, z = 4, modulus 5 and polar angle atan(3 / 4), about 36.87 degrees.
        Dim Angle As Double

        If AngType = 0 Then
            Angle = (VOrig(1) / 180) * PI
        End If
        If AngType = 1 Then
            Angle = VOrig(1)
        End If
        If AngType = 2 Then
            Angle = (VOrig(1) / 200) * PI
        End If

        'calculate X & Y in 2-dimension
        'Calculate cartesia in 2-dimension

        VConv(0) = VOrig(0) * Math.Cos(Angle)
        VConv(1) = VOrig(0) * Math.Sin(Angle)

        If Dim3 = True Then

            'calculate Z-component in 3-dimension
            'Calculate cartesia in 3-dimension

            VConv(2) = VOrig(2)
        Else
            VConv(2) = 0
        End If
        ' VOrig(2) is used even in 2D, where txtCoord_Leave has filled it with 0, so this equals
        ' the planar modulus.
        VConv(3) = Math.Sqrt(VOrig(0) ^ 2 + VOrig(2) ^ 2)
        ' The azimuth is copied unconverted, in the unit it was typed.
        VConv(4) = VOrig(1)

        'calculate angle in 3-dimension
        If VOrig(2) > 0 Then
            ' Positive z gives an angle below a right angle, negative z adds PI as in CFill, and z
            ' = 0 is set to a right angle below.
            Angle = Math.Atan(VOrig(0) / VOrig(2))
        End If

        If VOrig(2) < 0 Then
            Angle = PI + Math.Atan(VOrig(0) / VOrig(2))
        End If

        ' In 2D field 5 holds 0 as well: the vector lies in the plane.
        If VOrig(2) = 0 Then
            Angle = PI / 2
        End If
        'unit-conversion
        If AngType = 0 Then
            VConv(5) = (Angle / PI) * 180
        End If
        If AngType = 1 Then
            VConv(5) = Angle
        End If
        If AngType = 2 Then
            VConv(5) = (Angle / PI) * 200
        End If
    End Sub
    '
    '
    'Conversion Form Spheric to Spheric
    '
    '
    Private Sub SFill(ByRef VOrig() As Double, ByRef VConv() As Double)
        ' VOrig holds modulus, azimuth and polar angle; both angles become radians before the
        ' products. Modulus 2, azimuth 0 and polar angle 90 degrees give x = 2, y = 0 and a z of 2
        ' times the cosine of PI/2, a tiny residue that formats as 0.0000.
        Dim Angle1, Angle2 As Double

        If AngType = 0 Then
            Angle1 = (VOrig(1) / 180) * PI
            Angle2 = (VOrig(2) / 180) * PI
        ElseIf AngType = 2 Then
            Angle1 = (VOrig(1) / 200) * PI
            Angle2 = (VOrig(2) / 200) * PI
        Else
            Angle1 = VOrig(1)
            Angle2 = VOrig(2)
        End If

        'X & Y&Z

        VConv(0) = VOrig(0) * Math.Sin(Angle2) * Math.Cos(Angle1)
        VConv(1) = VOrig(0) * Math.Sin(Angle2) * Math.Sin(Angle1)
        VConv(2) = VOrig(0) * Math.Cos(Angle2)
        'spheric 2 dimensional

        VConv(3) = VOrig(0) * Math.Sin(Angle2)
        ' Box 3 gets the modulus times the sine of the polar angle, the cylindrical radius; the
        ' azimuth is copied unconverted and the height equals z.
        VConv(4) = VOrig(1)
        'spheric 3dim

        VConv(5) = VConv(2)
    End Sub
End Class
