' Holds the fields, startup, default-instance bookkeeping and disposal for a Windows Forms window
' built from text boxes, labels, radio buttons, a group box and two buttons. Main starts the
' message loop with a new instance. The constructor decides whether that instance becomes the
' shared default instance, then calls InitializeComponent to build the controls. The private
' constants, the Boolean flags and the Short at the end of the class hold per-form state; they
' start as False and 0.
Option Strict Off
Option Explicit On
Partial Friend Class frmVectorMath
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Each control is declared WithEvents, so any handler with a Handles clause for it is attached
    ''' as soon as the field is assigned. Names ending in an index follow a numbered series.
    ''' </summary>
    Public WithEvents _txtCoord_2 As System.Windows.Forms.TextBox
    Public WithEvents cmdUpgrd As System.Windows.Forms.Button
    Public WithEvents cmdInfo As System.Windows.Forms.Button
    ''' <summary>
    ''' The _txtMath_ boxes are declared out of order but cover indices 0 through 19 (twenty boxes).
    ''' The _txtCoord_ boxes cover 0 through 17 (eighteen boxes).
    ''' </summary>
    Public WithEvents _txtMath_19 As System.Windows.Forms.TextBox
    Public WithEvents _txtMath_18 As System.Windows.Forms.TextBox
    Public WithEvents _txtMath_15 As System.Windows.Forms.TextBox
    Public WithEvents _txtMath_16 As System.Windows.Forms.TextBox
    Public WithEvents _txtMath_17 As System.Windows.Forms.TextBox
    Public WithEvents _txtMath_12 As System.Windows.Forms.TextBox
    Public WithEvents _txtMath_13 As System.Windows.Forms.TextBox
    Public WithEvents _txtMath_14 As System.Windows.Forms.TextBox
    Public WithEvents _txtMath_6 As System.Windows.Forms.TextBox
    Public WithEvents _txtMath_7 As System.Windows.Forms.TextBox
    Public WithEvents _txtMath_8 As System.Windows.Forms.TextBox
    Public WithEvents _txtMath_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtMath_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtMath_5 As System.Windows.Forms.TextBox
    Public WithEvents _txtMath_9 As System.Windows.Forms.TextBox
    Public WithEvents _txtMath_10 As System.Windows.Forms.TextBox
    Public WithEvents _txtMath_11 As System.Windows.Forms.TextBox
    Public WithEvents _lblCoord_13 As System.Windows.Forms.Label
    Public WithEvents _lblCoord_14 As System.Windows.Forms.Label
    Public WithEvents _lblCoord_15 As System.Windows.Forms.Label
    Public WithEvents _lblCoord_16 As System.Windows.Forms.Label
    Public WithEvents _lblCoord_17 As System.Windows.Forms.Label
    ''' <summary>
    ''' Line1 through Line9, and the _Line6_ and _Line7_ series, are Label controls whatever their
    ''' names say.
    ''' </summary>
    Public WithEvents Line1 As System.Windows.Forms.Label
    Public WithEvents Line2 As System.Windows.Forms.Label
    Public WithEvents Line3 As System.Windows.Forms.Label
    Public WithEvents Line4 As System.Windows.Forms.Label
    Public WithEvents Line5 As System.Windows.Forms.Label
    Public WithEvents _lblVM_0 As System.Windows.Forms.Label
    Public WithEvents _Line6_0 As System.Windows.Forms.Label
    Public WithEvents _txtMath_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtMath_1 As System.Windows.Forms.TextBox
    Public WithEvents _Line7_0 As System.Windows.Forms.Label
    Public WithEvents _lblVM_1 As System.Windows.Forms.Label
    Public WithEvents _txtMath_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtCoord_0 As System.Windows.Forms.TextBox
    Public WithEvents _Line6_13 As System.Windows.Forms.Label
    Public WithEvents _lblMath_4 As System.Windows.Forms.Label
    Public WithEvents _Line7_13 As System.Windows.Forms.Label
    Public WithEvents _lblVMOp_0 As System.Windows.Forms.Label
    Public WithEvents _lblVM_2 As System.Windows.Forms.Label
    Public WithEvents _Line6_1 As System.Windows.Forms.Label
    Public WithEvents _Line7_1 As System.Windows.Forms.Label
    Public WithEvents _lblVM_3 As System.Windows.Forms.Label
    Public WithEvents _Line6_2 As System.Windows.Forms.Label
    Public WithEvents _Line7_2 As System.Windows.Forms.Label
    Public WithEvents _lblVMOp_1 As System.Windows.Forms.Label
    Public WithEvents _lblVM_4 As System.Windows.Forms.Label
    Public WithEvents _Line6_3 As System.Windows.Forms.Label
    ''' <summary>
    ''' The _optAng_ series has three radio buttons (0, 1 and 2). Together with the two
    ''' _optDimension_ buttons, they are the only choice controls declared.
    ''' </summary>
    Public WithEvents _optAng_2 As System.Windows.Forms.RadioButton
    Public WithEvents _optAng_1 As System.Windows.Forms.RadioButton
    Public WithEvents _txtCoord_1 As System.Windows.Forms.TextBox
    Public WithEvents _Line7_3 As System.Windows.Forms.Label
    Public WithEvents _lblVM_5 As System.Windows.Forms.Label
    Public WithEvents _Line6_4 As System.Windows.Forms.Label
    Public WithEvents _Line7_4 As System.Windows.Forms.Label
    Public WithEvents _lblVMOp_2 As System.Windows.Forms.Label
    Public WithEvents _lblVM_6 As System.Windows.Forms.Label
    Public WithEvents _Line6_5 As System.Windows.Forms.Label
    Public WithEvents _Line7_5 As System.Windows.Forms.Label
    Public WithEvents _txtCoord_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtCoord_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtCoord_5 As System.Windows.Forms.TextBox
    Public WithEvents _txtCoord_6 As System.Windows.Forms.TextBox
    Public WithEvents _txtCoord_7 As System.Windows.Forms.TextBox
    Public WithEvents _txtCoord_8 As System.Windows.Forms.TextBox
    Public WithEvents _txtCoord_9 As System.Windows.Forms.TextBox
    Public WithEvents _txtCoord_10 As System.Windows.Forms.TextBox
    Public WithEvents _txtCoord_11 As System.Windows.Forms.TextBox
    Public WithEvents _lblVM_7 As System.Windows.Forms.Label
    Public WithEvents _txtCoord_12 As System.Windows.Forms.TextBox
    Public WithEvents _txtCoord_13 As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents _txtCoord_14 As System.Windows.Forms.TextBox
    Public WithEvents _txtCoord_15 As System.Windows.Forms.TextBox
    Public WithEvents _txtCoord_16 As System.Windows.Forms.TextBox
    Public WithEvents _txtCoord_17 As System.Windows.Forms.TextBox
    Public WithEvents _optDimension_0 As System.Windows.Forms.RadioButton
    Public WithEvents _optDimension_1 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Frame1 is the only GroupBox. Radio buttons placed inside a container form one exclusive
    ''' group, separate from buttons outside it.
    ''' </summary>
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents _optAng_0 As System.Windows.Forms.RadioButton
    Public WithEvents _lblMath_16 As System.Windows.Forms.Label
    Public WithEvents _lblMath_17 As System.Windows.Forms.Label
    Public WithEvents _Line6_6 As System.Windows.Forms.Label
    Public WithEvents _lblMath_7 As System.Windows.Forms.Label
    Public WithEvents _lblMath_15 As System.Windows.Forms.Label
    Public WithEvents _lblMath_12 As System.Windows.Forms.Label
    Public WithEvents _lblMath_14 As System.Windows.Forms.Label
    Public WithEvents _lblMath_6 As System.Windows.Forms.Label
    Public WithEvents _lblMath_8 As System.Windows.Forms.Label
    Public WithEvents _lblMath_3 As System.Windows.Forms.Label
    Public WithEvents _lblMath_5 As System.Windows.Forms.Label
    Public WithEvents _lblMath_9 As System.Windows.Forms.Label
    Public WithEvents _lblMath_10 As System.Windows.Forms.Label
    Public WithEvents _lblMath_11 As System.Windows.Forms.Label
    Public WithEvents _lblMath_0 As System.Windows.Forms.Label
    Public WithEvents _Line7_6 As System.Windows.Forms.Label
    Public WithEvents _lblMath_13 As System.Windows.Forms.Label
    Public WithEvents _lblMath_1 As System.Windows.Forms.Label
    Public WithEvents _lblMath_2 As System.Windows.Forms.Label
    Public WithEvents Line9 As System.Windows.Forms.Label
    Public WithEvents Line8 As System.Windows.Forms.Label
    ''' <summary>
    ''' Because this field is Shared, it holds one default instance for the type, not one per form.
    ''' Once set, the constructor never replaces it.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As frmVectorMath
    ''' <summary>
    ''' When this flag is True, the constructor adopts the next new instance as the default without
    ''' checking the entry point.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' ToolTip1 is not declared WithEvents, so no Handles clause can bind to its events.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on the UI thread. Without STAThread,
    ''' COM-based features such as the clipboard and common dialogs can fail.
    ''' </summary>
    <System.STAThread()> _
    Public Shared Sub Main()
        ' Run blocks until this form closes, and the process then leaves Main.
        System.Windows.Forms.Application.Run(New frmVectorMath)
    End Sub
	''' <summary>
	''' The base Form constructor must run before InitializeComponent creates and places the child
	''' controls.
	''' </summary>
	Public Sub New()
		MyBase.New()

		' Only the first qualifying instance is recorded. Later instances skip both branches and
		' leave the default unchanged.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' EntryPoint is Nothing when the executing assembly has no entry point, and
				' reading DeclaringType then throws. The empty Catch swallows that, so
				' construction still completes, just without setting a default.
				Try 
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is True for an explicit Dispose call and False from the finalizer. The
		' component container is released only in the first case, because managed objects may
		' already be gone during finalization.
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base Dispose always runs, whichever way the method was reached.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	
    ''' <summary>
    ''' Class-level Const members are private to the form and are fixed when the code is compiled.
    ''' </summary>
    Const ExecName As String = "VectorMath"
    Const ExecID As String = "M1B1"
    
    ''' <summary>
    ''' A Dim at class level makes a private instance field. A Boolean starts as False, so Upgrd is
    ''' False for every new form.
    ''' </summary>
    Dim Upgrd As Boolean
    
    ''' <summary>
    ''' This literal has 15 significant digits. It differs from Math.PI by about 3.2e-15, which is
    ''' too small to matter in Double results shown as text.
    ''' </summary>
    Const PI As Double = 3.14159265358979
    
    ''' <summary>
    ''' These private flags all start False for each new instance and keep their values between
    ''' events for as long as the form lives.
    ''' </summary>
    Dim Dim3 As Boolean
    Dim ValChng As Boolean
    Dim VectorA As Boolean
    Dim VectorB As Boolean
    Dim VectorM As Boolean
    Dim VectMath As Boolean
    ''' <summary>
    ''' AngType is a Short, so it can hold -32768 to 32767. It starts at 0.
    ''' </summary>
    Dim AngType As Short
End Class
