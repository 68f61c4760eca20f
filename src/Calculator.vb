' Declares the fields and controls of a Windows Forms calculator window, with digit, operator,
' constant and function buttons, a text box and a rich-text readout, and builds that window. The
' constructor may record a shared default instance before InitializeComponent creates the
' controls. Dispose releases the component container only on an explicit dispose, then always
' hands off to the base form.
Option Strict Off
Option Explicit On
Partial Friend Class Calculator
	Inherits System.Windows.Forms.Form
	Dim cal_ax As Short
	Dim cal_tx As Short
	Dim cal_x As Short
	Dim cal_y As Short
	Dim cal_ty As Short
	Dim cal_ay As Short
	''' <summary>
	''' Each element of cal_num is itself an untyped System.Array, so its contents are reached
	''' without a fixed element type.
	''' </summary>
	Dim cal_num() As System.Array
	Dim cal_times() As Short
	Dim cal_add() As Short
	Dim iss As Double
	Dim ok As Double
	Dim op3 As Double
	Dim op1 As Double
	Dim op2 As Double
	Dim z As Double
	Dim ic As Double
	Dim si As Double
	Dim DecimalFlag As Short
	Dim numops As Short
	Dim nums As Short
	''' <summary>
	''' These fields are typed Object, and with Option Strict Off any use of them is resolved at run
	''' time rather than checked at compile time.
	''' </summary>
	Dim lword As Object
	Dim spcpos As Object
	Dim opflag2 As Object
	Dim opflag As Object
	Dim opflag1 As Object
	Dim ninput As Object
	Dim rword As Object
	Dim sword As Object
	Dim eo As Boolean
	Dim tflag As String
	Dim x As Double
	Dim y As Double
	Dim suma As Double
	Dim w As Double
	Dim exy As Double
	Dim opcurrent As Short
	Dim pluscount As Short
	Dim minuscount As Short
	Dim plus() As Double
	Dim minus() As Double
	''' <summary>
	''' In VB.NET the As clause applies to every name in the list, so sumtimes and sumdiv are both
	''' Double.
	''' </summary>
	Dim sumtimes, sumdiv As Double
	Dim calresult As Double
	''' <summary>
	''' As with the line above, both plusresult and negresult are Double.
	''' </summary>
	Dim plusresult, negresult As Double
	Dim plusadd As Boolean
	Dim minusadd As Boolean
	Dim topower As Boolean
	Dim textkeypress As Boolean
	Dim expower As Boolean
	Dim Expressions() As String
	Dim nExp As Short
	Dim nTemp As Short
#Region "Windows Form Designer generated code "
	''' <summary>
	''' Sets up the shared default instance before the controls are built; only the first qualifying
	''' instance becomes the default, and later instances leave it unchanged.
	''' </summary>
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			' While m_InitializingDefInstance is set, whatever instance is being constructed
			' becomes the default without the entry-point check.
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' EntryPoint is Nothing when no executable entry point exists, which would throw
				' here; the empty Catch swallows that so the form is still built, just not as the
				' default instance.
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
		' Disposing is False on the finalizer path, where components is not touched.
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base Form cleanup runs in both cases, after the components.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents ccdone As System.Windows.Forms.Button
	Friend WithEvents cccos As System.Windows.Forms.Button
	Friend WithEvents grav As System.Windows.Forms.Button
	Friend WithEvents degms As System.Windows.Forms.PictureBox
	Friend WithEvents drtan As System.Windows.Forms.PictureBox
	Friend WithEvents _Number_7 As System.Windows.Forms.Button
	Friend WithEvents _Number_8 As System.Windows.Forms.Button
	Friend WithEvents _Number_9 As System.Windows.Forms.Button
	Friend WithEvents CancelEntry As System.Windows.Forms.Button
	Friend WithEvents _Number_4 As System.Windows.Forms.Button
	Friend WithEvents _Number_5 As System.Windows.Forms.Button
	Friend WithEvents _Number_6 As System.Windows.Forms.Button
	Friend WithEvents _Operator_1 As System.Windows.Forms.Button
	Friend WithEvents _Operator_3 As System.Windows.Forms.Button
	Friend WithEvents cav As System.Windows.Forms.Button
	Friend WithEvents _Number_1 As System.Windows.Forms.Button
	Friend WithEvents _Number_2 As System.Windows.Forms.Button
	Friend WithEvents _Number_3 As System.Windows.Forms.Button
	Friend WithEvents ce As System.Windows.Forms.Button
	Friend WithEvents _Operator_2 As System.Windows.Forms.Button
	Friend WithEvents _Operator_0 As System.Windows.Forms.Button
	Friend WithEvents _Number_0 As System.Windows.Forms.Button
	Friend WithEvents cme As System.Windows.Forms.Button
	Friend WithEvents Decimal_Renamed As System.Windows.Forms.Button
	Friend WithEvents _Operator_4 As System.Windows.Forms.Button
	Friend WithEvents inv As System.Windows.Forms.Label
	Friend WithEvents Line2 As System.Windows.Forms.Label
	Friend WithEvents Line1 As System.Windows.Forms.Label
	Friend WithEvents gav As System.Windows.Forms.Button
	Friend WithEvents facon As System.Windows.Forms.Button
	Friend WithEvents remecon As System.Windows.Forms.Button
	Public MainMenu1 As System.Windows.Forms.MainMenu
	Friend WithEvents boltcon As System.Windows.Forms.Button
	Friend WithEvents bohrcon As System.Windows.Forms.Button
	Friend WithEvents curie_const As System.Windows.Forms.Button
	Friend WithEvents dalton As System.Windows.Forms.Button
	Friend WithEvents Command2 As System.Windows.Forms.Button
	Friend WithEvents Text1 As System.Windows.Forms.TextBox
	Friend WithEvents _Operator_5 As System.Windows.Forms.Button
	Friend WithEvents _Label1_2 As System.Windows.Forms.Label
	Public WithEvents _Operator_6 As System.Windows.Forms.Button
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents cmd_inv_trig As System.Windows.Forms.Button
	Public WithEvents ypx As System.Windows.Forms.Button
	Friend WithEvents richtxt_readout As System.Windows.Forms.RichTextBox
	Public WithEvents sqr As System.Windows.Forms.Button
	Public WithEvents sqrt As System.Windows.Forms.Button
	Public WithEvents ccpi As System.Windows.Forms.Button
	''' <summary>
	''' Shared across all Calculator instances and set only by the constructor when it is still
	''' Nothing.
	''' </summary>
	Private Shared m_vb6FormDefInstance As Calculator
	''' <summary>
	''' When True, the next constructed instance takes the default slot unconditionally.
	''' </summary>
	Private Shared m_InitializingDefInstance As Boolean
#End Region
End Class
