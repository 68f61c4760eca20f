Option Strict Off
Option Explicit On
Friend Class in_a_ring
    Inherits System.Windows.Forms.Form
#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As in_a_ring
    Private Shared m_InitializingDefInstance As Boolean
    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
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
    Public Shared Property DefInstance() As in_a_ring
        Get
            ' A disposed default form is replaced with a new one, so a reopened dialog starts with
            ' empty boxes.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' The flag makes the constructor adopt the instance being built as the default.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New in_a_ring()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As in_a_ring)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        On Error GoTo Error_Renamed
        Dim value As Double
        'limiting factor is CH2 Ccont
        value = 0



        ' Val reads only the leading number, so empty or non-numeric text counts as 0 and "3x" as
        ' 3. The > 0 test skips zero and negative counts. For example, 2 in _comp_con_9 and 1 in
        ' _comp_con_11 give 2*18.42 + 22.19 = 59.03.
        If Val(_comp_con_9.Text) > 0 Then
            value = value + Val(_comp_con_9.Text) * 18.42 'count of carbons undersaturated
        End If
        If Val(_comp_con_10.Text) > 0 Then
            value = value + Val(_comp_con_10.Text) * 12.14 'count of carbons undersaturated
        End If
        If Val(_comp_con_11.Text) > 0 Then
            value = value + Val(_comp_con_11.Text) * 22.19 'count of carbons undersaturated
        End If
        If Val(_comp_con_12.Text) > 0 Then
            value = value + Val(_comp_con_12.Text) * 25.96 'count of carbons undersaturated
        End If

        'addition from in_a_ring window
        MainForm.DefInstance.lab_chem_ans_2.Text = value

        DefInstance.Close()
Error_Renamed:
        Error_Pro()
    End Sub
End Class
