Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class matform
    Inherits System.Windows.Forms.Form
    ' Determination of a Matrix
#Region "Windows Form Designer generated code "
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' ToolTip1 is Public, so code outside this form can set tips on its controls.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' These two fields are Shared, so a single value exists for every matform instance, not one
    ''' per form.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As matform
    Private Shared m_InitializingDefInstance As Boolean
#End Region
    Public Shared Property DefInstance() As matform
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New matform()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As matform)
            m_vb6FormDefInstance = Value
        End Set
    End Property
    ''' <summary>
    ''' All seven names here are Short, because in a VB.NET Dim list the trailing As applies to
    ''' every name before it. Short holds -32768 to 32767, and a fractional value stored in one is
    ''' rounded to the nearest whole number with ties going to even, so 2.5 becomes 2 and 3.5
    ''' becomes 4. As fields, they start at 0 when the form is created and keep their last value
    ''' between handler calls, so a routine that reads one before assigning it sees whatever the
    ''' previous routine left.
    ''' </summary>
    Dim jd, diff, xy, xm, j, td, scal As Short
    ''' <summary>
    ''' det1, det and det2 are Double, so the 2x2 solve keeps fractional determinants such as 0.5
    ''' and 2.5 as they are.
    ''' </summary>
    Dim det1, det, det2 As Double
End Class
