' Turns ten numeric text box amounts into three weighted totals, writes them to labels on
' MainForm's default instance, and closes itself. Each positive box value is multiplied by its own
' three fixed coefficients and added to c, m and h. A lazily created shared default instance lets
' other code reach the form without holding a reference. Keystrokes in the last box are filtered
' to digits and control keys.
Option Strict Off
Option Explicit On
Partial Friend Class oxy
	Inherits System.Windows.Forms.Form
	
	Private Shared m_vb6FormDefInstance As oxy
	Private Shared m_InitializingDefInstance As Boolean
	
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			' DefInstance sets this flag around its own New call, so the object being built is
			' recorded as the default at once.
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' Any exception here is swallowed, such as one from EntryPoint being Nothing, and
				' the form then does not become the default.
				Try
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		InitializeComponent()
	End Sub
	
	Public Shared Property DefInstance() As oxy
		Get
			' A disposed form, as after Close, is replaced by a new one, so callers never get a
			' closed instance.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New oxy()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As oxy)
			m_vb6FormDefInstance = Value
		End Set
	End Property
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		On Error GoTo sendnumberout
		
		Dim c, m, h As Double
		m = 0
		c = 0
		h = 0
		
		' Val yields 0 for blank or non-numeric text, so such boxes, like negative ones, add
		' nothing. For example, 10 here gives c 0.82, m 0.6 and h 0.18.
		If Val(_o_o_0.Text) > 0 Then
			c = Val(_o_o_0.Text) * 0.082 + c
			m = Val(_o_o_0.Text) * 0.06 + m
			h = Val(_o_o_0.Text) * 0.018 + h
		End If
		If Val(_o_o_1.Text) > 0 Then
			c = Val(_o_o_1.Text) * 0.031 + c
			' This box has a negative m coefficient, so it lowers m.
			m = Val(_o_o_1.Text) * -0.02 + m
			h = Val(_o_o_1.Text) * 0.03 + h
		End If
		If Val(_o_o_2.Text) > 0 Then
			c = Val(_o_o_2.Text) * 0.021 + c
			m = Val(_o_o_2.Text) * 0.16 + m
			h = Val(_o_o_2.Text) * 0.02 + h
		End If
		If Val(_o_o_3.Text) > 0 Then
			c = Val(_o_o_3.Text) * 0.014 + c
			m = Val(_o_o_3.Text) * 0.12 + m
			h = Val(_o_o_3.Text) * 0.08 + h
		End If
		If Val(_o_o_4.Text) > 0 Then
			c = Val(_o_o_4.Text) * 0.04 + c
			m = Val(_o_o_4.Text) * 0.29 + m
			h = Val(_o_o_4.Text) * 0.06 + h
		End If
		If Val(_o_o_5.Text) > 0 Then
			c = Val(_o_o_5.Text) * 0.033 + c
			m = Val(_o_o_5.Text) * 0.2 + m
			h = Val(_o_o_5.Text) * 0.05 + h
		End If
		If Val(_o_o_6.Text) > 0 Then
			c = Val(_o_o_6.Text) * 0.048 + c
			m = Val(_o_o_6.Text) * 0.33 + m
			h = Val(_o_o_6.Text) * 0.073 + h
		End If
		If Val(_o_o_7.Text) > 0 Then
			c = Val(_o_o_7.Text) * 0.085 + c
			m = Val(_o_o_7.Text) * 0.4 + m
			h = Val(_o_o_7.Text) * 0.08 + h
		End If
		If Val(_o_o_8.Text) > 0 Then
			c = Val(_o_o_8.Text) * 0.047 + c
			m = Val(_o_o_8.Text) * 0.47 + m
			h = Val(_o_o_8.Text) * 0.08 + h
		End If
		If Val(_o_o_9.Text) > 0 Then
			c = Val(_o_o_9.Text) * 0.02 + c
			m = Val(_o_o_9.Text) * 0.12 + m
			h = Val(_o_o_9.Text) * 0.011 + h
		End If
		
		' Reading MainForm.DefInstance creates a new MainForm if its default was disposed.
		MainForm.DefInstance.lab_chem_ans_4.Text = CStr(c)
		MainForm.DefInstance.lab_chem_ans_11.Text = CStr(m)
		MainForm.DefInstance.lab_chem_ans_18.Text = CStr(h)
		
		DefInstance.Close()
		
sendnumberout: 
		error_pro()
		
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		
		DefInstance.Close()
		
	End Sub
	
	Private Sub o_o_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles _o_o_9.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			' Digits (48 to 57) and codes below 32, such as backspace, pass through. Every other
			' printable code up to 126, including the decimal point 46, is swallowed after
			' ascii_check runs.
			Case 47, 46, 32 To 45, 58 To 126
				ascii_check()
				KeyAscii = 0
				
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
End Class
