' Keeps one shared default form instance: DefInstance builds a new one when the stored one is
' missing or disposed, and the constructor claims that role when DefInstance is building it or
' when this form declares the program's entry point.
Option Strict Off
Option Explicit On
Friend Class frmVectInfo
	Inherits System.Windows.Forms.Form

	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' EntryPoint is Nothing when the assembly has no entry point, so reading
				' DeclaringType throws; the empty Catch then leaves no default instance set.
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

#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As frmVectInfo
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As frmVectInfo
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmVectInfo
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmVectInfo)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
End Class
