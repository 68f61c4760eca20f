' Collects numeric entries from this form's text boxes, multiplies each by a fixed coefficient,
' sums the products and writes the total to a label on MainForm before closing the form. Callers
' reach the form through the shared DefInstance, which rebuilds it whenever it is missing or
' disposed. Load resets only the am and db boxes to zero.
Option Strict Off
Option Explicit On
Friend Class viscal
	Inherits System.Windows.Forms.Form
    Private Shared m_vb6FormDefInstance As viscal
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' Lazily creates the form on first access or after disposal, setting m_InitializingDefInstance
    ''' to True only while the constructor runs.
    ''' </summary>
    Public Shared Property DefInstance() As viscal
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New viscal
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As viscal)
            m_vb6FormDefInstance = Value
        End Set
    End Property
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Dim viscosity As Double
        ' Any runtime error in the handler jumps to L0, which calls error_pro.
        On Error GoTo L0
        viscosity = 0
        ' Val reads the leading number in the text, so empty or non-numeric text becomes 0 instead
        ' of raising an error.
        am1_(0) = Val(_am_0.Text)
        am1_(1) = Val(_am_1.Text)
        am1_(2) = Val(_am_2.Text)
        am1_(3) = Val(_am_3.Text)
        am1_(4) = Val(_am_4.Text)
        am1_(5) = Val(_am_5.Text)
        am1_(6) = Val(_am_6.Text)
        db1_(0) = Val(_db_0.Text)
        db1_(1) = Val(_db_1.Text)
        db1_(2) = Val(_db_2.Text)
        db1_(3) = Val(_db_3.Text)
        db1_(4) = Val(_db_4.Text)
        db1_(5) = Val(_db_5.Text)
        db1_(6) = Val(_db_6.Text)
        st1_(0) = Val(_st1_0.Text)
        st1_(1) = Val(_st1_1.Text)
        ' Array order differs from box names here: st1_(2) to st1_(4) take boxes 3 to 5, and
        ' st1_(5) takes box 2.
        st1_(2) = Val(_st1_3.Text)
        st1_(3) = Val(_st1_4.Text)
        st1_(4) = Val(_st1_5.Text)
        st1_(5) = Val(_st1_2.Text)
        st1_(6) = Val(_st1_6.Text)
        st1_(7) = Val(_st1_7.Text)
        st1_(8) = Val(_st1_8.Text)
        st1_(9) = Val(_st1_9.Text)
        ' Each step adds one product, because x - (-v) equals x + v. For example, am_0 = 2 and
        ' db_0 = 1 with all else 0 gives 5.4 - 15.5 = -10.1.
        viscosity = am1_(0) * 2.7 - (-viscosity)
        viscosity = am1_(1) * 29.7 - (-viscosity)
        viscosity = am1_(2) * 50.2 - (-viscosity)
        viscosity = am1_(3) * 37 - (-viscosity)
        viscosity = am1_(4) * 60 - (-viscosity)
        viscosity = am1_(5) * 79 - (-viscosity)
        viscosity = am1_(6) * 110 - (-viscosity)
        viscosity = db1_(0) * -15.5 - (-viscosity)
        viscosity = db1_(1) * -24 - (-viscosity)
        viscosity = db1_(2) * -21 - (-viscosity)
        viscosity = db1_(3) * -9 - (-viscosity)
        viscosity = db1_(4) * -17 - (-viscosity)
        viscosity = db1_(5) * 3 - (-viscosity)
        viscosity = db1_(6) * -1 - (-viscosity)
        viscosity = st1_(0) * 8 - (-viscosity)
        viscosity = st1_(1) * 10 - (-viscosity)
        viscosity = st1_(2) * 10 - (-viscosity)
        viscosity = st1_(3) * 4 - (-viscosity)
        viscosity = st1_(4) * 6 - (-viscosity)
        viscosity = st1_(5) * 55.6 - (-viscosity)
        viscosity = st1_(6) * 57.1 - (-viscosity)
        viscosity = st1_(7) * 90 - (-viscosity)
        viscosity = st1_(8) * 104.4 - (-viscosity)
        viscosity = st1_(9) * 80 - (-viscosity)
        ' CStr formats the sum using the current culture.
        MainForm.DefInstance.lab_chem_ans_1.Text = CStr(viscosity)
        DefInstance.Close()
L0: 
        error_pro()
	End Sub
	''' <summary>
	''' The st boxes are not reset here, so they keep their designer text.
	''' </summary>
	Private Sub viscal_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		_am_0.Text = CStr(0)
		_am_1.Text = CStr(0)
		_am_2.Text = CStr(0)
		_am_3.Text = CStr(0)
		_am_4.Text = CStr(0)
		_am_5.Text = CStr(0)
		_am_6.Text = CStr(0)
		
		_db_0.Text = CStr(0)
		_db_1.Text = CStr(0)
		_db_2.Text = CStr(0)
		_db_3.Text = CStr(0)
		_db_4.Text = CStr(0)
		_db_5.Text = CStr(0)
		_db_6.Text = CStr(0)
	End Sub
    Private Sub _am_0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _am_0.TextChanged

    End Sub
End Class
