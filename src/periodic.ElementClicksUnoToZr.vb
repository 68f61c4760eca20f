' Handles clicks on periodic-table element buttons by filling a form's electron-configuration text
' boxes and then looking up the element's data. Every handler runs the same sequence. First it
' calls celec to blank the boxes on ppro.DefInstance. Then it writes a core-plus-subshell label
' into s1 and alternating subshell/electron-count pairs into s2 through s6. Last, it stores the
' element name in the shared sname field and passes it with "\peridat" to search_chemdat.
Option Strict Off
Option Explicit On
Partial Friend Class periodic
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The configuration is written as three label/count pairs across s1 to s6: s1 "[Rn]5f" with s2
    ''' "14", s3 "6d" with s4 "6", and s5 "7s" with s6 "2". The boxes s7 and s8 stay blank from
    ''' celec.
    ''' </summary>
    Private Sub uno_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles uno.Click
        ' celec must run before the new values are written. Without it, boxes that this element
        ' does not use would still show the previous element's values.
        celec()
        ppro.DefInstance.s1.Text = "[Rn]5f"
        ppro.DefInstance.s2.Text = "14"
        ppro.DefInstance.s3.Text = "6d"
        ppro.DefInstance.s4.Text = "6"
        ppro.DefInstance.s5.Text = "7s"
        ppro.DefInstance.s6.Text = "2"

        ' sname is a class-level field rather than a local. It is set here and also passed to
        ' search_chemdat, so any other code that reads sname sees the last element clicked.
        sname = "HASSIUM"
        search_chemdat("\peridat", sname)
    End Sub
    Private Sub uns_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles uns.Click
        celec()
        ppro.DefInstance.s1.Text = "[Rn]5f"
        ppro.DefInstance.s2.Text = "14"
        ppro.DefInstance.s3.Text = "6d"
        ppro.DefInstance.s4.Text = "5"
        ppro.DefInstance.s5.Text = "7s"
        ppro.DefInstance.s6.Text = "2"

        sname = "BOHRIUM"
        search_chemdat("\peridat", sname)
    End Sub
    Private Sub uub_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles uub.Click
        celec()
        ppro.DefInstance.s1.Text = "[Rn]5f"
        ppro.DefInstance.s2.Text = "14"
        ppro.DefInstance.s3.Text = "6d"
        ppro.DefInstance.s4.Text = "10"
        ppro.DefInstance.s5.Text = "7s"
        ppro.DefInstance.s6.Text = "2"

        sname = "UNUNBIUM"
        search_chemdat("\peridat", sname)
    End Sub
    Private Sub uun_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles uun.Click
        celec()
        ppro.DefInstance.s1.Text = "[Rn]5f"
        ppro.DefInstance.s2.Text = "14"
        ppro.DefInstance.s3.Text = "6d"
        ppro.DefInstance.s4.Text = "9"
        ppro.DefInstance.s5.Text = "7s"
        ' The 7s count here is "1", while the other [Rn]5f handlers in this file write "2".
        ppro.DefInstance.s6.Text = "1"

        sname = "UNUNNIIIUM"
        search_chemdat("\peridat", sname)
    End Sub
    Private Sub unp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles unp.Click
        celec()
        ppro.DefInstance.s1.Text = "[Rn]5f"
        ppro.DefInstance.s2.Text = "14"
        ppro.DefInstance.s3.Text = "6d"
        ppro.DefInstance.s4.Text = "3"
        ppro.DefInstance.s5.Text = "7s"
        ppro.DefInstance.s6.Text = "2"

        sname = "DUBNIUM"
        search_chemdat("\peridat", sname)
    End Sub
    Private Sub unq_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles unq.Click
        celec()
        ppro.DefInstance.s1.Text = "[Rn]5f"
        ppro.DefInstance.s2.Text = "14"
        ppro.DefInstance.s3.Text = "6d"
        ppro.DefInstance.s4.Text = "2"
        ppro.DefInstance.s5.Text = "7s"
        ppro.DefInstance.s6.Text = "2"

        sname = "RUTHERFORDIUM"
        search_chemdat("\peridat", sname)
    End Sub
    ''' <summary>
    ''' This element fills only four boxes ("[Ar]3d", "3", "4s", "2"). s5 to s8 keep the single
    ''' space that celec wrote. For example, clicking xenon and then vanadium leaves s5 and s6 blank
    ''' instead of "5p" and "6".
    ''' </summary>
    Private Sub v_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles v.Click
        celec()
        ppro.DefInstance.s1.Text = "[Ar]3d"
        ppro.DefInstance.s2.Text = "3"
        ppro.DefInstance.s3.Text = "4s"
        ppro.DefInstance.s4.Text = "2"

        sname = "VANADIUM"
        search_chemdat("\peridat", sname)
    End Sub
    Private Sub w_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles w.Click
        celec()
        ppro.DefInstance.s1.Text = "[Xe]4f"
        ppro.DefInstance.s2.Text = "14"
        ppro.DefInstance.s3.Text = "5d"
        ppro.DefInstance.s4.Text = "4"
        ppro.DefInstance.s5.Text = "6s"
        ppro.DefInstance.s6.Text = "2"

        sname = "TUNGSTEN"
        search_chemdat("\peridat", sname)
    End Sub
    Private Sub xe_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles xe.Click
        celec()
        ' The third pair here is the p subshell "5p" with "6", not a d or s pair as in the
        ' transition-metal handlers.
        ppro.DefInstance.s1.Text = "[Kr]4d"
        ppro.DefInstance.s2.Text = "10"
        ppro.DefInstance.s3.Text = "5s"
        ppro.DefInstance.s4.Text = "2"
        ppro.DefInstance.s5.Text = "5p"
        ppro.DefInstance.s6.Text = "6"

        sname = "XENON"
        search_chemdat("\peridat", sname)
    End Sub
    Private Sub y_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles y.Click
        celec()

        ppro.DefInstance.s1.Text = "[Kr]4d"
        ppro.DefInstance.s2.Text = "1"
        ppro.DefInstance.s3.Text = "5s"
        ppro.DefInstance.s4.Text = "2"

        sname = "YTTRIUM"
        search_chemdat("\peridat", sname)
    End Sub
    Private Sub yb_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles yb.Click
        celec()
        ppro.DefInstance.s1.Text = "[Xe]4f"
        ppro.DefInstance.s2.Text = "14"
        ppro.DefInstance.s3.Text = "5d"
        ' An explicit "0" is written for 5d, so all six boxes are filled even though that subshell
        ' holds no electrons.
        ppro.DefInstance.s4.Text = "0"
        ppro.DefInstance.s5.Text = "6s"
        ppro.DefInstance.s6.Text = "2"

        sname = "YTTERBIUM"
        search_chemdat("\peridat", sname)
    End Sub
    Private Sub zn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles zn.Click
        celec()
        ppro.DefInstance.s1.Text = "[Ar]3d"
        ppro.DefInstance.s2.Text = "10"
        ppro.DefInstance.s3.Text = "4s"
        ppro.DefInstance.s4.Text = "2"

        sname = "ZINC"
        search_chemdat("\peridat", sname)
    End Sub
    Private Sub zr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles zr.Click
        celec()
        ppro.DefInstance.s1.Text = "[Kr]4d"
        ppro.DefInstance.s2.Text = "2"
        ppro.DefInstance.s3.Text = "5s"
        ppro.DefInstance.s4.Text = "2"

        sname = "ZIRCONIUM"
        search_chemdat("\peridat", sname)
    End Sub
    ''' <summary>
    ''' Resets all eight configuration boxes on the ppro default instance to a single space. Every
    ''' click handler in this file calls it first, and it is Public, so other code can also clear
    ''' the display.
    ''' </summary>
    Public Sub celec()
        ppro.DefInstance.s1.Text = " "
        ppro.DefInstance.s2.Text = " "
        ppro.DefInstance.s3.Text = " "
        ppro.DefInstance.s4.Text = " "
        ppro.DefInstance.s5.Text = " "
        ppro.DefInstance.s6.Text = " "
        ' s7 and s8 are cleared even though no handler in this file writes to them. Clearing them
        ' removes any text placed there by other code.
        ppro.DefInstance.s7.Text = " "
        ppro.DefInstance.s8.Text = " "
    End Sub
End Class
