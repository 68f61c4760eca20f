' Handles clicks on element buttons of a periodic-table form, for the elements whose handlers are
' named from ac through lr. Each handler follows the same three-step path: it calls celec, writes
' that element's electron configuration as text into the s-numbered fields of the shared ppro
' form, then stores the element's upper-case name in sname and passes it to search_chemdat. The
' configuration pieces alternate between a subshell label, sometimes prefixed by a bracketed
' noble-gas core, and the electron count in that subshell. The periodic form itself is reached
' through DefInstance, a lazily created shared instance that is rebuilt once the previous one has
' been disposed. Option Strict Off matters here: periodic_Load assigns an integer to a Text
' property, which compiles only through implicit conversion.
Option Strict Off
Option Explicit On
Partial Friend Class periodic
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region 

	''' <summary>
	''' Shared accessor for one default periodic form. The getter creates the form on first use, and
	''' again after the stored form is disposed, so callers always get a live form. The setter lets
	''' callers replace the stored form; setting Nothing makes the next Get build a new one.
	''' </summary>
	Public Shared Property DefInstance() As periodic
		Get
			' The IsDisposed test is what makes the getter reopen the form after the user closes
			' it; without it, a closed form would be handed back and any use of its controls would
			' fail.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' The flag is raised only for the duration of the constructor call below and
				' lowered immediately afterwards, so it is true only while this getter is building
				' the instance.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New periodic()
				m_InitializingDefInstance = False
			End If
			' In VB, assigning to the property's own name sets the getter's return value.
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As periodic)
			' The stored reference is replaced directly, with no disposal of the form it held
			' before.
			m_vb6FormDefInstance = Value
		End Set
	End Property

	''' <summary>
	''' Template for every handler below: call celec first, then fill the configuration text on
	''' ppro's default instance, then set sname and search. Because every configuration is a
	''' hard-coded literal, editing one handler changes only that element's display.
	''' </summary>
	Private Sub ac_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ac.Click
		celec()
		' The fields read in pairs, label then count: s1 "[Rn]6d" with s2 "1", then s3 "7s" with
		' s4 "2", which displays as [Rn]6d1 7s2.
		ppro.DefInstance.s1.Text = "[Rn]6d"
		ppro.DefInstance.s2.Text = "1"
		ppro.DefInstance.s3.Text = "7s"
		ppro.DefInstance.s4.Text = "2"
		sname = "ACTINIUM"
		' Every handler passes this same literal as the first argument, and the element name
		' through sname as the second, so only the second argument distinguishes one element's
		' search from another.
		search_chemdat("\peridat", sname)
	End Sub
	Private Sub ag_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ag.Click
		celec()
		ppro.DefInstance.s1.Text = "[Kr]4d"
		ppro.DefInstance.s2.Text = "10"
		ppro.DefInstance.s3.Text = "5s"
		ppro.DefInstance.s4.Text = "1"
		sname = "SILVER"
		search_chemdat("\peridat", sname)
	End Sub
	''' <summary>
	''' Aluminum follows the four-field pattern: [Ne]3s2 followed by 3p1, with the count for each
	''' subshell in the field after its label.
	''' </summary>
	Private Sub aI_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles aI.Click
		celec()
		ppro.DefInstance.s1.Text = "[Ne]3s"
		ppro.DefInstance.s2.Text = "2"
		ppro.DefInstance.s3.Text = "3p"
		ppro.DefInstance.s4.Text = "1"
		sname = "ALUMINUM"
		search_chemdat("\peridat", sname)
	End Sub
	''' <summary>
	''' Six fields are used here. The 6d subshell is written with an explicit count of "0", so its
	''' label still appears even though it holds no electrons.
	''' </summary>
	Private Sub am_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles am.Click
		celec()
		ppro.DefInstance.s1.Text = "[Rn]5f"
		ppro.DefInstance.s2.Text = "7"
		ppro.DefInstance.s3.Text = "6d"
		ppro.DefInstance.s4.Text = "0"
		ppro.DefInstance.s5.Text = "7s"
		ppro.DefInstance.s6.Text = "2"
		sname = "AMERICIUM"
		search_chemdat("\peridat", sname)
	End Sub
	Private Sub ar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ar.Click
		celec()
		ppro.DefInstance.s1.Text = "[Ne]3s"
		ppro.DefInstance.s2.Text = "2"
		ppro.DefInstance.s3.Text = "3p"
		ppro.DefInstance.s4.Text = "6"
		sname = "ARGON"
		search_chemdat("\peridat", sname)
	End Sub
	Private Sub as_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles as_Renamed.Click
		celec()
		ppro.DefInstance.s1.Text = "[Ar]3d"
		ppro.DefInstance.s2.Text = "10"
		ppro.DefInstance.s3.Text = "4s"
		ppro.DefInstance.s4.Text = "2"
		ppro.DefInstance.s5.Text = "4p"
		ppro.DefInstance.s6.Text = "3"
		sname = "ARSENIC"
		search_chemdat("\peridat", sname)
	End Sub
	''' <summary>
	''' Eight fields, the most any handler here writes: [Xe]4f14 5d10 6s2 6p5, spread over s1
	''' through s8 as four label-and-count pairs.
	''' </summary>
	Private Sub at_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles at.Click
		celec()
		ppro.DefInstance.s1.Text = "[Xe]4f"
		ppro.DefInstance.s2.Text = "14"
		ppro.DefInstance.s3.Text = "5d"
		ppro.DefInstance.s4.Text = "10"
		ppro.DefInstance.s5.Text = "6s"
		ppro.DefInstance.s6.Text = "2"
		ppro.DefInstance.s7.Text = "6p"
		ppro.DefInstance.s8.Text = "5"
		sname = "ASTATINE"
		search_chemdat("\peridat", sname)
	End Sub
	''' <summary>
	''' Gold writes the same first four fields as astatine but stops at s6 with 6s1. Its handler
	''' never touches s7 or s8, so they keep whatever value they had after celec ran.
	''' </summary>
	Private Sub au_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles au.Click
		celec()
		ppro.DefInstance.s1.Text = "[Xe]4f"
		ppro.DefInstance.s2.Text = "14"
		ppro.DefInstance.s3.Text = "5d"
		ppro.DefInstance.s4.Text = "10"
		ppro.DefInstance.s5.Text = "6s"
		ppro.DefInstance.s6.Text = "1"
		sname = "GOLD"
		search_chemdat("\peridat", sname)
	End Sub

	Private Sub b_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles b.Click
		celec()
		ppro.DefInstance.s1.Text = "1s"
		ppro.DefInstance.s2.Text = "2"
		ppro.DefInstance.s3.Text = "2s"
		ppro.DefInstance.s4.Text = "2"
		ppro.DefInstance.s5.Text = "2p"
		ppro.DefInstance.s6.Text = "1"
		sname = "BORON"
		search_chemdat("\peridat", sname)
	End Sub

	''' <summary>
	''' Barium puts the core "[Xe]" alone in s1, so the subshell label moves to s2 and its count to
	''' s3. Cesium, by contrast, joins core and subshell in s1 as "[Xe]6s". Code that reads these
	''' fields by position sees different layouts for these two elements.
	''' </summary>
	Private Sub ba_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ba.Click
		celec()
		ppro.DefInstance.s1.Text = "[Xe]"
		ppro.DefInstance.s2.Text = "6s"
		ppro.DefInstance.s3.Text = "2"
		sname = "BARIUM"
		search_chemdat("\peridat", sname)
	End Sub

	''' <summary>
	''' Here sname is assigned before celec is called rather than after. The order that the shown
	''' code relies on is only that sname holds "BERYLLIUM" by the time search_chemdat receives it.
	''' </summary>
	Private Sub be_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles be.Click
		sname = "BERYLLIUM"
		celec()

		ppro.DefInstance.s1.Text = "1s"
		ppro.DefInstance.s2.Text = "2"
		ppro.DefInstance.s3.Text = "2s"
		ppro.DefInstance.s4.Text = "2"
		search_chemdat("\peridat", sname)

	End Sub

	Private Sub bi_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bi.Click
		celec()
		ppro.DefInstance.s1.Text = "[Xe]4f"
		ppro.DefInstance.s2.Text = "14"
		ppro.DefInstance.s3.Text = "5d"
		ppro.DefInstance.s4.Text = "10"
		ppro.DefInstance.s5.Text = "6s"
		ppro.DefInstance.s6.Text = "2"
		ppro.DefInstance.s7.Text = "6p"
		ppro.DefInstance.s8.Text = "3"
		sname = "BISMUTH"
		search_chemdat("\peridat", sname)
	End Sub
	''' <summary>
	''' Berkelium also keeps "[Rn]" alone in s1, which shifts every later pair by one field: 5f and
	''' 9 go in s2 and s3, 6d and 0 in s4 and s5, and 7s and 2 in s6 and s7. That gives seven fields
	''' in total.
	''' </summary>
	Private Sub bk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bk.Click
		celec()
		ppro.DefInstance.s1.Text = "[Rn]"
		ppro.DefInstance.s2.Text = "5f"
		ppro.DefInstance.s3.Text = "9"
		ppro.DefInstance.s4.Text = "6d"
		ppro.DefInstance.s5.Text = "0"
		ppro.DefInstance.s6.Text = "7s"
		ppro.DefInstance.s7.Text = "2"
		sname = "BERKELIUM"
		search_chemdat("\peridat", sname)
	End Sub
	Private Sub br_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles br.Click
		celec()
		ppro.DefInstance.s1.Text = "[Ar]3d"
		ppro.DefInstance.s2.Text = "10"
		ppro.DefInstance.s3.Text = "4s"
		ppro.DefInstance.s4.Text = "2"
		ppro.DefInstance.s5.Text = "4p"
		ppro.DefInstance.s6.Text = "5"
		sname = "BROMINE"
		search_chemdat("\peridat", sname)
	End Sub

	Private Sub c_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles c.Click
		celec()
		ppro.DefInstance.s1.Text = "1s"
		ppro.DefInstance.s2.Text = "2"
		ppro.DefInstance.s3.Text = "2s"
		ppro.DefInstance.s4.Text = "2"
		ppro.DefInstance.s5.Text = "2p"
		ppro.DefInstance.s6.Text = "2"
		sname = "CARBON"
		search_chemdat("\peridat", sname)
	End Sub

	''' <summary>
	''' Only s1 and s2 are written ("[Ar]4s" with "2"). The higher fields are left exactly as celec
	''' left them.
	''' </summary>
	Private Sub ca_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ca.Click
		celec()
		ppro.DefInstance.s1.Text = "[Ar]4s"
		ppro.DefInstance.s2.Text = "2"
		sname = "CALCIUM"
		search_chemdat("\peridat", sname)
	End Sub
	Private Sub cd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cd.Click
		celec()
		ppro.DefInstance.s1.Text = "[Kr]4d"
		ppro.DefInstance.s2.Text = "10"
		ppro.DefInstance.s3.Text = "5s"
		ppro.DefInstance.s4.Text = "2"
		sname = "CADMIUM"
		search_chemdat("\peridat", sname)
	End Sub
	Private Sub ce_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ce.Click
		celec()
		ppro.DefInstance.s1.Text = "[Xe]4f"
		ppro.DefInstance.s2.Text = "2"
		ppro.DefInstance.s3.Text = "5d"
		ppro.DefInstance.s4.Text = "0"
		ppro.DefInstance.s5.Text = "6s"
		ppro.DefInstance.s6.Text = "2"
		sname = "CERIUM"
		search_chemdat("\peridat", sname)
	End Sub
	Private Sub cf_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cf.Click
		celec()
		ppro.DefInstance.s1.Text = "[Rn]5f"
		ppro.DefInstance.s2.Text = "10"
		ppro.DefInstance.s3.Text = "6d"
		ppro.DefInstance.s4.Text = "0"
		ppro.DefInstance.s5.Text = "7s"
		ppro.DefInstance.s6.Text = "2"
		sname = "CALIFORNIUM"
		search_chemdat("\peridat", sname)
	End Sub
	Private Sub cl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cl.Click
		celec()
		ppro.DefInstance.s1.Text = "[Ne]3s"
		ppro.DefInstance.s2.Text = "2"
		ppro.DefInstance.s3.Text = "3p"
		ppro.DefInstance.s4.Text = "5"
		sname = "CHLORINE"
		search_chemdat("\peridat", sname)
	End Sub
	Private Sub cm_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cm.Click
		celec()
		ppro.DefInstance.s1.Text = "[Rn]5f"
		ppro.DefInstance.s2.Text = "7"
		ppro.DefInstance.s3.Text = "6d"
		ppro.DefInstance.s4.Text = "1"
		ppro.DefInstance.s5.Text = "7s"
		ppro.DefInstance.s6.Text = "2"
		sname = "CURIUM"
		search_chemdat("\peridat", sname)
	End Sub
	Private Sub co_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles co.Click
		celec()
		ppro.DefInstance.s1.Text = "[Ar]3d"
		ppro.DefInstance.s2.Text = "7"
		ppro.DefInstance.s3.Text = "4s"
		ppro.DefInstance.s4.Text = "2"
		sname = "COBALT"
		search_chemdat("\peridat", sname)
	End Sub
	''' <summary>
	''' Chromium's 3d5 4s1 is typed in as a literal rather than derived from a filling rule. Nothing
	''' in these handlers computes a configuration, so exceptions like this one need no special
	''' handling.
	''' </summary>
	Private Sub cr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cr.Click
		celec()
		ppro.DefInstance.s1.Text = "[Ar]3d"
		ppro.DefInstance.s2.Text = "5"
		ppro.DefInstance.s3.Text = "4s"
		ppro.DefInstance.s4.Text = "1"
		sname = "CHROMIUM"
		search_chemdat("\peridat", sname)
	End Sub
	Private Sub cs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cs.Click
		celec()
		ppro.DefInstance.s1.Text = "[Xe]6s"
		ppro.DefInstance.s2.Text = "1"
		sname = "CESIUM"
		search_chemdat("\peridat", sname)
	End Sub
	''' <summary>
	''' Copper likewise hard-codes 3d10 4s1 in four fields, with the same label layout as chromium
	''' and only the counts changed.
	''' </summary>
	Private Sub cu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cu.Click
		celec()
		ppro.DefInstance.s1.Text = "[Ar]3d"
		ppro.DefInstance.s2.Text = "10"
		ppro.DefInstance.s3.Text = "4s"
		ppro.DefInstance.s4.Text = "1"
		sname = "COPPER"
		search_chemdat("\peridat", sname)
	End Sub
	Private Sub dy_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles dy.Click
		celec()
		ppro.DefInstance.s1.Text = "[Xe]4f"
		ppro.DefInstance.s2.Text = "10"
		ppro.DefInstance.s3.Text = "5d"
		ppro.DefInstance.s4.Text = "0"
		ppro.DefInstance.s5.Text = "6s"
		ppro.DefInstance.s6.Text = "2"
		sname = "DYSPROSIUM"
		search_chemdat("\peridat", sname)
	End Sub
	Private Sub er_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles er.Click
		celec()
		ppro.DefInstance.s1.Text = "[Xe]4f"
		ppro.DefInstance.s2.Text = "12"
		ppro.DefInstance.s3.Text = "5d"
		ppro.DefInstance.s4.Text = "0"
		ppro.DefInstance.s5.Text = "6s"
		ppro.DefInstance.s6.Text = "2"
		sname = "ERBIUM"
		search_chemdat("\peridat", sname)
	End Sub
	''' <summary>
	''' The handler name and control for einsteinium carry a digit suffix, but the body follows the
	''' standard six-field actinide layout: [Rn]5f11 6d0 7s2.
	''' </summary>
	Private Sub es1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles es1.Click
		celec()
		ppro.DefInstance.s1.Text = "[Rn]5f"
		ppro.DefInstance.s2.Text = "11"
		ppro.DefInstance.s3.Text = "6d"
		ppro.DefInstance.s4.Text = "0"
		ppro.DefInstance.s5.Text = "7s"
		ppro.DefInstance.s6.Text = "2"
		sname = "EINSTEINIUM"
		search_chemdat("\peridat", sname)
	End Sub

	Private Sub eu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles eu.Click
		celec()
		ppro.DefInstance.s1.Text = "[Xe]4f"
		ppro.DefInstance.s2.Text = "7"
		ppro.DefInstance.s3.Text = "5d"
		ppro.DefInstance.s4.Text = "0"
		ppro.DefInstance.s5.Text = "6s"
		ppro.DefInstance.s6.Text = "2"
		sname = "EUROPIUM"
		search_chemdat("\peridat", sname)
	End Sub

	''' <summary>
	''' Fluorine uses the six-field layout with no core: 1s2 2s2 2p5. Carbon and boron differ from
	''' it only in the final count.
	''' </summary>
	Private Sub f_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles f.Click
		celec()
		ppro.DefInstance.s1.Text = "1s"
		ppro.DefInstance.s2.Text = "2"
		ppro.DefInstance.s3.Text = "2s"
		ppro.DefInstance.s4.Text = "2"
		ppro.DefInstance.s5.Text = "2p"
		ppro.DefInstance.s6.Text = "5"
		sname = "FLUORINE"
		search_chemdat("\peridat", sname)
	End Sub

	Private Sub fe_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fe.Click
		celec()
		ppro.DefInstance.s1.Text = "[Ar]3d"
		ppro.DefInstance.s2.Text = "6"
		ppro.DefInstance.s3.Text = "4s"
		ppro.DefInstance.s4.Text = "2"
		sname = "IRON"
		search_chemdat("\peridat", sname)
	End Sub
	Private Sub fm_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fm.Click
		celec()
		ppro.DefInstance.s1.Text = "[Rn]5f"
		ppro.DefInstance.s2.Text = "12"
		ppro.DefInstance.s3.Text = "6d"
		ppro.DefInstance.s4.Text = "0"
		ppro.DefInstance.s5.Text = "7s"
		ppro.DefInstance.s6.Text = "2"
		sname = "FERMIUM"
		search_chemdat("\peridat", sname)
	End Sub

	''' <summary>
	''' On load, the integer 0 is implicitly converted to the string "0" for tmw's text. This relies
	''' on Option Strict Off at the top of the file.
	''' </summary>
	Private Sub periodic_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		tmw.Text = 0
	End Sub

	''' <summary>
	''' Francium writes two fields, "[Rn]7s" with "1", matching the compact layout of cesium and
	''' potassium.
	''' </summary>
	Private Sub fr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fr.Click
		celec()
		ppro.DefInstance.s1.Text = "[Rn]7s"
		ppro.DefInstance.s2.Text = "1"
		sname = "FRANCIUM"
		search_chemdat("\peridat", sname)
	End Sub
	Private Sub ga_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ga.Click
		celec()
		ppro.DefInstance.s1.Text = "[Ar]3d"
		ppro.DefInstance.s2.Text = "10"
		ppro.DefInstance.s3.Text = "4s"
		ppro.DefInstance.s4.Text = "2"
		ppro.DefInstance.s5.Text = "4p"
		ppro.DefInstance.s6.Text = "1"
		sname = "GALLIUM"
		search_chemdat("\peridat", sname)
	End Sub
	''' <summary>
	''' Gadolinium differs from europium only in s4, where 5d holds "1" instead of "0". The rest of
	''' the six fields are identical.
	''' </summary>
	Private Sub gd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles gd.Click
		celec()
		ppro.DefInstance.s1.Text = "[Xe]4f"
		ppro.DefInstance.s2.Text = "7"
		ppro.DefInstance.s3.Text = "5d"
		ppro.DefInstance.s4.Text = "1"
		ppro.DefInstance.s5.Text = "6s"
		ppro.DefInstance.s6.Text = "2"

		sname = "GADOLINIUM"
		search_chemdat("\peridat", sname)
	End Sub
	Private Sub ge_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ge.Click
		celec()
		ppro.DefInstance.s1.Text = "[Ar]3d"
		ppro.DefInstance.s2.Text = "10"
		ppro.DefInstance.s3.Text = "4s"
		ppro.DefInstance.s4.Text = "2"
		ppro.DefInstance.s5.Text = "4p"
		ppro.DefInstance.s6.Text = "2"
		sname = "GERMANIUM"
		search_chemdat("\peridat", sname)
	End Sub
	''' <summary>
	''' Hydrogen's handler writes the fewest characters of any here: a single pair, "1s" with "1".
	''' </summary>
	Private Sub H_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles H.Click
		celec()
		ppro.DefInstance.s1.Text = "1s"
		ppro.DefInstance.s2.Text = "1"
		sname = "HYDROGEN"
		search_chemdat("\peridat", sname)
	End Sub
	Private Sub he_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles he.Click
		celec()
		ppro.DefInstance.s1.Text = "1s"
		ppro.DefInstance.s2.Text = "2"
		sname = "HELIUM"
		search_chemdat("\peridat", sname)
	End Sub
	''' <summary>
	''' For hafnium, sname is set right after celec and before the fields are filled. Moving the
	''' assignment anywhere ahead of search_chemdat leaves the arguments that call receives
	''' unchanged.
	''' </summary>
	Private Sub hf_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles hf.Click
		celec()
		sname = "HAFNIUM"
		ppro.DefInstance.s1.Text = "[Xe]4f"
		ppro.DefInstance.s2.Text = "14"
		ppro.DefInstance.s3.Text = "5d"
		ppro.DefInstance.s4.Text = "2"
		ppro.DefInstance.s5.Text = "6s"
		ppro.DefInstance.s6.Text = "2"

		search_chemdat("\peridat", sname)
	End Sub
	''' <summary>
	''' The control named hg sets sname to "MERCURY". The text passed to search_chemdat comes from
	''' this literal, not from the control's name.
	''' </summary>
	Private Sub hg_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles hg.Click
		celec()
		sname = "MERCURY"
		ppro.DefInstance.s1.Text = "[Xe]4f"
		ppro.DefInstance.s2.Text = "14"
		ppro.DefInstance.s3.Text = "5d"
		ppro.DefInstance.s4.Text = "10"
		ppro.DefInstance.s5.Text = "6s"
		ppro.DefInstance.s6.Text = "2"

		search_chemdat("\peridat", sname)
	End Sub
	Private Sub ho_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ho.Click
		celec()
		sname = "HOLMIUM"
		ppro.DefInstance.s1.Text = "[Xe]4f"
		ppro.DefInstance.s2.Text = "11"
		ppro.DefInstance.s3.Text = "5d"
		ppro.DefInstance.s4.Text = "0"
		ppro.DefInstance.s5.Text = "6s"
		ppro.DefInstance.s6.Text = "2"

		search_chemdat("\peridat", sname)
	End Sub
	''' <summary>
	''' Indium uses the six-field layout [Kr]4d10 5s2 5p1, the same shape as gallium's row with the
	''' core and labels shifted to the next period.
	''' </summary>
	Private Sub In_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles In_Renamed.Click
		celec()
		ppro.DefInstance.s1.Text = "[Kr]4d"
		ppro.DefInstance.s2.Text = "10"
		ppro.DefInstance.s3.Text = "5s"
		ppro.DefInstance.s4.Text = "2"
		ppro.DefInstance.s5.Text = "5p"
		ppro.DefInstance.s6.Text = "1"
		sname = "INDIUM"
		search_chemdat("\peridat", sname)
	End Sub
	Private Sub ir_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ir.Click
		celec()
		ppro.DefInstance.s1.Text = "[XE]4f"
		ppro.DefInstance.s2.Text = "14"
		ppro.DefInstance.s3.Text = "5d"
		ppro.DefInstance.s4.Text = "7"
		ppro.DefInstance.s5.Text = "6s"
		ppro.DefInstance.s6.Text = "2"
		sname = "IRIDIUM"
		search_chemdat("\peridat", sname)
	End Sub

	''' <summary>
	''' The control named k maps to "POTASSIUM". Its two fields, "[Ar]4s" and "1", give [Ar]4s1.
	''' </summary>
	Private Sub k_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles k.Click
		celec()
		ppro.DefInstance.s1.Text = "[Ar]4s"
		ppro.DefInstance.s2.Text = "1"
		sname = "POTASSIUM"
		search_chemdat("\peridat", sname)
	End Sub
	Private Sub kr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles kr.Click
		celec()
		ppro.DefInstance.s1.Text = "[Ar]3d"
		ppro.DefInstance.s2.Text = "10"
		ppro.DefInstance.s3.Text = "4s"
		ppro.DefInstance.s4.Text = "2"
		ppro.DefInstance.s5.Text = "4p"
		ppro.DefInstance.s6.Text = "6"
		sname = "KRYPTON"
		search_chemdat("\peridat", sname)
	End Sub

	''' <summary>
	''' The control named l maps to "IODINE", laid out as [Kr]4d10 5s2 5p5 over six fields.
	''' </summary>
	Private Sub l_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles l.Click
		celec()
		ppro.DefInstance.s1.Text = "[Kr]4d"
		ppro.DefInstance.s2.Text = "10"
		ppro.DefInstance.s3.Text = "5s"
		ppro.DefInstance.s4.Text = "2"
		ppro.DefInstance.s5.Text = "5p"
		ppro.DefInstance.s6.Text = "5"
		sname = "IODINE"
		search_chemdat("\peridat", sname)
	End Sub
	''' <summary>
	''' Lanthanum writes four fields, [Xe]5d1 then 6s2, with no 4f pair at all, unlike the
	''' lanthanide handlers that follow the [Xe]4f pattern.
	''' </summary>
	Private Sub la_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles la.Click
		celec()
		ppro.DefInstance.s1.Text = "[Xe]5d"
		ppro.DefInstance.s2.Text = "1"
		ppro.DefInstance.s3.Text = "6s"
		ppro.DefInstance.s4.Text = "2"
		sname = "LANTHANUM"
		search_chemdat("\peridat", sname)
	End Sub
	Private Sub label2_click()

	End Sub
	''' <summary>
	''' Lithium needs four fields: the full 1s2 pair followed by 2s1.
	''' </summary>
	Private Sub li_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles li.Click
		celec()
		ppro.DefInstance.s1.Text = "1s"
		ppro.DefInstance.s2.Text = "2"
		ppro.DefInstance.s3.Text = "2s"
		ppro.DefInstance.s4.Text = "1"
		sname = "LITHIUM"
		search_chemdat("\peridat", sname)
	End Sub
	''' <summary>
	''' This is the last handler in this range. It fills six fields as [Rn]5f14 6d1 7s2, and
	''' search_chemdat receives the sname literal exactly as it is spelled on the next lines.
	''' </summary>
	Private Sub lr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lr.Click
		celec()
		ppro.DefInstance.s1.Text = "[Rn]5f"
		ppro.DefInstance.s2.Text = "14"
		ppro.DefInstance.s3.Text = "6d"
		ppro.DefInstance.s4.Text = "1"
		ppro.DefInstance.s5.Text = "7s"
		ppro.DefInstance.s6.Text = "2"
		sname = "LAWERENCIUM"
		search_chemdat("\peridat", sname)
	End Sub
End Class
