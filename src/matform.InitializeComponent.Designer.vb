Partial Friend Class matform
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.mdo = New System.Windows.Forms.Button
		Me.Frame4 = New System.Windows.Forms.GroupBox
		Me.Frame5 = New System.Windows.Forms.GroupBox
		Me.jinter = New System.Windows.Forms.RadioButton
		Me.ginter = New System.Windows.Forms.RadioButton
		Me.niter = New System.Windows.Forms.TextBox
		Me.Label4 = New System.Windows.Forms.Label
		Me.Frame6 = New System.Windows.Forms.GroupBox
		Me.Command1 = New System.Windows.Forms.Button
		Me.cm1 = New System.Windows.Forms.Button
		Me.xt1 = New System.Windows.Forms.TextBox
		Me.xt2 = New System.Windows.Forms.TextBox
		Me.xt3 = New System.Windows.Forms.TextBox
		Me.xt4 = New System.Windows.Forms.TextBox
		Me.xt5 = New System.Windows.Forms.TextBox
		Me.xt6 = New System.Windows.Forms.TextBox
		Me.xt7 = New System.Windows.Forms.TextBox
		Me.xt8 = New System.Windows.Forms.TextBox
		Me.xt9 = New System.Windows.Forms.TextBox
		Me.xt10 = New System.Windows.Forms.TextBox
		Me._Label3_0 = New System.Windows.Forms.Label
		Me._La4_0 = New System.Windows.Forms.Label
		Me._La5_0 = New System.Windows.Forms.Label
		Me._La6_0 = New System.Windows.Forms.Label
		Me._La7_0 = New System.Windows.Forms.Label
		Me._La8_0 = New System.Windows.Forms.Label
		Me._La9_0 = New System.Windows.Forms.Label
		Me._La4_1 = New System.Windows.Forms.Label
		Me._La4_2 = New System.Windows.Forms.Label
		Me._La5_1 = New System.Windows.Forms.Label
		Me._La5_2 = New System.Windows.Forms.Label
		Me._La6_1 = New System.Windows.Forms.Label
		Me._La6_2 = New System.Windows.Forms.Label
		Me._La7_1 = New System.Windows.Forms.Label
		Me._La7_2 = New System.Windows.Forms.Label
		Me._La8_1 = New System.Windows.Forms.Label
		Me._La8_2 = New System.Windows.Forms.Label
		Me._La9_1 = New System.Windows.Forms.Label
		Me._La9_2 = New System.Windows.Forms.Label
		Me._Label3_1 = New System.Windows.Forms.Label
		Me._Label3_2 = New System.Windows.Forms.Label
		Me._Label3_3 = New System.Windows.Forms.Label
		Me._Label3_4 = New System.Windows.Forms.Label
		Me._Label3_5 = New System.Windows.Forms.Label
		Me._Label3_6 = New System.Windows.Forms.Label
		Me._Label3_7 = New System.Windows.Forms.Label
		Me._Label3_8 = New System.Windows.Forms.Label
		Me._Label3_9 = New System.Windows.Forms.Label
		Me._Lal5_0 = New System.Windows.Forms.Label
		Me._Lal6_0 = New System.Windows.Forms.Label
		Me._Lal7_0 = New System.Windows.Forms.Label
		Me._Lal8_0 = New System.Windows.Forms.Label
		Me._Lal5_1 = New System.Windows.Forms.Label
		Me._Lal5_2 = New System.Windows.Forms.Label
		Me._Lal6_1 = New System.Windows.Forms.Label
		Me._Lal6_2 = New System.Windows.Forms.Label
		Me._Lal7_1 = New System.Windows.Forms.Label
		Me._Lal7_2 = New System.Windows.Forms.Label
		Me._Lal8_1 = New System.Windows.Forms.Label
		Me._Lal8_2 = New System.Windows.Forms.Label
		Me._Frame1_0 = New System.Windows.Forms.GroupBox
		Me._m1_5 = New System.Windows.Forms.TextBox
		Me._m1_4 = New System.Windows.Forms.TextBox
		Me._m1_3 = New System.Windows.Forms.TextBox
		Me._m1_2 = New System.Windows.Forms.TextBox
		Me._m1_1 = New System.Windows.Forms.TextBox
		Me._m1_0 = New System.Windows.Forms.TextBox
		Me._m1_6 = New System.Windows.Forms.TextBox
		Me._m1_7 = New System.Windows.Forms.TextBox
		Me._m1_8 = New System.Windows.Forms.TextBox
		Me._m1_9 = New System.Windows.Forms.TextBox
		Me._m1_10 = New System.Windows.Forms.TextBox
		Me._m1_11 = New System.Windows.Forms.TextBox
		Me._m1_12 = New System.Windows.Forms.TextBox
		Me._m1_13 = New System.Windows.Forms.TextBox
		Me._m1_14 = New System.Windows.Forms.TextBox
		Me._m1_15 = New System.Windows.Forms.TextBox
		Me._m1_16 = New System.Windows.Forms.TextBox
		Me._m1_17 = New System.Windows.Forms.TextBox
		Me._m1_18 = New System.Windows.Forms.TextBox
		Me._m1_19 = New System.Windows.Forms.TextBox
		Me._m1_20 = New System.Windows.Forms.TextBox
		Me._m1_21 = New System.Windows.Forms.TextBox
		Me._m1_22 = New System.Windows.Forms.TextBox
		Me._m1_23 = New System.Windows.Forms.TextBox
		Me._m1_24 = New System.Windows.Forms.TextBox
		Me._m1_25 = New System.Windows.Forms.TextBox
		Me._m1_26 = New System.Windows.Forms.TextBox
		Me._m1_27 = New System.Windows.Forms.TextBox
		Me._m1_28 = New System.Windows.Forms.TextBox
		Me._m1_29 = New System.Windows.Forms.TextBox
		Me._m1_30 = New System.Windows.Forms.TextBox
		Me._m1_31 = New System.Windows.Forms.TextBox
		Me._m1_32 = New System.Windows.Forms.TextBox
		Me._m1_33 = New System.Windows.Forms.TextBox
		Me._m1_34 = New System.Windows.Forms.TextBox
		Me._m1_35 = New System.Windows.Forms.TextBox
		Me._m1_36 = New System.Windows.Forms.TextBox
		Me._m1_37 = New System.Windows.Forms.TextBox
		Me._m1_38 = New System.Windows.Forms.TextBox
		Me._m1_39 = New System.Windows.Forms.TextBox
		Me._m1_40 = New System.Windows.Forms.TextBox
		Me._m1_41 = New System.Windows.Forms.TextBox
		Me._m1_42 = New System.Windows.Forms.TextBox
		Me._m1_43 = New System.Windows.Forms.TextBox
		Me._m1_44 = New System.Windows.Forms.TextBox
		Me._m1_45 = New System.Windows.Forms.TextBox
		Me._m1_46 = New System.Windows.Forms.TextBox
		Me._m1_47 = New System.Windows.Forms.TextBox
		Me._m1_48 = New System.Windows.Forms.TextBox
		Me._m1_49 = New System.Windows.Forms.TextBox
		Me._m1_50 = New System.Windows.Forms.TextBox
		Me._m1_51 = New System.Windows.Forms.TextBox
		Me._m1_52 = New System.Windows.Forms.TextBox
		Me._m1_53 = New System.Windows.Forms.TextBox
		Me._m1_54 = New System.Windows.Forms.TextBox
		Me._m1_55 = New System.Windows.Forms.TextBox
		Me._m1_56 = New System.Windows.Forms.TextBox
		Me._m1_57 = New System.Windows.Forms.TextBox
		Me._m1_58 = New System.Windows.Forms.TextBox
		Me._m1_59 = New System.Windows.Forms.TextBox
		Me._m1_60 = New System.Windows.Forms.TextBox
		Me._m1_61 = New System.Windows.Forms.TextBox
		Me._m1_62 = New System.Windows.Forms.TextBox
		Me._m1_63 = New System.Windows.Forms.TextBox
		Me._m1_64 = New System.Windows.Forms.TextBox
		Me._m1_65 = New System.Windows.Forms.TextBox
		Me._m1_66 = New System.Windows.Forms.TextBox
		Me._m1_67 = New System.Windows.Forms.TextBox
		Me._m1_68 = New System.Windows.Forms.TextBox
		Me._m1_69 = New System.Windows.Forms.TextBox
		Me._m1_70 = New System.Windows.Forms.TextBox
		Me._m1_71 = New System.Windows.Forms.TextBox
		Me._m1_72 = New System.Windows.Forms.TextBox
		Me._m1_73 = New System.Windows.Forms.TextBox
		Me._m1_74 = New System.Windows.Forms.TextBox
		Me._m1_75 = New System.Windows.Forms.TextBox
		Me._m1_76 = New System.Windows.Forms.TextBox
		Me._m1_77 = New System.Windows.Forms.TextBox
		Me._m1_78 = New System.Windows.Forms.TextBox
		Me._m1_79 = New System.Windows.Forms.TextBox
		Me._m1_80 = New System.Windows.Forms.TextBox
		Me._m1_81 = New System.Windows.Forms.TextBox
		Me._m1_82 = New System.Windows.Forms.TextBox
		Me._m1_83 = New System.Windows.Forms.TextBox
		Me._m1_84 = New System.Windows.Forms.TextBox
		Me._m1_85 = New System.Windows.Forms.TextBox
		Me._m1_86 = New System.Windows.Forms.TextBox
		Me._m1_87 = New System.Windows.Forms.TextBox
		Me._m1_88 = New System.Windows.Forms.TextBox
		Me._m1_89 = New System.Windows.Forms.TextBox
		Me._m1_90 = New System.Windows.Forms.TextBox
		Me._m1_91 = New System.Windows.Forms.TextBox
		Me._m1_92 = New System.Windows.Forms.TextBox
		Me._m1_93 = New System.Windows.Forms.TextBox
		Me._m1_94 = New System.Windows.Forms.TextBox
		Me._m1_95 = New System.Windows.Forms.TextBox
		Me._m1_96 = New System.Windows.Forms.TextBox
		Me._m1_97 = New System.Windows.Forms.TextBox
		Me._m1_98 = New System.Windows.Forms.TextBox
		Me._m1_99 = New System.Windows.Forms.TextBox
		Me._x11_0 = New System.Windows.Forms.TextBox
		Me._x11_1 = New System.Windows.Forms.TextBox
		Me._x11_2 = New System.Windows.Forms.TextBox
		Me._x11_3 = New System.Windows.Forms.TextBox
		Me._x11_4 = New System.Windows.Forms.TextBox
		Me._x11_5 = New System.Windows.Forms.TextBox
		Me._x11_6 = New System.Windows.Forms.TextBox
		Me._x11_7 = New System.Windows.Forms.TextBox
		Me._x11_8 = New System.Windows.Forms.TextBox
		Me._x11_9 = New System.Windows.Forms.TextBox
		Me.Line1 = New System.Windows.Forms.Label
		Me.Line2 = New System.Windows.Forms.Label
		Me._Frame1_1 = New System.Windows.Forms.GroupBox
		Me._m1_100 = New System.Windows.Forms.TextBox
		Me._m1_101 = New System.Windows.Forms.TextBox
		Me._m1_102 = New System.Windows.Forms.TextBox
		Me._m1_103 = New System.Windows.Forms.TextBox
		Me._m1_104 = New System.Windows.Forms.TextBox
		Me._m1_105 = New System.Windows.Forms.TextBox
		Me._m1_106 = New System.Windows.Forms.TextBox
		Me._m1_107 = New System.Windows.Forms.TextBox
		Me._m1_108 = New System.Windows.Forms.TextBox
		Me._m1_109 = New System.Windows.Forms.TextBox
		Me._m1_110 = New System.Windows.Forms.TextBox
		Me._m1_111 = New System.Windows.Forms.TextBox
		Me._m1_112 = New System.Windows.Forms.TextBox
		Me._m1_113 = New System.Windows.Forms.TextBox
		Me._m1_114 = New System.Windows.Forms.TextBox
		Me._m1_115 = New System.Windows.Forms.TextBox
		Me._m1_116 = New System.Windows.Forms.TextBox
		Me._m1_117 = New System.Windows.Forms.TextBox
		Me._m1_118 = New System.Windows.Forms.TextBox
		Me._m1_119 = New System.Windows.Forms.TextBox
		Me._m1_120 = New System.Windows.Forms.TextBox
		Me._m1_121 = New System.Windows.Forms.TextBox
		Me._m1_122 = New System.Windows.Forms.TextBox
		Me._m1_123 = New System.Windows.Forms.TextBox
		Me._m1_124 = New System.Windows.Forms.TextBox
		Me._m1_125 = New System.Windows.Forms.TextBox
		Me._m1_126 = New System.Windows.Forms.TextBox
		Me._m1_127 = New System.Windows.Forms.TextBox
		Me._m1_128 = New System.Windows.Forms.TextBox
		Me._m1_129 = New System.Windows.Forms.TextBox
		Me._m1_130 = New System.Windows.Forms.TextBox
		Me._m1_131 = New System.Windows.Forms.TextBox
		Me._m1_132 = New System.Windows.Forms.TextBox
		Me._m1_133 = New System.Windows.Forms.TextBox
		Me._m1_134 = New System.Windows.Forms.TextBox
		Me._m1_135 = New System.Windows.Forms.TextBox
		Me._m1_136 = New System.Windows.Forms.TextBox
		Me._m1_137 = New System.Windows.Forms.TextBox
		Me._m1_138 = New System.Windows.Forms.TextBox
		Me._m1_139 = New System.Windows.Forms.TextBox
		Me._m1_140 = New System.Windows.Forms.TextBox
		Me._m1_141 = New System.Windows.Forms.TextBox
		Me._m1_142 = New System.Windows.Forms.TextBox
		Me._m1_143 = New System.Windows.Forms.TextBox
		Me._m1_144 = New System.Windows.Forms.TextBox
		Me._m1_145 = New System.Windows.Forms.TextBox
		Me._m1_146 = New System.Windows.Forms.TextBox
		Me._m1_147 = New System.Windows.Forms.TextBox
		Me._m1_148 = New System.Windows.Forms.TextBox
		Me._m1_149 = New System.Windows.Forms.TextBox
		Me._m1_150 = New System.Windows.Forms.TextBox
		Me._m1_151 = New System.Windows.Forms.TextBox
		Me._m1_152 = New System.Windows.Forms.TextBox
		Me._m1_153 = New System.Windows.Forms.TextBox
		Me._m1_154 = New System.Windows.Forms.TextBox
		Me._m1_155 = New System.Windows.Forms.TextBox
		Me._m1_156 = New System.Windows.Forms.TextBox
		Me._m1_157 = New System.Windows.Forms.TextBox
		Me._m1_158 = New System.Windows.Forms.TextBox
		Me._m1_159 = New System.Windows.Forms.TextBox
		Me._m1_160 = New System.Windows.Forms.TextBox
		Me._m1_161 = New System.Windows.Forms.TextBox
		Me._m1_162 = New System.Windows.Forms.TextBox
		Me._m1_163 = New System.Windows.Forms.TextBox
		Me._m1_164 = New System.Windows.Forms.TextBox
		Me._m1_165 = New System.Windows.Forms.TextBox
		Me._m1_166 = New System.Windows.Forms.TextBox
		Me._m1_167 = New System.Windows.Forms.TextBox
		Me._m1_168 = New System.Windows.Forms.TextBox
		Me._m1_169 = New System.Windows.Forms.TextBox
		Me._m1_170 = New System.Windows.Forms.TextBox
		Me._m1_171 = New System.Windows.Forms.TextBox
		Me._m1_172 = New System.Windows.Forms.TextBox
		Me._m1_173 = New System.Windows.Forms.TextBox
		Me._m1_174 = New System.Windows.Forms.TextBox
		Me._m1_175 = New System.Windows.Forms.TextBox
		Me._m1_176 = New System.Windows.Forms.TextBox
		Me._m1_177 = New System.Windows.Forms.TextBox
		Me._m1_178 = New System.Windows.Forms.TextBox
		Me._m1_179 = New System.Windows.Forms.TextBox
		Me._m1_180 = New System.Windows.Forms.TextBox
		Me._m1_181 = New System.Windows.Forms.TextBox
		Me._m1_182 = New System.Windows.Forms.TextBox
		Me._m1_183 = New System.Windows.Forms.TextBox
		Me._m1_184 = New System.Windows.Forms.TextBox
		Me._m1_185 = New System.Windows.Forms.TextBox
		Me._m1_186 = New System.Windows.Forms.TextBox
		Me._m1_187 = New System.Windows.Forms.TextBox
		Me._m1_188 = New System.Windows.Forms.TextBox
		Me._m1_189 = New System.Windows.Forms.TextBox
		Me._m1_190 = New System.Windows.Forms.TextBox
		Me._m1_191 = New System.Windows.Forms.TextBox
		Me._m1_192 = New System.Windows.Forms.TextBox
		Me._m1_193 = New System.Windows.Forms.TextBox
		Me._m1_194 = New System.Windows.Forms.TextBox
		Me._m1_195 = New System.Windows.Forms.TextBox
		Me._m1_196 = New System.Windows.Forms.TextBox
		Me._m1_197 = New System.Windows.Forms.TextBox
		Me._m1_198 = New System.Windows.Forms.TextBox
		Me._m1_199 = New System.Windows.Forms.TextBox
		Me.Frame7 = New System.Windows.Forms.GroupBox
		Me.imat = New System.Windows.Forms.Button
		Me.rmat = New System.Windows.Forms.Button
		Me.dmat = New System.Windows.Forms.TextBox
		Me.amat = New System.Windows.Forms.TextBox
		Me.rant = New System.Windows.Forms.Button
		Me.rflex = New System.Windows.Forms.Button
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.matadd = New System.Windows.Forms.Button
		Me.matmult = New System.Windows.Forms.Button
		Me.matsub = New System.Windows.Forms.Button
		Me.t1 = New System.Windows.Forms.Button
		Me.t2 = New System.Windows.Forms.Button
		Me.ncol = New System.Windows.Forms.TextBox
		Me.mapply = New System.Windows.Forms.Button
		Me._smat_0 = New System.Windows.Forms.Label
		Me._smat_1 = New System.Windows.Forms.Label
		Me._smat_2 = New System.Windows.Forms.Label
		Me._smat_3 = New System.Windows.Forms.Label
		Me._smat_4 = New System.Windows.Forms.Label
		Me._smat_5 = New System.Windows.Forms.Label
		Me._smat_6 = New System.Windows.Forms.Label
		Me._smat_7 = New System.Windows.Forms.Label
		Me._smat_8 = New System.Windows.Forms.Label
		Me._smat_9 = New System.Windows.Forms.Label
		Me._smat_10 = New System.Windows.Forms.Label
		Me._smat_11 = New System.Windows.Forms.Label
		Me._smat_12 = New System.Windows.Forms.Label
		Me._smat_13 = New System.Windows.Forms.Label
		Me._smat_14 = New System.Windows.Forms.Label
		Me._smat_15 = New System.Windows.Forms.Label
		Me._smat_16 = New System.Windows.Forms.Label
		Me._smat_17 = New System.Windows.Forms.Label
		Me._smat_18 = New System.Windows.Forms.Label
		Me._smat_19 = New System.Windows.Forms.Label
		Me._smat_20 = New System.Windows.Forms.Label
		Me._smat_21 = New System.Windows.Forms.Label
		Me._smat_22 = New System.Windows.Forms.Label
		Me._smat_23 = New System.Windows.Forms.Label
		Me._smat_24 = New System.Windows.Forms.Label
		Me._smat_25 = New System.Windows.Forms.Label
		Me._smat_26 = New System.Windows.Forms.Label
		Me._smat_27 = New System.Windows.Forms.Label
		Me._smat_28 = New System.Windows.Forms.Label
		Me._smat_29 = New System.Windows.Forms.Label
		Me._smat_30 = New System.Windows.Forms.Label
		Me._smat_31 = New System.Windows.Forms.Label
		Me._smat_32 = New System.Windows.Forms.Label
		Me._smat_33 = New System.Windows.Forms.Label
		Me._smat_34 = New System.Windows.Forms.Label
		Me._smat_35 = New System.Windows.Forms.Label
		Me._smat_36 = New System.Windows.Forms.Label
		Me._smat_37 = New System.Windows.Forms.Label
		Me._smat_38 = New System.Windows.Forms.Label
		Me._smat_39 = New System.Windows.Forms.Label
		Me._smat_40 = New System.Windows.Forms.Label
		Me._smat_41 = New System.Windows.Forms.Label
		Me._smat_42 = New System.Windows.Forms.Label
		Me._smat_43 = New System.Windows.Forms.Label
		Me._smat_44 = New System.Windows.Forms.Label
		Me._smat_45 = New System.Windows.Forms.Label
		Me._smat_46 = New System.Windows.Forms.Label
		Me._smat_47 = New System.Windows.Forms.Label
		Me._smat_48 = New System.Windows.Forms.Label
		Me._smat_49 = New System.Windows.Forms.Label
		Me._smat_50 = New System.Windows.Forms.Label
		Me._smat_51 = New System.Windows.Forms.Label
		Me._smat_52 = New System.Windows.Forms.Label
		Me._smat_53 = New System.Windows.Forms.Label
		Me._smat_54 = New System.Windows.Forms.Label
		Me._smat_55 = New System.Windows.Forms.Label
		Me._smat_56 = New System.Windows.Forms.Label
		Me._smat_57 = New System.Windows.Forms.Label
		Me._smat_58 = New System.Windows.Forms.Label
		Me._smat_59 = New System.Windows.Forms.Label
		Me._smat_60 = New System.Windows.Forms.Label
		Me._smat_61 = New System.Windows.Forms.Label
		Me._smat_62 = New System.Windows.Forms.Label
		Me._smat_63 = New System.Windows.Forms.Label
		Me._smat_64 = New System.Windows.Forms.Label
		Me._smat_65 = New System.Windows.Forms.Label
		Me._smat_66 = New System.Windows.Forms.Label
		Me._smat_67 = New System.Windows.Forms.Label
		Me._smat_68 = New System.Windows.Forms.Label
		Me._smat_69 = New System.Windows.Forms.Label
		Me._smat_70 = New System.Windows.Forms.Label
		Me._smat_71 = New System.Windows.Forms.Label
		Me._smat_72 = New System.Windows.Forms.Label
		Me._smat_73 = New System.Windows.Forms.Label
		Me._smat_74 = New System.Windows.Forms.Label
		Me._smat_75 = New System.Windows.Forms.Label
		Me._smat_76 = New System.Windows.Forms.Label
		Me._smat_77 = New System.Windows.Forms.Label
		Me._smat_78 = New System.Windows.Forms.Label
		Me._smat_79 = New System.Windows.Forms.Label
		Me._smat_80 = New System.Windows.Forms.Label
		Me._smat_81 = New System.Windows.Forms.Label
		Me._smat_82 = New System.Windows.Forms.Label
		Me._smat_83 = New System.Windows.Forms.Label
		Me._smat_84 = New System.Windows.Forms.Label
		Me._smat_85 = New System.Windows.Forms.Label
		Me._smat_86 = New System.Windows.Forms.Label
		Me._smat_87 = New System.Windows.Forms.Label
		Me._smat_88 = New System.Windows.Forms.Label
		Me._smat_89 = New System.Windows.Forms.Label
		Me._smat_90 = New System.Windows.Forms.Label
		Me._smat_91 = New System.Windows.Forms.Label
		Me._smat_92 = New System.Windows.Forms.Label
		Me._smat_93 = New System.Windows.Forms.Label
		Me._smat_94 = New System.Windows.Forms.Label
		Me._smat_95 = New System.Windows.Forms.Label
		Me._smat_96 = New System.Windows.Forms.Label
		Me._smat_97 = New System.Windows.Forms.Label
		Me._smat_98 = New System.Windows.Forms.Label
		Me._smat_99 = New System.Windows.Forms.Label
		Me._mans_0 = New System.Windows.Forms.Label
		Me._mans_1 = New System.Windows.Forms.Label
		Me._mans_2 = New System.Windows.Forms.Label
		Me._mans_3 = New System.Windows.Forms.Label
		Me._mans_4 = New System.Windows.Forms.Label
		Me._mans_5 = New System.Windows.Forms.Label
		Me._mans_6 = New System.Windows.Forms.Label
		Me._mans_7 = New System.Windows.Forms.Label
		Me._mans_8 = New System.Windows.Forms.Label
		Me._mans_9 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Frame8 = New System.Windows.Forms.GroupBox
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me.matsq = New System.Windows.Forms.TextBox
		Me.matset = New System.Windows.Forms.Button
		Me.mat_reset = New System.Windows.Forms.Button
		Me.Label1 = New System.Windows.Forms.Label
		Me.Frame9 = New System.Windows.Forms.GroupBox
		Me.cmdmat2 = New System.Windows.Forms.Button
		Me.cmdopermat = New System.Windows.Forms.Button
		Me.cmdsolmat = New System.Windows.Forms.Button
		Me.cmdmat1 = New System.Windows.Forms.Button
		Me._Label13_1 = New System.Windows.Forms.Label
		Me._Label13_0 = New System.Windows.Forms.Label
		Me.Frame1 = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(components)
		Me.La4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.La5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.La6 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.La7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.La8 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.La9 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label13 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Lal5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Lal6 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Lal7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Lal8 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.m1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.mans = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.smat = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.x11 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.Frame4.SuspendLayout()
		Me.Frame5.SuspendLayout()
		Me.Frame6.SuspendLayout()
		Me._Frame1_0.SuspendLayout()
		Me._Frame1_1.SuspendLayout()
		Me.Frame7.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.Frame3.SuspendLayout()
		Me.Frame9.SuspendLayout()
		CType(Me.Frame1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.La4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.La5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.La6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.La7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.La8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.La9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Lal5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Lal6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Lal7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Lal8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.m1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.mans, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.smat, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.x11, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'mdo
		'
		Me.mdo.BackColor = System.Drawing.SystemColors.Control
		Me.mdo.Cursor = System.Windows.Forms.Cursors.Default
		Me.mdo.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mdo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mdo.Location = New System.Drawing.Point(542, 45)
		Me.mdo.Name = "mdo"
		Me.mdo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mdo.Size = New System.Drawing.Size(59, 28)
		Me.mdo.TabIndex = 419
		Me.mdo.Text = "E&XIT"
		'
		'Frame4
		'
		Me.Frame4.BackColor = System.Drawing.SystemColors.Control
		Me.Frame4.Controls.Add(Me.Frame5)
		Me.Frame4.Controls.Add(Me.Frame6)
		Me.Frame4.Controls.Add(Me.xt1)
		Me.Frame4.Controls.Add(Me.xt2)
		Me.Frame4.Controls.Add(Me.xt3)
		Me.Frame4.Controls.Add(Me.xt4)
		Me.Frame4.Controls.Add(Me.xt5)
		Me.Frame4.Controls.Add(Me.xt6)
		Me.Frame4.Controls.Add(Me.xt7)
		Me.Frame4.Controls.Add(Me.xt8)
		Me.Frame4.Controls.Add(Me.xt9)
		Me.Frame4.Controls.Add(Me.xt10)
		Me.Frame4.Controls.Add(Me._Label3_0)
		Me.Frame4.Controls.Add(Me._La4_0)
		Me.Frame4.Controls.Add(Me._La5_0)
		Me.Frame4.Controls.Add(Me._La6_0)
		Me.Frame4.Controls.Add(Me._La7_0)
		Me.Frame4.Controls.Add(Me._La8_0)
		Me.Frame4.Controls.Add(Me._La9_0)
		Me.Frame4.Controls.Add(Me._La4_1)
		Me.Frame4.Controls.Add(Me._La4_2)
		Me.Frame4.Controls.Add(Me._La5_1)
		Me.Frame4.Controls.Add(Me._La5_2)
		Me.Frame4.Controls.Add(Me._La6_1)
		Me.Frame4.Controls.Add(Me._La6_2)
		Me.Frame4.Controls.Add(Me._La7_1)
		Me.Frame4.Controls.Add(Me._La7_2)
		Me.Frame4.Controls.Add(Me._La8_1)
		Me.Frame4.Controls.Add(Me._La8_2)
		Me.Frame4.Controls.Add(Me._La9_1)
		Me.Frame4.Controls.Add(Me._La9_2)
		Me.Frame4.Controls.Add(Me._Label3_1)
		Me.Frame4.Controls.Add(Me._Label3_2)
		Me.Frame4.Controls.Add(Me._Label3_3)
		Me.Frame4.Controls.Add(Me._Label3_4)
		Me.Frame4.Controls.Add(Me._Label3_5)
		Me.Frame4.Controls.Add(Me._Label3_6)
		Me.Frame4.Controls.Add(Me._Label3_7)
		Me.Frame4.Controls.Add(Me._Label3_8)
		Me.Frame4.Controls.Add(Me._Label3_9)
		Me.Frame4.Controls.Add(Me._Lal5_0)
		Me.Frame4.Controls.Add(Me._Lal6_0)
		Me.Frame4.Controls.Add(Me._Lal7_0)
		Me.Frame4.Controls.Add(Me._Lal8_0)
		Me.Frame4.Controls.Add(Me._Lal5_1)
		Me.Frame4.Controls.Add(Me._Lal5_2)
		Me.Frame4.Controls.Add(Me._Lal6_1)
		Me.Frame4.Controls.Add(Me._Lal6_2)
		Me.Frame4.Controls.Add(Me._Lal7_1)
		Me.Frame4.Controls.Add(Me._Lal7_2)
		Me.Frame4.Controls.Add(Me._Lal8_1)
		Me.Frame4.Controls.Add(Me._Lal8_2)
		Me.Frame4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame4.ForeColor = System.Drawing.Color.Red
		Me.Frame4.Location = New System.Drawing.Point(8, 168)
		Me.Frame4.Name = "Frame4"
		Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame4.Size = New System.Drawing.Size(752, 400)
		Me.Frame4.TabIndex = 359
		Me.Frame4.TabStop = False
		Me.Frame4.Text = "Solutions"
		'
		'Frame5
		'
		Me.Frame5.BackColor = System.Drawing.SystemColors.Control
		Me.Frame5.Controls.Add(Me.jinter)
		Me.Frame5.Controls.Add(Me.ginter)
		Me.Frame5.Controls.Add(Me.niter)
		Me.Frame5.Controls.Add(Me.Label4)
		Me.Frame5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame5.Location = New System.Drawing.Point(6, 246)
		Me.Frame5.Name = "Frame5"
		Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame5.Size = New System.Drawing.Size(304, 52)
		Me.Frame5.TabIndex = 372
		Me.Frame5.TabStop = False
		Me.Frame5.Text = "Method"
		'
		'jinter
		'
		Me.jinter.BackColor = System.Drawing.SystemColors.Control
		Me.jinter.Checked = True
		Me.jinter.Cursor = System.Windows.Forms.Cursors.Default
		Me.jinter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.jinter.ForeColor = System.Drawing.SystemColors.ControlText
		Me.jinter.Location = New System.Drawing.Point(6, 18)
		Me.jinter.Name = "jinter"
		Me.jinter.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.jinter.Size = New System.Drawing.Size(137, 27)
		Me.jinter.TabIndex = 375
		Me.jinter.TabStop = True
		Me.jinter.Text = "Jacobi iteration"
		'
		'ginter
		'
		Me.ginter.BackColor = System.Drawing.SystemColors.Control
		Me.ginter.Cursor = System.Windows.Forms.Cursors.Default
		Me.ginter.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ginter.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ginter.Location = New System.Drawing.Point(6, 48)
		Me.ginter.Name = "ginter"
		Me.ginter.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ginter.Size = New System.Drawing.Size(123, 14)
		Me.ginter.TabIndex = 374
		Me.ginter.TabStop = True
		Me.ginter.Text = "Gauss-Seidel iteration"
		Me.ginter.Visible = False
		'
		'niter
		'
		Me.niter.AcceptsReturn = True
		Me.niter.AutoSize = False
		Me.niter.BackColor = System.Drawing.SystemColors.Window
		Me.niter.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.niter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.niter.ForeColor = System.Drawing.SystemColors.WindowText
		Me.niter.Location = New System.Drawing.Point(268, 21)
		Me.niter.MaxLength = 0
		Me.niter.Name = "niter"
		Me.niter.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.niter.Size = New System.Drawing.Size(31, 22)
		Me.niter.TabIndex = 373
		Me.niter.Text = "10"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(154, 20)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(108, 28)
		Me.Label4.TabIndex = 376
		Me.Label4.Text = "No. of iterations"
		'
		'Frame6
		'
		Me.Frame6.BackColor = System.Drawing.SystemColors.Control
		Me.Frame6.Controls.Add(Me.Command1)
		Me.Frame6.Controls.Add(Me.cm1)
		Me.Frame6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame6.Location = New System.Drawing.Point(310, 247)
		Me.Frame6.Name = "Frame6"
		Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame6.Size = New System.Drawing.Size(271, 49)
		Me.Frame6.TabIndex = 370
		Me.Frame6.TabStop = False
		Me.Frame6.Text = "Calculate"
		'
		'Command1
		'
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(198, 17)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(68, 28)
		Me.Command1.TabIndex = 420
		Me.Command1.Text = "&Reset"
		'
		'cm1
		'
		Me.cm1.BackColor = System.Drawing.SystemColors.Control
		Me.cm1.Cursor = System.Windows.Forms.Cursors.Default
		Me.cm1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cm1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cm1.Location = New System.Drawing.Point(10, 16)
		Me.cm1.Name = "cm1"
		Me.cm1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cm1.Size = New System.Drawing.Size(161, 28)
		Me.cm1.TabIndex = 371
		Me.cm1.Text = "&Calculate for Matrix 1"
		'
		'xt1
		'
		Me.xt1.AcceptsReturn = True
		Me.xt1.AutoSize = False
		Me.xt1.BackColor = System.Drawing.SystemColors.Window
		Me.xt1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.xt1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.xt1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.xt1.Location = New System.Drawing.Point(45, 21)
		Me.xt1.MaxLength = 0
		Me.xt1.Name = "xt1"
		Me.xt1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.xt1.Size = New System.Drawing.Size(30, 20)
		Me.xt1.TabIndex = 369
		Me.xt1.Text = "0"
		'
		'xt2
		'
		Me.xt2.AcceptsReturn = True
		Me.xt2.AutoSize = False
		Me.xt2.BackColor = System.Drawing.SystemColors.Window
		Me.xt2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.xt2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.xt2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.xt2.Location = New System.Drawing.Point(196, 21)
		Me.xt2.MaxLength = 0
		Me.xt2.Name = "xt2"
		Me.xt2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.xt2.Size = New System.Drawing.Size(31, 20)
		Me.xt2.TabIndex = 368
		Me.xt2.Text = "0"
		'
		'xt3
		'
		Me.xt3.AcceptsReturn = True
		Me.xt3.AutoSize = False
		Me.xt3.BackColor = System.Drawing.SystemColors.Window
		Me.xt3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.xt3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.xt3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.xt3.Location = New System.Drawing.Point(343, 21)
		Me.xt3.MaxLength = 0
		Me.xt3.Name = "xt3"
		Me.xt3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.xt3.Size = New System.Drawing.Size(30, 20)
		Me.xt3.TabIndex = 367
		Me.xt3.Text = "0"
		'
		'xt4
		'
		Me.xt4.AcceptsReturn = True
		Me.xt4.AutoSize = False
		Me.xt4.BackColor = System.Drawing.SystemColors.Window
		Me.xt4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.xt4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.xt4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.xt4.Location = New System.Drawing.Point(71, 96)
		Me.xt4.MaxLength = 0
		Me.xt4.Name = "xt4"
		Me.xt4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.xt4.Size = New System.Drawing.Size(27, 20)
		Me.xt4.TabIndex = 366
		Me.xt4.Text = "0"
		'
		'xt5
		'
		Me.xt5.AcceptsReturn = True
		Me.xt5.AutoSize = False
		Me.xt5.BackColor = System.Drawing.SystemColors.Window
		Me.xt5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.xt5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.xt5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.xt5.Location = New System.Drawing.Point(205, 96)
		Me.xt5.MaxLength = 0
		Me.xt5.Name = "xt5"
		Me.xt5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.xt5.Size = New System.Drawing.Size(30, 20)
		Me.xt5.TabIndex = 365
		Me.xt5.Text = "0"
		'
		'xt6
		'
		Me.xt6.AcceptsReturn = True
		Me.xt6.AutoSize = False
		Me.xt6.BackColor = System.Drawing.SystemColors.Window
		Me.xt6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.xt6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.xt6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.xt6.Location = New System.Drawing.Point(324, 96)
		Me.xt6.MaxLength = 0
		Me.xt6.Name = "xt6"
		Me.xt6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.xt6.Size = New System.Drawing.Size(27, 20)
		Me.xt6.TabIndex = 364
		Me.xt6.Text = "0"
		'
		'xt7
		'
		Me.xt7.AcceptsReturn = True
		Me.xt7.AutoSize = False
		Me.xt7.BackColor = System.Drawing.SystemColors.Window
		Me.xt7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.xt7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.xt7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.xt7.Location = New System.Drawing.Point(51, 170)
		Me.xt7.MaxLength = 0
		Me.xt7.Name = "xt7"
		Me.xt7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.xt7.Size = New System.Drawing.Size(27, 20)
		Me.xt7.TabIndex = 363
		Me.xt7.Text = "0"
		'
		'xt8
		'
		Me.xt8.AcceptsReturn = True
		Me.xt8.AutoSize = False
		Me.xt8.BackColor = System.Drawing.SystemColors.Window
		Me.xt8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.xt8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.xt8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.xt8.Location = New System.Drawing.Point(192, 170)
		Me.xt8.MaxLength = 0
		Me.xt8.Name = "xt8"
		Me.xt8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.xt8.Size = New System.Drawing.Size(30, 20)
		Me.xt8.TabIndex = 362
		Me.xt8.Text = "0"
		'
		'xt9
		'
		Me.xt9.AcceptsReturn = True
		Me.xt9.AutoSize = False
		Me.xt9.BackColor = System.Drawing.SystemColors.Window
		Me.xt9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.xt9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.xt9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.xt9.Location = New System.Drawing.Point(343, 170)
		Me.xt9.MaxLength = 0
		Me.xt9.Name = "xt9"
		Me.xt9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.xt9.Size = New System.Drawing.Size(27, 20)
		Me.xt9.TabIndex = 361
		Me.xt9.Text = "0"
		'
		'xt10
		'
		Me.xt10.AcceptsReturn = True
		Me.xt10.AutoSize = False
		Me.xt10.BackColor = System.Drawing.SystemColors.Window
		Me.xt10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.xt10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.xt10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.xt10.Location = New System.Drawing.Point(464, 170)
		Me.xt10.MaxLength = 0
		Me.xt10.Name = "xt10"
		Me.xt10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.xt10.Size = New System.Drawing.Size(30, 20)
		Me.xt10.TabIndex = 360
		Me.xt10.Text = "0"
		'
		'_Label3_0
		'
		Me._Label3_0.AutoSize = True
		Me._Label3_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
		Me._Label3_0.Location = New System.Drawing.Point(14, 23)
		Me._Label3_0.Name = "_Label3_0"
		Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_0.Size = New System.Drawing.Size(18, 17)
		Me._Label3_0.TabIndex = 416
		Me._Label3_0.Text = "x1"
		'
		'_La4_0
		'
		Me._La4_0.BackColor = System.Drawing.SystemColors.Window
		Me._La4_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._La4_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._La4_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.La4.SetIndex(Me._La4_0, CType(0, Short))
		Me._La4_0.Location = New System.Drawing.Point(3, 45)
		Me._La4_0.Name = "_La4_0"
		Me._La4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._La4_0.Size = New System.Drawing.Size(123, 14)
		Me._La4_0.TabIndex = 415
		'
		'_La5_0
		'
		Me._La5_0.BackColor = System.Drawing.SystemColors.Window
		Me._La5_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._La5_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._La5_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.La5.SetIndex(Me._La5_0, CType(0, Short))
		Me._La5_0.Location = New System.Drawing.Point(134, 45)
		Me._La5_0.Name = "_La5_0"
		Me._La5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._La5_0.Size = New System.Drawing.Size(129, 14)
		Me._La5_0.TabIndex = 414
		'
		'_La6_0
		'
		Me._La6_0.BackColor = System.Drawing.SystemColors.Window
		Me._La6_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._La6_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
		InitializeComponentPart5()
		InitializeComponentPart6()
		InitializeComponentPart7()
		InitializeComponentPart8()
		InitializeComponentPart9()
		InitializeComponentPart10()
		InitializeComponentPart11()
	End Sub
#End Region
End Class
