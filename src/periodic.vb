' Declares a Windows Forms form's controls and shared default-instance state, and handles its
' construction and disposal. The constructor may record the instance being built in a shared field
' before InitializeComponent creates the controls. That shared field can therefore point at a form
' whose controls are not built yet. Dispose releases the designer's component container before the
' base form cleans up.
Partial Class periodic
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        ' Only the first qualifying instance is stored, and later instances never replace it. A
        ' second New therefore leaves the shared default alone.
        If m_vb6FormDefInstance Is Nothing Then
            ' While this shared flag is True, the new instance becomes the default without the
            ' entry-point check below.
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' The empty Catch swallows any reflection failure. For example, EntryPoint is
                ' Nothing when the executing assembly has no entry point, so reading DeclaringType
                ' throws, and the form then simply does not become the default.
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        ' The form becomes the default only when its own type declares the
                        ' program's entry point, meaning it is the start-up form.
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
        ' Managed components are released only when Disposing is True, which is the path from an
        ' explicit Dispose call rather than from finalization.
        If Disposing Then
            ' The container may be Nothing if InitializeComponent never created one, so it is
            ' checked before use.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base form is disposed on every call, whatever the value of Disposing.
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' WithEvents lets methods with Handles clauses bind to this button's events, and assigning a
	''' new control rebinds those handlers.
	''' </summary>
	Public WithEvents ptexit As System.Windows.Forms.Button
	Public WithEvents uub As System.Windows.Forms.Label
	Public WithEvents unn As System.Windows.Forms.Label
	Public WithEvents uun As System.Windows.Forms.Label
    Public WithEvents Totalmw As Label
    Public WithEvents tmw As Label
    Public WithEvents Label15 As Label
    Public WithEvents Label14 As Label
    Public WithEvents Label13 As Label
    Public WithEvents Label12 As Label
    Public WithEvents Label11 As Label
    Public WithEvents Label10 As Label
    Public WithEvents Line16 As Label
    Public WithEvents Line15 As Label
    Public WithEvents Line14 As Label
    Public WithEvents Label9 As Label
    Public WithEvents Label8 As Label
    Public WithEvents Label7 As Label
    ''' <summary>
    ''' This block and the fields after it are Friend, so only code in the same assembly can reach
    ''' them, while the fields above are Public.
    ''' </summary>
    Friend WithEvents _Label121_9 As Label
    Friend WithEvents _Label121_10 As Label
    Friend WithEvents _Label121_11 As Label
    Friend WithEvents _Label121_12 As Label
    Friend WithEvents _Label121_13 As Label
    Friend WithEvents Line3 As Label
    Friend WithEvents _Label121_7 As Label
    Friend WithEvents _Label121_6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents _Label121_5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents _Label121_4 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents _Label121_3 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents _Label121_2 As Label
    Friend WithEvents _Label121_1 As Label
    Friend WithEvents Label129 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label128 As Label
    Friend WithEvents Label127 As Label
    Friend WithEvents ce As Label
    Friend WithEvents Label126 As Label
    Friend WithEvents Label125 As Label
    Friend WithEvents Label124 As Label
    Friend WithEvents Label123 As Label
    Friend WithEvents Label122 As Label
    Friend WithEvents _Label121_0 As Label
    Friend WithEvents Line4 As Label
    Friend WithEvents he As Label
    Friend WithEvents H As Label
    Friend WithEvents Line5 As Label
    Friend WithEvents lr As Label
    Friend WithEvents Line6 As Label
    Friend WithEvents lu As Label
    Friend WithEvents _Label121_8 As Label
    Friend WithEvents Line7 As Label
    Friend WithEvents no As Label
    Friend WithEvents Line8 As Label
    Friend WithEvents md As Label
    Friend WithEvents Line9 As Label
    Friend WithEvents la As Label
    Friend WithEvents th As Label
    Friend WithEvents pr As Label
    Friend WithEvents Nd As Label
    Friend WithEvents yb As Label
    Friend WithEvents tm As Label
    Friend WithEvents Line10 As Label
    Friend WithEvents pa As Label
    Friend WithEvents u As Label
    Friend WithEvents Line1 As Label
    Friend WithEvents pm As Label
    Friend WithEvents Line2 As Label
    Friend WithEvents sm As Label
    Friend WithEvents np As Label
    Friend WithEvents pu As Label
    Friend WithEvents eu As Label
    Friend WithEvents gd As Label
    Friend WithEvents am As Label
    Friend WithEvents cm As Label
    Friend WithEvents tb As Label
    Friend WithEvents dy As Label
    Friend WithEvents bk As Label
    Friend WithEvents ac As Label
    Friend WithEvents Line11 As Label
    Friend WithEvents fm As Label
    Friend WithEvents es1 As Label
    Friend WithEvents Line12 As Label
    Friend WithEvents cf As Label
    Friend WithEvents er As Label
    Friend WithEvents Line13 As Label
    Friend WithEvents ho As Label
#End Region
    ''' <summary>
    ''' Because this field is Shared, every instance of the form reads and writes the same default
    ''' reference.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As periodic
    ''' <summary>
    ''' This flag forces the next constructed instance to become the default. A False value leaves
    ''' the choice to the entry-point check.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' This field and the next are per-instance, unlike the Shared pair above, so each form keeps
    ''' its own values.
    ''' </summary>
    Private ml As Double
    Private sname As String
End Class
