Option Strict Off
Option Explicit On
Partial Friend Class frmMMMain
	Inherits System.Windows.Forms.Form
	Public WithEvents _optMat_1 As System.Windows.Forms.RadioButton
	Public WithEvents _optMat_0 As System.Windows.Forms.RadioButton
	Public WithEvents cmdUpgrd As System.Windows.Forms.Button
	Public WithEvents _txtDetRow_5 As System.Windows.Forms.TextBox
	Public WithEvents _txtDetRow_4 As System.Windows.Forms.TextBox
	Public WithEvents _txtDetRow_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtDetRow_2 As System.Windows.Forms.TextBox
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' This field is shared by every instance and holds the default instance chosen in the
	''' constructor.
	''' </summary>
	Private Shared m_vb6FormDefInstance As frmMMMain
	Private Shared m_InitializingDefInstance As Boolean
	Private Const ExecName As String = "MatrixMath"
	Private Const ExecID As String = "M3D2"
	Private Upgrd As Boolean
	Private MatS As Short
	''' <summary>
	''' This starts as an empty two-dimensional array rather than Nothing, so UBound on either
	''' dimension returns -1 before any size is set, and callers need no Nothing check.
	''' </summary>
	Private Matrix(,) As Double = New Double(-1, -1) {}

	''' <summary>
	''' Windows Forms needs a single-threaded apartment for COM-based features such as the
	''' clipboard, drag and drop and the common dialogs. Without this attribute those calls can
	''' fail.
	''' </summary>
	<System.STAThread()> _
	Public Shared Sub Main()
		' Run blocks until this form closes, and closing it ends the program. This class holds the
		' entry point, so the constructor makes this first instance the default instance.
		System.Windows.Forms.Application.Run(New frmMMMain())
	End Sub

	Public Sub New()
		MyBase.New()
		' Only the first qualifying instance becomes the default. Any later instance leaves the
		' stored one unchanged.
		If m_vb6FormDefInstance Is Nothing Then
			' While this flag is set, the instance being built is taken as the default, whatever
			' type holds the entry point.
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' EntryPoint is Nothing when the assembly has no entry point, as in a library. The
				' empty Catch then leaves no default instance and lets construction carry on.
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
		' Disposing is False when called from a finalizer. Other managed objects must not be
		' touched then, so components are disposed only on the True path.
		If Disposing Then
			' components can be Nothing, so it is checked before Dispose is called on it.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base call runs on both paths so the window handle and the child controls are always
		' released.
		MyBase.Dispose(Disposing)
	End Sub
End Class
