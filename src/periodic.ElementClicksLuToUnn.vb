Partial Friend Class periodic
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Element handlers share one order: celec first, then the configuration slots, then the name,
	''' then the lookup. The ppro slots work in pairs. An odd slot holds a subshell label, sometimes
	''' prefixed with a noble gas core, and the even slot after it holds that subshell's electron
	''' count. For lutetium the six slots read [Xe]4f 14, 5d 1, 6s 2.
	''' </summary>
	Private Sub lu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lu.Click
		celec()
		' Only s1 to s6 are written here. s7 and s8 keep whatever celec left in them, and the same
		' holds for any slot a handler does not assign.
		ppro.DefInstance.s1.Text = "[Xe]4f"
		ppro.DefInstance.s2.Text = "14"
		ppro.DefInstance.s3.Text = "5d"
		ppro.DefInstance.s4.Text = "1"
		ppro.DefInstance.s5.Text = "6s"
		ppro.DefInstance.s6.Text = "2"
		' sname is not declared in any of these handlers, so it is state shared across them. Each
		' handler overwrites it just before the lookup, so a name left over from an earlier click
		' never reaches search_chemdat. Example: clicking sodium and then lutetium sends "SODIUM"
		' first and "LUTETIUM" second, with nothing carried between the two calls.
		sname = "LUTETIUM"
        ' The first argument is the same literal in every handler, so the element name is the only
        ' part of the lookup that varies. Its spelling here decides which stored entry is
        ' requested.
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' Mendelevium writes 5f 13, 6d 0, 7s 2, which is 13 + 0 + 2 = 15 electrons beyond the [Rn]
	''' core. Its 5f count is one below the 14 that nobelium writes, and the other two pairs are the
	''' same.
	''' </summary>
	Private Sub md_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles md.Click
		celec()
		ppro.DefInstance.s1.Text = "[Rn]5f"
		ppro.DefInstance.s2.Text = "13"
		ppro.DefInstance.s3.Text = "6d"
		' The 6d pair is written with a count of "0" rather than skipped, which keeps the same
		' three-pair layout the other actinide handlers use.
		ppro.DefInstance.s4.Text = "0"
		ppro.DefInstance.s5.Text = "7s"
		ppro.DefInstance.s6.Text = "2"
		sname = "MENDELEVIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	
	''' <summary>
	''' Magnesium fills a single pair, [Ne]3s 2, so this handler writes nothing from s3 onward.
	''' </summary>
	Private Sub mg_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mg.Click
		' Like sodium below, this handler packs the core and the subshell into s1 as "[Ne]3s" and
		' puts only the count in s2. Barium and berkelium in the other half of this class instead
		' put the core alone in s1.
		celec()
		ppro.DefInstance.s1.Text = "[Ne]3s"
		ppro.DefInstance.s2.Text = "2"
		sname = "MAGNESIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' Manganese writes 3d 5 with 4s 2. Chromium, in the other half of this class, also has 3d 5
	''' but writes 4s 1. The values are hard-coded per handler and not derived from the element's
	''' position, so editing one handler never changes another.
	''' </summary>
	Private Sub mn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mn.Click
		celec()
		ppro.DefInstance.s1.Text = "[Ar]3d"
		ppro.DefInstance.s2.Text = "5"
		ppro.DefInstance.s3.Text = "4s"
		ppro.DefInstance.s4.Text = "2"
		sname = "MANGANESE"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' Molybdenum writes 4d 5 with 5s 1, while technetium further down writes 4d 5 with 5s 2. The
	''' two differ only in s4.
	''' </summary>
	Private Sub mo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mo.Click
		celec()
		ppro.DefInstance.s1.Text = "[Kr]4d"
		ppro.DefInstance.s2.Text = "5"
		ppro.DefInstance.s3.Text = "5s"
		ppro.DefInstance.s4.Text = "1"
		sname = "MOLYBDENUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	Private Sub n_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles n.Click
		celec()
		' Light elements carry no core prefix. Nitrogen fills all three pairs as 1s 2, 2s 2, 2p 3,
		' which adds up to 2 + 2 + 3 = 7 electrons.
		ppro.DefInstance.s1.Text = "1s"
		ppro.DefInstance.s2.Text = "2"
		ppro.DefInstance.s3.Text = "2s"
		ppro.DefInstance.s4.Text = "2"
		ppro.DefInstance.s5.Text = "2p"
		ppro.DefInstance.s6.Text = "3"
		sname = "NITROGEN"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' Sodium and magnesium share this one-pair layout and differ only in the count in s2, 1
	''' against 2.
	''' </summary>
	Private Sub na_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles na.Click
		celec()
		ppro.DefInstance.s1.Text = "[Ne]3s"
		ppro.DefInstance.s2.Text = "1"
		sname = "SODIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' Niobium writes 4d 4 with 5s 1. The counts total 5 outer electrons, the same total a 4d 3, 5s
	''' 2 split would give, so only how they are divided between the two pairs is specific to this
	''' handler.
	''' </summary>
	Private Sub nb_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles nb.Click
		celec()
		ppro.DefInstance.s1.Text = "[Kr]4d"
		ppro.DefInstance.s2.Text = "4"
		ppro.DefInstance.s3.Text = "5s"
		ppro.DefInstance.s4.Text = "1"
		sname = "NIOBIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' The lanthanide handlers from praseodymium through samarium keep 5d 0 in s4 and 6s 2 in s6.
	''' Only the 4f count in s2 changes: praseodymium 3, neodymium 4, promethium 5, samarium 6.
	''' </summary>
	Private Sub Nd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Nd.Click
		celec()
		ppro.DefInstance.s1.Text = "[Xe]4f"
		ppro.DefInstance.s2.Text = "4"
		ppro.DefInstance.s3.Text = "5d"
		ppro.DefInstance.s4.Text = "0"
		ppro.DefInstance.s5.Text = "6s"
		ppro.DefInstance.s6.Text = "2"
		sname = "NEODYMIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' Neon fills the three pairs to their limits, 1s 2, 2s 2 and 2p 6, which is 2 + 2 + 6 = 10
	''' electrons in all.
	''' </summary>
	Private Sub ne_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ne.Click
		celec()
		ppro.DefInstance.s1.Text = "1s"
		ppro.DefInstance.s2.Text = "2"
		ppro.DefInstance.s3.Text = "2s"
		ppro.DefInstance.s4.Text = "2"
		ppro.DefInstance.s5.Text = "2p"
		ppro.DefInstance.s6.Text = "6"
		sname = "NEON"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' Iron 6, cobalt 7 and nickel 8 use this same two-pair layout, and only the 3d count in s2
	''' rises between them. The 4s count stays 2.
	''' </summary>
	Private Sub ni_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ni.Click
		celec()
		ppro.DefInstance.s1.Text = "[Ar]3d"
		ppro.DefInstance.s2.Text = "8"
		ppro.DefInstance.s3.Text = "4s"
		ppro.DefInstance.s4.Text = "2"
		sname = "NICKEL"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' Nobelium writes 5f 14 with 6d 0. Lawrencium, in the other half of this class, keeps 5f 14
	''' but writes 6d 1, so the two layouts differ only in s4.
	''' </summary>
	Private Sub no_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles no.Click
		celec()
		ppro.DefInstance.s1.Text = "[Rn]5f"
		ppro.DefInstance.s2.Text = "14"
		ppro.DefInstance.s3.Text = "6d"
		ppro.DefInstance.s4.Text = "0"
		ppro.DefInstance.s5.Text = "7s"
		ppro.DefInstance.s6.Text = "2"
		sname = "NOBELIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' Neptunium writes a 6d count of 1, as protactinium and uranium do. Plutonium, the next
	''' actinide, writes 0. Across these actinide handlers, s4 is the slot where the layouts split.
	''' </summary>
	Private Sub np_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles np.Click
		celec()
		ppro.DefInstance.s1.Text = "[Rn]5f"
		ppro.DefInstance.s2.Text = "4"
		ppro.DefInstance.s3.Text = "6d"
		ppro.DefInstance.s4.Text = "1"
		ppro.DefInstance.s5.Text = "7s"
		ppro.DefInstance.s6.Text = "2"
		sname = "NEPTUNIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' Oxygen differs from nitrogen, fluorine and neon only in s6, the 2p count. Those handlers
	''' write 3, 4, 5 and 6 there, in that order.
	''' </summary>
	Private Sub o_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles o.Click
		celec()
		ppro.DefInstance.s1.Text = "1s"
		ppro.DefInstance.s2.Text = "2"
		ppro.DefInstance.s3.Text = "2s"
		ppro.DefInstance.s4.Text = "2"
		ppro.DefInstance.s5.Text = "2p"
		ppro.DefInstance.s6.Text = "4"
		sname = "OXYGEN"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' Osmium writes 14 + 6 + 2 = 22 electrons beyond the [Xe] core. Its 5d count in s4 sits in a
	''' run that goes tantalum 3, rhenium 5, osmium 6 and iridium 7.
	''' </summary>
	Private Sub os_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles os.Click
		celec()
		ppro.DefInstance.s1.Text = "[Xe]4f"
		ppro.DefInstance.s2.Text = "14"
		ppro.DefInstance.s3.Text = "5d"
		ppro.DefInstance.s4.Text = "6"
		ppro.DefInstance.s5.Text = "6s"
		ppro.DefInstance.s6.Text = "2"
		sname = "OSMIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' p_Click handles the label field p declared at the top of the class.
	''' </summary>
	Private Sub p_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles p.Click
		celec()
		ppro.DefInstance.s1.Text = "[Ne]3s"
		ppro.DefInstance.s2.Text = "2"
		ppro.DefInstance.s3.Text = "3p"
		' Silicon, phosphorus, sulfur and chlorine all write [Ne]3s 2 followed by 3p. The only
		' difference is the 3p count in s4: 2, 3, 4 and 5.
		ppro.DefInstance.s4.Text = "3"
		sname = "PHOSPHORUS"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' Protactinium writes 2 + 1 + 2 = 5 electrons beyond the [Rn] core. Thorium's handler writes 0
	''' + 2 + 2 = 4, in the same slots.
	''' </summary>
	Private Sub pa_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles pa.Click
		celec()
		ppro.DefInstance.s1.Text = "[Rn]5f"
		ppro.DefInstance.s2.Text = "2"
		ppro.DefInstance.s3.Text = "6d"
		ppro.DefInstance.s4.Text = "1"
		ppro.DefInstance.s5.Text = "7s"
		ppro.DefInstance.s6.Text = "2"
		sname = "PROTACTINIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' Lead is one of the handlers that fills all eight slots: [Xe]4f 14, 5d 10, 6s 2, 6p 2.
	''' </summary>
	Private Sub pb_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles pb.Click
		celec()
		ppro.DefInstance.s1.Text = "[Xe]4f"
		ppro.DefInstance.s2.Text = "14"
		ppro.DefInstance.s3.Text = "5d"
		ppro.DefInstance.s4.Text = "10"
		ppro.DefInstance.s5.Text = "6s"
		ppro.DefInstance.s6.Text = "2"
		ppro.DefInstance.s7.Text = "6p"
		ppro.DefInstance.s8.Text = "2"
		sname = "LEAD"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	Private Sub pd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles pd.Click
		celec()
		ppro.DefInstance.s1.Text = "[Kr]4d"
		ppro.DefInstance.s2.Text = "10"
		ppro.DefInstance.s3.Text = "5s"
		' The 5s pair is written with a count of "0", so the pair still appears in the properties
		' window instead of being omitted.
		ppro.DefInstance.s4.Text = "0"
		sname = "PALLADIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	Private Sub pdata()
	End Sub
	
	Private Sub pm_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles pm.Click
		celec()
		ppro.DefInstance.s1.Text = "[Xe]4f"
		ppro.DefInstance.s2.Text = "5"
		ppro.DefInstance.s3.Text = "5d"
		ppro.DefInstance.s4.Text = "0"
		ppro.DefInstance.s5.Text = "6s"
		ppro.DefInstance.s6.Text = "2"
		sname = "PROMETHIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' Polonium fills all eight slots. Its 6p count of 4 in s8 sits between bismuth's 3 and
	''' astatine's 5, and the first six slots match lead and radon.
	''' </summary>
	Private Sub po_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles po.Click
		celec()
		ppro.DefInstance.s1.Text = "[Xe]4f"
		ppro.DefInstance.s2.Text = "14"
		ppro.DefInstance.s3.Text = "5d"
		ppro.DefInstance.s4.Text = "10"
		ppro.DefInstance.s5.Text = "6s"
		ppro.DefInstance.s6.Text = "2"
		ppro.DefInstance.s7.Text = "6p"
		ppro.DefInstance.s8.Text = "4"
		sname = "POLONIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	Private Sub pr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles pr.Click
		celec()
		ppro.DefInstance.s1.Text = "[Xe]4f"
		ppro.DefInstance.s2.Text = "3"
		ppro.DefInstance.s3.Text = "5d"
		ppro.DefInstance.s4.Text = "0"
		ppro.DefInstance.s5.Text = "6s"
		ppro.DefInstance.s6.Text = "2"
		sname = "PRASEODYMIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	Private Sub pt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles pt.Click
		celec()
		ppro.DefInstance.s1.Text = "[Xe]4f"
		ppro.DefInstance.s2.Text = "14"
		ppro.DefInstance.s3.Text = "5d"
		ppro.DefInstance.s4.Text = "9"
		ppro.DefInstance.s5.Text = "6s"
		' The 6s count is "1" here, giving [Xe]4f 14, 5d 9, 6s 1.
		ppro.DefInstance.s6.Text = "1"
		sname = "PLATINUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	Private Sub ptexit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ptexit.Click
		' This closes the shared default instance reached through DefInstance, not necessarily the
		' instance whose button was clicked.
		periodic.DefInstance.Close()
	End Sub
	
	''' <summary>
	''' Plutonium writes 6d 0, so the 5f count carries the whole change from neptunium. Neptunium
	''' totals 4 + 1 + 2 = 7 beyond the core, and plutonium totals 6 + 0 + 2 = 8.
	''' </summary>
	Private Sub pu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles pu.Click
		celec()
		ppro.DefInstance.s1.Text = "[Rn]5f"
		ppro.DefInstance.s2.Text = "6"
		ppro.DefInstance.s3.Text = "6d"
		ppro.DefInstance.s4.Text = "0"
		ppro.DefInstance.s5.Text = "7s"
		ppro.DefInstance.s6.Text = "2"
		sname = "PLUTONIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' Radium, like francium, puts "[Rn]7s" in s1 and its count in s2. The two handlers differ only
	''' in that count, 2 against 1.
	''' </summary>
	Private Sub ra_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ra.Click
		celec()
		ppro.DefInstance.s1.Text = "[Rn]7s"
		ppro.DefInstance.s2.Text = "2"
		sname = "RADIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' Rubidium and strontium share the "[Kr]5s" label and differ only in s2, 1 against 2.
	''' </summary>
	Private Sub rb_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rb.Click
		celec()
		ppro.DefInstance.s1.Text = "[Kr]5s"
		ppro.DefInstance.s2.Text = "1"
		sname = "RUBIDIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	Private Sub re_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles re.Click
		celec()
		ppro.DefInstance.s1.Text = "[Xe]4f"
		ppro.DefInstance.s2.Text = "14"
		ppro.DefInstance.s3.Text = "5d"
		ppro.DefInstance.s4.Text = "5"
		ppro.DefInstance.s5.Text = "6s"
		ppro.DefInstance.s6.Text = "2"
		sname = "RHENIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' Rhodium writes 4d 8 with 5s 1, keeping a single 5s electron as ruthenium does. Cobalt, in
	''' the row above, writes 4s 2 with the same two-pair layout.
	''' </summary>
	Private Sub rh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rh.Click
		celec()
		ppro.DefInstance.s1.Text = "[Kr]4d"
		ppro.DefInstance.s2.Text = "8"
		ppro.DefInstance.s3.Text = "5s"
		ppro.DefInstance.s4.Text = "1"
		sname = "RHODIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	Private Sub rn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rn.Click
		celec()
		ppro.DefInstance.s1.Text = "[Xe]4f"
		ppro.DefInstance.s2.Text = "14"
		ppro.DefInstance.s3.Text = "5d"
		ppro.DefInstance.s4.Text = "10"
		ppro.DefInstance.s5.Text = "6s"
		ppro.DefInstance.s6.Text = "2"
		' s7 and s8 carry a fourth pair, radon's full 6p6.
		ppro.DefInstance.s7.Text = "6p"
		ppro.DefInstance.s8.Text = "6"
		sname = "RADON"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	Private Sub ru_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ru.Click
		celec()
		ppro.DefInstance.s1.Text = "[Kr]4d"
		ppro.DefInstance.s2.Text = "7"
		ppro.DefInstance.s3.Text = "5s"
		ppro.DefInstance.s4.Text = "1"
		sname = "RUTHENIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' This handler is bound to the label field s declared at the top, which is separate from the
	''' ppro slots s1 to s8.
	''' </summary>
	Private Sub s_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles s.Click
		celec()
		ppro.DefInstance.s1.Text = "[Ne]3s"
		ppro.DefInstance.s2.Text = "2"
		ppro.DefInstance.s3.Text = "3p"
		ppro.DefInstance.s4.Text = "4"
		sname = "SULFUR"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' Tin, antimony, tellurium and iodine all write [Kr]4d 10, 5s 2 and then 5p. The only
	''' difference is the 5p count in s6: 2, 3, 4 and 5.
	''' </summary>
	Private Sub sb_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles sb.Click
		celec()
		ppro.DefInstance.s1.Text = "[Kr]4d"
		ppro.DefInstance.s2.Text = "10"
		ppro.DefInstance.s3.Text = "5s"
		ppro.DefInstance.s4.Text = "2"
		ppro.DefInstance.s5.Text = "5p"
		ppro.DefInstance.s6.Text = "3"
		sname = "ANTIMONY"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' Scandium has the lowest 3d count written in these handlers, 1. That gives 1 + 2 = 3
	''' electrons beyond the [Ar] core.
	''' </summary>
	Private Sub sc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles sc.Click
		celec()
		ppro.DefInstance.s1.Text = "[Ar]3d"
		ppro.DefInstance.s2.Text = "1"
		ppro.DefInstance.s3.Text = "4s"
		ppro.DefInstance.s4.Text = "2"
		sname = "SCANDIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' Selenium sits between arsenic's 4p 3 and bromine's 4p 5. All three write the same first four
	''' slots.
	''' </summary>
	Private Sub se_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles se.Click
		celec()
		ppro.DefInstance.s1.Text = "[Ar]3d"
		ppro.DefInstance.s2.Text = "10"
		ppro.DefInstance.s3.Text = "4s"
		ppro.DefInstance.s4.Text = "2"
		ppro.DefInstance.s5.Text = "4p"
		ppro.DefInstance.s6.Text = "4"
		sname = "SELENIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	Private Sub si_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles si.Click
		celec()
		ppro.DefInstance.s1.Text = "[Ne]3s"
		ppro.DefInstance.s2.Text = "2"
		ppro.DefInstance.s3.Text = "3p"
		ppro.DefInstance.s4.Text = "2"
		sname = "SILICON"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' Samarium's 4f 6 is followed by europium's 7, in the other half of this class. Both keep 5d 0
	''' and 6s 2.
	''' </summary>
	Private Sub sm_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles sm.Click
		celec()
		ppro.DefInstance.s1.Text = "[Xe]4f"
		ppro.DefInstance.s2.Text = "6"
		ppro.DefInstance.s3.Text = "5d"
		ppro.DefInstance.s4.Text = "0"
		ppro.DefInstance.s5.Text = "6s"
		ppro.DefInstance.s6.Text = "2"
		sname = "SAMARIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	Private Sub sn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles sn.Click
		celec()
		ppro.DefInstance.s1.Text = "[Kr]4d"
		ppro.DefInstance.s2.Text = "10"
		ppro.DefInstance.s3.Text = "5s"
		ppro.DefInstance.s4.Text = "2"
		ppro.DefInstance.s5.Text = "5p"
		ppro.DefInstance.s6.Text = "2"
		sname = "TIN"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	Private Sub sr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles sr.Click
		celec()
		ppro.DefInstance.s1.Text = "[Kr]5s"
		ppro.DefInstance.s2.Text = "2"
		sname = "STRONTIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' Tantalum's 5d 3 follows hafnium's 5d 2, and both sit on the same [Xe]4f 14 opening. That
	''' gives 14 + 3 + 2 = 19 electrons beyond the core here.
	''' </summary>
	Private Sub ta_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ta.Click
		celec()
		ppro.DefInstance.s1.Text = "[Xe]4f"
		ppro.DefInstance.s2.Text = "14"
		ppro.DefInstance.s3.Text = "5d"
		ppro.DefInstance.s4.Text = "3"
		ppro.DefInstance.s5.Text = "6s"
		ppro.DefInstance.s6.Text = "2"
		sname = "TANTALUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' Terbium writes 5d 0, while gadolinium writes 5d 1. Because the 4f count jumps from 7 to 9,
	''' both reach 11 electrons beyond the [Xe] core: 7 + 1 + 2 for gadolinium and 9 + 0 + 2 for
	''' terbium.
	''' </summary>
	Private Sub tb_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb.Click
		celec()
		ppro.DefInstance.s1.Text = "[Xe]4f"
		ppro.DefInstance.s2.Text = "9"
		ppro.DefInstance.s3.Text = "5d"
		ppro.DefInstance.s4.Text = "0"
		ppro.DefInstance.s5.Text = "6s"
		ppro.DefInstance.s6.Text = "2"
		sname = "TERBIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	Private Sub tc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tc.Click
		celec()
		ppro.DefInstance.s1.Text = "[Kr]4d"
		ppro.DefInstance.s2.Text = "5"
		ppro.DefInstance.s3.Text = "5s"
		ppro.DefInstance.s4.Text = "2"
		sname = "TECHNETIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	Private Sub te_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles te.Click
		celec()
		ppro.DefInstance.s1.Text = "[Kr]4d"
		ppro.DefInstance.s2.Text = "10"
		ppro.DefInstance.s3.Text = "5s"
		ppro.DefInstance.s4.Text = "2"
		ppro.DefInstance.s5.Text = "5p"
		ppro.DefInstance.s6.Text = "4"
		sname = "TELLURIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' Thorium writes the 5f pair with a count of "0" instead of leaving it out. That keeps 6d in
	''' s3/s4 and 7s in s5/s6, the same slots that protactinium and uranium use.
	''' </summary>
	Private Sub th_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles th.Click
		celec()
		ppro.DefInstance.s1.Text = "[Rn]5f"
		ppro.DefInstance.s2.Text = "0"
		ppro.DefInstance.s3.Text = "6d"
		ppro.DefInstance.s4.Text = "2"
		ppro.DefInstance.s5.Text = "7s"
		ppro.DefInstance.s6.Text = "2"
		sname = "THORIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' Visual Basic names ignore case, so a second control named ti would collide with tI. Thallium
	''' uses tI and titanium uses ti1.
	''' </summary>
	Private Sub tI_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tI.Click
		celec()
		ppro.DefInstance.s1.Text = "[Xe]4f"
		ppro.DefInstance.s2.Text = "14"
		ppro.DefInstance.s3.Text = "5d"
		ppro.DefInstance.s4.Text = "10"
		ppro.DefInstance.s5.Text = "6s"
		ppro.DefInstance.s6.Text = "2"
		ppro.DefInstance.s7.Text = "6p"
		ppro.DefInstance.s8.Text = "1"
		sname = "THALLIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' Titanium fills two pairs, [Ar]3d 2 and 4s 2, and leaves s5 to s8 as celec left them.
	''' </summary>
	Private Sub ti1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ti1.Click
		celec()
		ppro.DefInstance.s1.Text = "[Ar]3d"
		ppro.DefInstance.s2.Text = "2"
		ppro.DefInstance.s3.Text = "4s"
		ppro.DefInstance.s4.Text = "2"
		sname = "TITANIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' Thulium's 4f 13 is one short of the 14 that lutetium and the later [Xe] handlers write. The
	''' other two pairs, 5d 0 and 6s 2, match the rest of the lanthanide run.
	''' </summary>
	Private Sub tm_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tm.Click
		celec()
		ppro.DefInstance.s1.Text = "[Xe]4f"
		ppro.DefInstance.s2.Text = "13"
		ppro.DefInstance.s3.Text = "5d"
		ppro.DefInstance.s4.Text = "0"
		ppro.DefInstance.s5.Text = "6s"
		ppro.DefInstance.s6.Text = "2"
		sname = "THULIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' Uranium writes 3 + 1 + 2 = 6 electrons beyond the [Rn] core. Its s4 value of 1 matches
	''' neptunium and protactinium.
	''' </summary>
	Private Sub u_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles u.Click
		celec()
		ppro.DefInstance.s1.Text = "[Rn]5f"
		ppro.DefInstance.s2.Text = "3"
		ppro.DefInstance.s3.Text = "6d"
		ppro.DefInstance.s4.Text = "1"
		ppro.DefInstance.s5.Text = "7s"
		ppro.DefInstance.s6.Text = "2"
		sname = "URANIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' The handlers for une, unh and unn all start with [Rn]5f 14 and end with 7s. They differ in
	''' the 6d count in s4, which is 7 here, 4 in unh and 10 in unn.
	''' </summary>
	Private Sub une_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles une.Click
		celec()
		ppro.DefInstance.s1.Text = "[Rn]5f"
		ppro.DefInstance.s2.Text = "14"
		ppro.DefInstance.s3.Text = "6d"
		ppro.DefInstance.s4.Text = "7"
		ppro.DefInstance.s5.Text = "7s"
		ppro.DefInstance.s6.Text = "2"
		' The name is sent to the lookup exactly as spelled in this string.
		sname = "MIETNERIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' Seaborgium writes 14 + 4 + 2 = 20 electrons beyond the [Rn] core, in the same three-pair
	''' slots as the actinides.
	''' </summary>
	Private Sub unh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles unh.Click
		celec()
		ppro.DefInstance.s1.Text = "[Rn]5f"
		ppro.DefInstance.s2.Text = "14"
		ppro.DefInstance.s3.Text = "6d"
		ppro.DefInstance.s4.Text = "4"
		ppro.DefInstance.s5.Text = "7s"
		ppro.DefInstance.s6.Text = "2"
		sname = "SEABORGIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
	''' <summary>
	''' The 7s count here is "1", giving [Rn]5f 14, 6d 10, 7s 1.
	''' </summary>
	Private Sub unn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles unn.Click
		celec()
		ppro.DefInstance.s1.Text = "[Rn]5f"
		ppro.DefInstance.s2.Text = "14"
		ppro.DefInstance.s3.Text = "6d"
		ppro.DefInstance.s4.Text = "10"
		ppro.DefInstance.s5.Text = "7s"
		ppro.DefInstance.s6.Text = "1"
		' The configuration slots are written independently of this string and are never checked
		' against it. Only sname decides which entry the lookup requests.
		sname = "UNUNUNIUM"
        mod_dataload.search_chemdat("\peridat", sname)
	End Sub
	
End Class
