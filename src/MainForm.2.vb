Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Dim bol_register As Boolean = False


    'Variables used in panning
    Dim m_PanStartPoint As New Point
    Dim m_X1 As Integer = 0
    Dim m_Y1 As Integer = 0
    Dim m_X2 As Integer = 0
    Dim m_Y2 As Integer = 0
    Dim m_point As Boolean = False
    Dim oDeltaX As Integer = 0
    Dim oDeltaY As Integer = 0

    Public WithEvents radioButton2 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton3 As System.Windows.Forms.RadioButton
    Public WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents treeView1 As System.Windows.Forms.TreeView

    Public WithEvents radioButton9 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton19 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton18 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton20 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton21 As System.Windows.Forms.RadioButton
    Public WithEvents checkBox1 As System.Windows.Forms.CheckBox
    Public WithEvents panel_units As System.Windows.Forms.Panel
    Public WithEvents radioButton1 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton6 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton7 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton4 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton5 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton8 As System.Windows.Forms.RadioButton
    Public WithEvents label2 As System.Windows.Forms.Label
    Public WithEvents label1 As System.Windows.Forms.Label
    Public WithEvents radioButton13 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton12 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton11 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton10 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton17 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton16 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton15 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton14 As System.Windows.Forms.RadioButton
    Public WithEvents menuItem3 As System.Windows.Forms.MenuItem
    Public WithEvents menuItem2 As System.Windows.Forms.MenuItem
    Public WithEvents menuItem1 As System.Windows.Forms.MenuItem
    Public WithEvents mainMenu1 As System.Windows.Forms.MainMenu
    Public WithEvents label3 As System.Windows.Forms.Label
    Public WithEvents txtunitinput As System.Windows.Forms.TextBox

    Public Shared Property DefInstance() As MainForm
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' A closed form is disposed, so the next read builds a new one instead of handing
                ' back a dead window.
                m_InitializingDefInstance = True
                ' The flag tells the constructor that this instance is the default, so it
                ' registers itself before InitializeComponent runs. A DefInstance read during that
                ' call then returns this form rather than building a second one.
                m_vb6FormDefInstance = New MainForm()
                m_InitializingDefInstance = False
            End If
            ' This returns the stored field even when the constructor already set it, so the
            ' getter and constructor always agree on one instance.
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As MainForm)
            ' Setting Nothing here makes the next read construct a fresh form.
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Public Sub New()
        MyBase.New()
        ' Only the first qualifying instance becomes the default. Later New MainForm() calls leave
        ' the existing default in place, and those forms are separate windows.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' EntryPoint is Nothing when the assembly has no entry point, as in a class
                ' library. The exception that follows is caught and the form is just not made the
                ' default.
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

        'Add any initialization after the InitializeComponent() call.
        InitializeMenuEvents(Menu, AddressOf MenuItem_Click, AddressOf MenuItem_Select)
    End Sub


#Region "Menu Creation"

    Public Sub CreateMyMenu()
    End Sub

#End Region

End Class
