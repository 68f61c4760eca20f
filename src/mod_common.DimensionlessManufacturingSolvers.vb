Option Strict Off
Option Explicit On
Partial Module mod_common

    ''' <summary>
    ''' Dimensionless Number Equations (group 16), by node index. Box 1 (q0) holds the number on the
    ''' left-hand side and is the only one solved; the boxes that follow take the variables in the
    ''' order they first appear on the right-hand side of the node's text. The answer goes to sum1.
    ''' </summary>
    Sub dimensionless_equ(ByVal node_index As Integer)

        On Error GoTo L0

        If MainForm.DefInstance.TextBox_equ1.Text <> "?" Then
            MsgBox("Only " & New String() {"Ar", "Bm", "Reb", "B", "Bm", "Ca", "C", "@", "De", "DE", "Cd", "EI", "Eu", _
                "f", "Fr", "Fr'", "He", "H", "M", "Z", "Pe", "Pn", "Po", "v+", "st", "We"}(node_index) & " is solved for in this equation")
            sum1 = 0
            Exit Sub
        End If

        Select Case node_index
            Case 0 ' Ar = gL^3(dp - d)d/u^2: Ar, g, L, dp, d, u
                sum1 = q1 * q2 ^ 3 * (q3 - q4) * q4 / q5 ^ 2
            Case 1 ' Bm = TyL/(uiV): Bm, Ty, L, ui, V
                sum1 = q1 * q2 / (q3 * q4)
            Case 2 ' Reb = LVd/ui: Reb, L, V, d, ui
                sum1 = q1 * q2 * q3 / q4
            Case 3 ' B = Vd/(u(1 - e)s): B, V, d, u, e, s
                sum1 = q1 * q2 / (q3 * (1 - q4) * q5)
            Case 4 ' Bm = (dl - dg)L^2g/@: Bm, dl, dg, L, g, @
                sum1 = (q1 - q2) * q3 ^ 2 * q4 / q5
            Case 5 ' Ca = uV/@: Ca, u, V, @
                sum1 = q1 * q2 / q3
            Case 6 ' C = dV^2/b: C, d, V, b
                sum1 = q1 * q2 ^ 2 / q3
            Case 7 ' @ = (p - pv)/(dV^2/2): @, p, pv, d, V
                sum1 = (q1 - q2) / (q3 * q4 ^ 2 / 2)
            Case 8 ' De = Re/(Dc/D)^0.5: De, Re, Dc, D
                sum1 = q1 / (q2 / q3) ^ 0.5
            Case 9 ' DE = YW: DE, Y, W
                sum1 = q1 * q2
            Case 10 ' Cd = Fd/(AdV^2/2): Cd, Fd, A, d, V
                sum1 = q1 / (q2 * q3 * q4 ^ 2 / 2)
            Case 11 ' EI = Yu/(dL^2): EI, Y, u, d, L
                sum1 = q1 * q2 / (q3 * q4 ^ 2)
            Case 12 ' Eu = pf/dV^2: Eu, pf, d, V
                sum1 = q1 / (q2 * q3 ^ 2)
            Case 13 ' f = 2Tw/(dV^2): f, Tw, d, V
                sum1 = 2 * q1 / (q2 * q3 ^ 2)
            Case 14 ' Fr = V^2/(gL): Fr, V, g, L
                sum1 = q1 ^ 2 / (q2 * q3)
            Case 15 ' Fr' = dV^2/((dd - d)dL), as the text writes it: Fr', d, V, dd, L
                sum1 = q1 * q2 ^ 2 / ((q3 - q1) * q1 * q4)
            Case 16 ' He = L^2Tyd/ui^2: He, L, Ty, d, ui
                sum1 = q1 ^ 2 * q2 * q3 / q4 ^ 2
            Case 17 ' H = V'Wdp/(q'p'): H, V', W, dp, q', p'
                sum1 = q1 * q2 * q3 / (q4 * q5)
            Case 18 ' M = V/c: M, V, c
                sum1 = q1 / q2
            Case 19 ' Z = u/(dL@)^1/2, a square root: Z, u, d, L, @
                sum1 = q1 / (q2 * q3 * q4) ^ 0.5
            Case 20 ' Pe = LV/D: Pe, L, V, D
                sum1 = q1 * q2 / q3
            Case 21 ' Pn = aVo/(2gH): Pn, a, Vo, g, H
                sum1 = q1 * q2 / (2 * q3 * q4)
            Case 22 ' Po = P/(dN^3L^5): Po, P, d, N, L
                sum1 = q1 / (q2 * q3 ^ 3 * q4 ^ 5)
            Case 23 ' v+ = v/(Tw/d)^0.5: v+, v, Tw, d
                sum1 = q1 / (q2 / q3) ^ 0.5
            Case 24 ' st = f'L/V: st, f', L, V
                sum1 = q1 * q2 / q3
            Case 25 ' We = dV^2L/@: We, d, V, L, @
                sum1 = q1 * q2 ^ 2 * q3 / q4
        End Select

L0:
        Call error_pro()
    End Sub

    ''' <summary>
    ''' Manufacturing Equations (group 17), by node index, read as dimensionless_equ reads its
    ''' boxes: box 1 the left-hand side, the only one solved, then the right-hand side's variables
    ''' in the order the node's text first writes them.
    ''' </summary>
    Sub manufacturing_equ(ByVal node_index As Integer)

        On Error GoTo L0

        If MainForm.DefInstance.TextBox_equ1.Text <> "?" Then
            MsgBox("Only " & New String() {"MLT", "Tp", "Rp", "Tp", "To", "PC", "Av", "Wip", "N", "Cpc", "SPCAF", "SPPWF", _
                "CRF", "USPWF", "SFF", "USCAF", "Tp", "D", "Cpc", "d", "S", "fr", "MRR", "Tm", "IP"}(node_index) & " is solved for in this equation")
            sum1 = 0
            Exit Sub
        End If

        Select Case node_index
            Case 0 ' MLT = Nm(Tsu + To + Tno): MLT, Nm, Tsu, To, Tno
                sum1 = q1 * (q2 + q3 + q4)
            Case 1 ' Tp = BT/Q: Tp, BT, Q
                sum1 = q1 / q2
            Case 2 ' Rp = 1/Tp: Rp, Tp
                sum1 = 1 / q1
            Case 3 ' Tp = Tsu + To: Tp, Tsu, To
                sum1 = q1 + q2
            Case 4 ' To = Tm + Th + Tth: To, Tm, Th, Tth
                sum1 = q1 + q2 + q3
            Case 5 ' PC = WSwHRp/Nm: PC, W, Sw, H, Rp, Nm
                sum1 = q1 * q2 * q3 * q4 / q5
            Case 6 ' Av = (mtbf - mttr)/(mtbf): Av, mtbf, mttr
                sum1 = (q1 - q2) / q1
            Case 7 ' Wip = (PCV(MLT)/(SwH): Wip, PC, V, MLT, Sw, H
                sum1 = q1 * q2 * q3 / (q4 * q5)
            Case 8 ' N = IC/(NACF): N, IC, NA, CF
                sum1 = q1 / (q2 * q3)
            Case 9 ' Cpc = Cm + Nm(CoTp + Cno): Cpc, Cm, Nm, Co, Tp, Cno
                sum1 = q1 + q2 * (q3 * q4 + q5)
            Case 10 ' SPCAF = (1 + i)^n: SPCAF, i, n
                sum1 = (1 + q1) ^ q2
            Case 11 ' SPPWF = 1/(1 + i)^n: SPPWF, i, n
                sum1 = 1 / (1 + q1) ^ q2
            Case 12 ' CRF = i(1 + i)^n/(((1 + i)^n) -1): CRF, i, n
                sum1 = q1 * (1 + q1) ^ q2 / ((1 + q1) ^ q2 - 1)
            Case 13 ' USPWF = (((1 + i)^n) - 1)/(I(1 + i)^n), I being i: USPWF, i, n
                sum1 = ((1 + q1) ^ q2 - 1) / (q1 * (1 + q1) ^ q2)
            Case 14 ' SFF = i/((1 + i)^n) - 1): SFF, i, n
                sum1 = q1 / ((1 + q1) ^ q2 - 1)
            Case 15 ' USCAF = ((1 + i)^n) - 1)/i: USCAF, i, n
                sum1 = ((1 + q1) ^ q2 - 1) / q1
            Case 16 ' Tp = Tc + FTd: Tp, Tc, F, Td
                sum1 = q1 + q2 * q3
            Case 17 ' D = FTd/Tp: D, F, Td, Tp
                sum1 = q1 * q2 / q3
            Case 18 ' Cpc = Cm + ClTp + Ct: Cpc, Cm, Cl, Tp, Ct
                sum1 = q1 + q2 * q3 + q4
            Case 19 ' d = (nTc - Twc) /(nTc): d, n, Tc, Twc
                sum1 = (q1 * q2 - q3) / (q1 * q2)
            Case 20 ' S = (12V)/(PiD), Pi being pi: S, V, D
                sum1 = 12 * q1 / (pi * q2)
            Case 21 ' fr = Sf: fr, S, f
                sum1 = q1 * q2
            Case 22 ' MRR = 12Vfd: MRR, V, f, d
                sum1 = 12 * q1 * q2 * q3
            Case 23 ' Tm = L/fr: Tm, L, fr
                sum1 = q1 / q2
            Case 24 ' IP = MRR/Twr: IP, MRR, Twr
                sum1 = q1 / q2
        End Select

L0:
        Call error_pro()
    End Sub

    ''' <summary>
    ''' Physics nodes "65 - Luminous flux" to "79 - Decay" (group 14, node index 55 to 67), solved for
    ''' the box holding "?" as phyans solves its other nodes. Box 1 (q0) is the left-hand side, then
    ''' the right-hand side's variables in the order the node's text first writes them.
    ''' </summary>
    Sub phyans_light(ByVal node_index As Integer)

        On Error GoTo error_handler

        With MainForm.DefInstance
            Select Case node_index
                Case 55, 56, 59, 60, 61, 64, 66
                    ' Yv = OmIv, Qv = Yvt, Hv = Evt, Ye = OmIe, Qe = Yet, He = Eet, A = YN: x = y*z
                    Call sf3(q0, q1, q2)
                Case 58, 63
                    ' Ev = Yv/A2, Ee = Ye/A2: x = y/z
                    Call sd3(q0, q1, q2)
                Case 57, 62
                    ' Lv = Iv/(A1Cos(E1)), Le = Ie/(A1Cos(E1)): L, I, A1, E1 (E1 in degrees)
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = q1 / (q2 * Math.Cos(q3 * pi / 180))
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = q0 * q2 * Math.Cos(q3 * pi / 180)
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = q1 / (q0 * Math.Cos(q3 * pi / 180))
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = Math.Acos(q1 / (q0 * q2)) * 180 / pi
                    End If
                Case 65
                    ' A = -dn/dt: A, dn, dt
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = -q1 / q2
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = -q0 * q2
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = -q1 / q0
                    End If
                Case 67
                    ' Y = ln2/(T)^0.5, the decay constant from the half-life T0.5: Y, T0.5
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = Math.Log(2) / q1
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = Math.Log(2) / q0
                    End If
            End Select
        End With

error_handler:
        error_pro()
    End Sub

    ''' <summary>
    ''' The six Hydrostatics nodes of Vessels/Tanks/Pumps/Compressor (group 18, node index 27 to 32),
    ''' solved for the box holding "?" as the group's other solvers are. Each case names its relation
    ''' and the boxes in the order it reads them (box 1 is q0).
    ''' </summary>
    Sub hydrostatics_equ(ByVal node_index As Integer)

        On Error GoTo L0

        With MainForm.DefInstance
            Select Case node_index
                Case 27
                    ' P1 = P2 - dgh, point 1 standing h above point 2 in a liquid of density d: P1, P2, d, g, h
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = q1 - q2 * q3 * q4
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = q0 + q2 * q3 * q4
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = (q1 - q0) / (q3 * q4)
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = (q1 - q0) / (q2 * q4)
                    ElseIf .TextBox_equ5.Text = "?" Then
                        sum1 = (q1 - q0) / (q2 * q3)
                    End If
                Case 28
                    ' P2 = P1 + dgh, point 2 lying h below point 1 in a liquid of density d: P2, P1, d, g, h
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = q1 + q2 * q3 * q4
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = q0 - q2 * q3 * q4
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = (q0 - q1) / (q3 * q4)
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = (q0 - q1) / (q2 * q4)
                    ElseIf .TextBox_equ5.Text = "?" Then
                        sum1 = (q0 - q1) / (q2 * q3)
                    End If
                Case 29
                    ' Buoyancy in a liquid, Fb = dgV (the weight of liquid displaced): Fb, d, g, V
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = q1 * q2 * q3
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = q0 / (q2 * q3)
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = q0 / (q1 * q3)
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = q0 / (q1 * q2)
                    End If
                Case 30, 31
                    ' 30: lift of a gas in air, Fb = (da - dg)gV: Fb, da, dg, g, V
                    ' 31: a solid body denser than the fluid sinks with the net weight W = (ds - df)gV:
                    ' W, ds, df, g, V
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = (q1 - q2) * q3 * q4
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = q2 + q0 / (q3 * q4)
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = q1 - q0 / (q3 * q4)
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = q0 / ((q1 - q2) * q4)
                    ElseIf .TextBox_equ5.Text = "?" Then
                        sum1 = q0 / ((q1 - q2) * q3)
                    End If
                Case 32
                    ' A solid body less dense than the fluid floats with the immersed volume
                    ' Vi = Vds/df: Vi, V, ds, df
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = q1 * q2 / q3
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = q0 * q3 / q2
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = q0 * q3 / q1
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = q1 * q2 / q0
                    End If
            End Select
        End With

L0:
        Call error_pro()
    End Sub

    ''' <summary>
    ''' Design nodes of groups 0 to 10 that design_equ has no case for, by code (setup_equations'
    ''' design_codes). Each case names the standard vessel or heat-exchanger design relation it
    ''' solves and its boxes in read order; box 1 (q0) is the quantity the node names and, as in
    ''' design_equ, the only one solved.
    ''' </summary>
    Sub design_more(ByVal designft As Integer)

        On Error GoTo L0

        If MainForm.DefInstance.TextBox_equ1.Text <> "?" Then
            MsgBox("Only " & New String() {"Pc", "F", "Mx", "tau", "Fw", "Fe", "Me", "dTm", "S", "Re", "Pr", "Nu", "St", _
                "Prc"}(designft - 401) & " is solved for in this equation")
            sum1 = 0
            Exit Sub
        End If

        Select Case designft
            Case 401
                ' Buckling of a long open-ended cylinder (two lobes), Pc = 2E/(1 - v^2)*(t/Do)^3:
                ' Pc, E, t, Do, v
                sum1 = 2 * q1 / (1 - q4 ^ 2) * (q2 / q3) ^ 3
            Case 402
                ' Load per unit length on a stiffening ring, F = Pe*Ls (external pressure times
                ' ring spacing): F, Pe, Ls
                sum1 = q1 * q2
            Case 403
                ' Bending moment at a distance x from the top of a tall vessel under a uniform
                ' load w per unit length, Mx = w*x^2/2: Mx, w, x
                sum1 = q1 * q2 ^ 2 / 2
            Case 404
                ' Torsional shear stress, tau = T/Ip*(Di/2 + t), with the polar second moment
                ' Ip = pi/32*(Do^4 - Di^4) and Do = Di + 2t: tau, T, Di, t
                sum1 = q1 / (pi / 32 * ((q2 + 2 * q3) ^ 4 - q2 ^ 4)) * (q2 / 2 + q3)
            Case 405
                ' Wind load per unit length of a tall vessel, Fw = Pw*Deff (dynamic wind pressure
                ' times effective diameter): Fw, Pw, Deff
                sum1 = q1 * q2
            Case 406
                ' Earthquake load, Fe = ae*W (seismic constant times vessel weight): Fe, ae, W
                sum1 = q1 * q2
            Case 407
                ' Bending moment of an eccentric load, Me = W*L (load times its offset from the
                ' vessel axis): Me, W, L
                sum1 = q1 * q2
            Case 408
                ' True temperature difference, dTm = Ft*dTlm: dTm, Ft, dTlm
                sum1 = q1 * q2
            Case 409
                ' Temperature efficiency, S = (t2 - t1)/(T1 - t1), t the cold stream, T the hot:
                ' S, t2, t1, T1
                sum1 = (q1 - q2) / (q3 - q2)
            Case 410
                ' Reynolds number, Re = rho*u*de/mu: Re, rho, u, de, mu
                sum1 = q1 * q2 * q3 / q4
            Case 411, 414
                ' Prandtl number (of the condensate film for 414), Pr = Cp*mu/kf: Pr, Cp, mu, kf
                sum1 = q1 * q2 / q3
            Case 412
                ' Heat-transfer factor correlation, Nu = jh*Re*Pr^0.33*(mu/muw)^0.14:
                ' Nu, jh, Re, Pr, mu, muw
                sum1 = q1 * q2 * q3 ^ 0.33 * (q4 / q5) ^ 0.14
            Case 413
                ' Heat-transfer factor correlation, St = jh*Pr^-0.67*(mu/muw)^0.14:
                ' St, jh, Pr, mu, muw
                sum1 = q1 * q2 ^ (-0.67) * (q3 / q4) ^ 0.14
        End Select

L0:
        Call error_pro()
    End Sub

End Module
