' Sums ten text-box entries, each multiplied by a fixed factor, and writes the total to a label on
' MainForm before closing itself. A shared default instance lets other code reach the form through
' DefInstance, which rebuilds it after disposal. Any runtime error in the click handler goes to
' error_pro.
Option Strict Off
Option Explicit On
Friend Class oxy_gen
	Inherits System.Windows.Forms.Form
    Shared m_vb6FormDefInstance As oxy_gen
    Shared m_InitializingDefInstance As Boolean
    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            ' The flag is set only while the DefInstance getter is building a new form, so that
            ' form registers itself as the default.
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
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
    Public Shared Property DefInstance() As oxy_gen
        Get
            ' Closing the form disposes it, so the next access builds a fresh instance.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New oxy_gen()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As oxy_gen)
            m_vb6FormDefInstance = Value
        End Set
    End Property
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        On Error GoTo err_Renamed
        Dim m As Double
        m = 0
        ' Val yields 0 for blank or non-numeric text, so such fields and negative entries add
        ' nothing; for example, 2 here and 1 in _comp_con_14 give 2*35.17+53 = 123.34.
        If Val(_comp_con_13.Text) > 0 Then m = m + (Val(_comp_con_13.Text) * (35.17))
        If Val(_comp_con_14.Text) > 0 Then m = m + (Val(_comp_con_14.Text) * (53))
        If Val(_comp_con_15.Text) > 0 Then m = m + (Val(_comp_con_15.Text) * (53))
        If Val(_comp_con_16.Text) > 0 Then m = m + (Val(_comp_con_16.Text) * (79.97))
        If Val(_comp_con_17.Text) > 0 Then m = m + (Val(_comp_con_17.Text) * (60.71))
        If Val(_comp_con_18.Text) > 0 Then m = m + (Val(_comp_con_18.Text) * (73.27))
        If Val(_comp_con_19.Text) > 0 Then m = m + (Val(_comp_con_19.Text) * (76.2))
        If Val(_comp_con_20.Text) > 0 Then m = m + (Val(_comp_con_20.Text) * (111.37))
        If Val(_comp_con_21.Text) > 0 Then m = m + (Val(_comp_con_21.Text) * (44.8))
        If Val(_comp_con_22.Text) > 0 Then m = m + (Val(_comp_con_22.Text) * (119.32))
        ' Option Strict Off lets the Double convert implicitly to the label's text.
        MainForm.DefInstance.lab_chem_ans_3.Text = m
        oxy_gen.DefInstance.Close()
        Exit Sub
' Anything after On Error, including a failed label write, lands here.
err_Renamed:
        error_pro()
    End Sub
End Class
