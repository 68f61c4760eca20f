Option Strict Off
Option Explicit On
Partial Module mod_common

#Region "Equations box names"

    ''' <summary>
    ''' Names the boxes of one Equations node that has no label routine of its own: the variables
    ''' its solver reads, in the order it reads them (q0 is box 1), separated by commas. "" for a
    ''' node with no solver. Names come from the node's formula, else from the solver's comment;
    ''' where the solver reads the boxes in another order than the formula is written, the names
    ''' follow the solver. A box the solver skips but that sits before one it reads is shown too.
    ''' </summary>
    Public Function equ_box_names(ByVal parent_index As Integer, ByVal node_index As Integer) As String
        ' Starting from the empty string is what makes every unmatched pair return "". That covers
        ' parent indexes 12, 13, 15, 20 and 22, any parent above 28 or below 0, and a node index
        ' past the last Case of its parent. Each branch below only assigns the function name and
        ' then drops through to End Function.
        equ_box_names = ""
        ' Cases are matched by value, so the gaps in parent numbering are simply holes with no
        ' list. Adding a parent means adding a Case with its own nested Select on node_index,
        ' unless one list serves every node, as it does for parent 19.
        Select Case parent_index
            Case 0 ' Mechanical Design, Stress: design_equ 378
                Select Case node_index
                    ' Case 0 To 3 is inclusive, so nodes 0, 1, 2 and 3 all get the same three
                    ' names. Node 4 or a negative node gets "".
                    Case 0 To 3 : equ_box_names = "τ,σl,σa"
                End Select
            Case 1 ' Membrane Stresses
                Select Case node_index
                    ' Position is what links a name to a box. For node 0 the first name, σ1,
                    ' labels box 1, then P is box 2, r2 is box 3 and t is box 4. Split on commas,
                    ' the string gives four entries, one per box.
                    Case 0 : equ_box_names = "σ1,P,r2,t"
                    Case 1 : equ_box_names = "σ1,P,D,t"
                    Case 2 : equ_box_names = "σ2,P,D,t"
                    Case 3 : equ_box_names = "σ,P,D,t"
                    ' Nodes 4 and 5 repeat the four names of nodes 1 and 2 and add α as a fifth
                    ' box. Any edit should keep the first four in place so the existing boxes keep
                    ' their labels.
                    Case 4 : equ_box_names = "σ1,P,D,t,α"
                    Case 5 : equ_box_names = "σ2,P,D,t,α"
                    Case 6 : equ_box_names = "σ,P,a,b,t"
                    Case 7 : equ_box_names = "σ1,P,a,t"
                    Case 8 : equ_box_names = "σ2,P,a,t,b"
                    Case 9 : equ_box_names = "σ1,P,r,t"
                    Case 10 : equ_box_names = "σ2,P,r,t,sin θ,R"
                    ' Nodes 11 and 12 share one list, and r appears both third and sixth. The
                    ' names are labels only, so two boxes can carry the same text; a box is
                    ' identified by its place in the list, never by its name.
                    Case 11, 12 : equ_box_names = "σ2,P,r,t,R,r"
                    Case 13 : equ_box_names = "σ,P,Rc,t"
                    Case 14 : equ_box_names = "σ1,P,rk,t"
                End Select
            Case 2 ' Thin-walled vessels under internal pressure
                Select Case node_index
                    ' Nodes 0 and 1 return identical strings even though they are written as
                    ' separate Cases. Combining them as "Case 0, 1" would not change the result.
                    Case 0 : equ_box_names = "e,Pi,Di,f"
                    Case 1 : equ_box_names = "e,Pi,Di,f"
                    Case 2 : equ_box_names = "e,Pi,Di,J,f"
                    ' Compared with node 2, J moves from box 4 to box 6 here, and Rc and Cs take
                    ' the place of Di. Box order is set per node and is not shared across nodes.
                    Case 3 : equ_box_names = "e,Pi,Rc,Cs,f,J"
                End Select
            Case 3 ' Vessels under external pressure
                Select Case node_index
                    Case 0 : equ_box_names = "Pc,E,t,Do,ν"
                    Case 1 : equ_box_names = "F,Pe,Ls"
                    Case 2 : equ_box_names = "Pc,E,Ir,Dr"
                    Case 3 : equ_box_names = "Pc,E,t,Rs,ν"
                End Select
            Case 4 ' Combined loading
                Select Case node_index
                    Case 0 : equ_box_names = "σL,P,Di,t"
                    Case 1 : equ_box_names = "σh,P,Di,t"
                    Case 2 : equ_box_names = "σw,W,Di,t"
                    Case 3 : equ_box_names = "σb,M,Iv,Di,t"
                    Case 4 : equ_box_names = "Mx,w,x"
                    Case 5 : equ_box_names = "τ,T,Di,t"
                    Case 6 : equ_box_names = "S1,s1,s0,e"
                    Case 7 : equ_box_names = "S2,s1,s0,e"
                    ' A two-name list means a node with exactly two boxes: σ3 is box 1 and P is
                    ' box 2.
                    Case 8 : equ_box_names = "σ3,P"
                    Case 9 : equ_box_names = "Wv,Cv,Dm,ρm,g,Hv,t"
                    ' Node 10 drops ρm and g from node 9's list. As a result, Hv moves from box 6
                    ' to box 4 and t moves from box 7 to box 5.
                    Case 10 : equ_box_names = "Wv,Cv,Dm,Hv,t"
                    Case 11 : equ_box_names = "Fw,Pw,Deff"
                    Case 12 : equ_box_names = "Pw,Cd,ρa,uw"
                    Case 13 : equ_box_names = "Fe,ae,W"
                    Case 14 : equ_box_names = "Me,W,L"
                End Select
            Case 5 ' Heat Transfer, Exchangers
                Select Case node_index
                    ' Nodes 0 and 1 use the same five names in different orders. Node 0 starts
                    ' with Nt and node 1 starts with Db, so each node's first box holds the
                    ' quantity its own solver reads first.
                    Case 0 : equ_box_names = "Nt,K1,Db,do,n1"
                    Case 1 : equ_box_names = "Db,do,Nt,K1,n1"
                    ' In node 2 the outlet and inlet names run t2,t1,T2,T1, while node 4 puts
                    ' T1,T2 before t2,t1. Ordering follows each node separately rather than one
                    ' fixed pattern.
                    Case 2 : equ_box_names = "dTlm,t2,t1,T2,T1"
                    Case 3 : equ_box_names = "dTm,Ft,dTlm"
                    Case 4 : equ_box_names = "R,T1,T2,t2,t1"
                    Case 5 : equ_box_names = "S,t2,t1,T1"
                    Case 6 : equ_box_names = "Ft,R,S"
                End Select
            Case 6 ' Heat Transfer Data, Turbulent Flow
                Select Case node_index
                    Case 0 : equ_box_names = "Nu,C,Re,Pr,μ,μw"
                    Case 1 : equ_box_names = "Re,ρ,u,de,μ"
                    Case 2 : equ_box_names = "Pr,Cp,μ,kf"
                    Case 3 : equ_box_names = "Nu,jh,Re,Pr,μ,μw"
                    Case 4 : equ_box_names = "St,jh,Pr,μ,μw"
                    Case 5 : equ_box_names = "St,C,Re,Pr"
                    Case 6 : equ_box_names = "E,Krv"
                End Select
            Case 7 ' Heat Transfer Data, Laminar Flow
                ' Only nodes 0 and 1 exist for laminar flow; node 2 and above return "".
                Select Case node_index
                    Case 0 : equ_box_names = "Nu,Re,Pr,de,L,μ,μw"
                    Case 1 : equ_box_names = "jh,C,Re,Pr,μ,μw"
                End Select
            Case 8 ' Condensers
                Select Case node_index
                    ' A name may contain brackets, as (hc)v does. Only commas separate boxes, so
                    ' (hc)v is box 1 and Γ is box 7.
                    Case 0 : equ_box_names = "(hc)v,kL,ρL,ρv,g,μL,Γ"
                    Case 1 : equ_box_names = "Zv,Wc,Nt,d"
                    Case 2 : equ_box_names = "Rec,Γ,μ"
                    Case 3 : equ_box_names = "Prc,Cp,μL,kL"
                    Case 4 : equ_box_names = "(hc)l,kL,ρL,ρv,g,μL,Γ"
                    Case 5 : equ_box_names = "(hc)s,kL,ρL,ρv,g,μL,Γ"
                    Case 6 : equ_box_names = "dTlm,t2,t1,t3"
                    Case 7 : equ_box_names = "hcg,hc,Qg,QT,hg"
                End Select
            Case 9 ' Decanters
                Select Case node_index
                    ' Z2 comes before Z1 and Z3, so the list follows reading order rather than
                    ' numeric order.
                    Case 0 : equ_box_names = "Z2,Z1,Z3,ρ1,ρ2"
                    Case 1 : equ_box_names = "Ud,d,g,ρd,ρc,μc"
                    Case 2 : equ_box_names = "w,r,z"
                End Select
            Case 10 ' Pipes
                Select Case node_index
                    ' Pipes have only two nodes, each with four or three boxes; any other node
                    ' returns "".
                    Case 0 : equ_box_names = "t,Pd,σd,P"
                    Case 1 : equ_box_names = "Sno,Ps,σs"
                End Select
            Case 11 ' Distillation: distans
                Select Case node_index
                    ' Names such as Vn+1, V'n and yn+1 contain plus signs, digits and apostrophes.
                    ' Because the comma is the only separator, node 1 still yields six boxes:
                    ' Vn+1, yn+1, Ln, xn, D, xd.
                    Case 0 : equ_box_names = "Vn+1,Ln,D"
                    Case 1 : equ_box_names = "Vn+1,yn+1,Ln,xn,D,xd"
                    Case 2 : equ_box_names = "Vn+1,Hn+1,Ln,hn,D,hd,qc"
                    Case 3 : equ_box_names = "yn+1,Ln,xn,D,xd"
                    Case 4 : equ_box_names = "xn+1,V'n,yn,B,xb"
                    Case 5 : equ_box_names = "yi,P',xi,P"
                    Case 6 : equ_box_names = "Ki,yi,xi"
                End Select
            ' Parents 12 and 13 have no Case, so they return "" before this physics block is
            ' reached.
            Case 14 ' Physics: phyans
                Select Case node_index
                    ' Physics runs from node 0 to node 67 with one Case each. Several nodes repeat
                    ' a list: 22 and 23 both give "m,s,f", and 50 and 51 both give "t,Vo,a,g".
                    Case 0 : equ_box_names = "v,u,a,t"
                    Case 1 : equ_box_names = "v,u,a,s"
                    Case 2 : equ_box_names = "s,u,a,t"
                    Case 3 : equ_box_names = "v,s,t"
                    Case 4 : equ_box_names = "F,m,a"
                    Case 5 : equ_box_names = "a,v,r"
                    Case 6 : equ_box_names = "KE,m,v"
                    Case 7 : equ_box_names = "PE,m,g,h"
                    Case 8 : equ_box_names = "T,F,s"
                    Case 9 : equ_box_names = "W,F,x"
                    Case 10 : equ_box_names = "P,T,w"
                    Case 11 : equ_box_names = "F,G,m1,m2,s"
                    Case 12 : equ_box_names = "E,m,c"
                    Case 13 : equ_box_names = "F,k,q,Q,r"
                    Case 14 : equ_box_names = "E,k,q,r"
                    Case 15 : equ_box_names = "U,k,q,Q,r"
                    Case 16 : equ_box_names = "E,F,Q"
                    Case 17 : equ_box_names = "V,E,d"
                    Case 18 : equ_box_names = "f,v,u"
                    Case 19 : equ_box_names = "f,n,r1,r2"
                    Case 20 : equ_box_names = "m,I,R"
                    Case 21 : equ_box_names = "m,v,u"
                    Case 22 : equ_box_names = "m,s,f"
                    Case 23 : equ_box_names = "m,s,f"
                    Case 24 : equ_box_names = "m,t,s,f1,f2"
                    Case 25 : equ_box_names = "m,m1,m2"
                    Case 26 : equ_box_names = "f,u,v"
                    Case 27 : equ_box_names = "f,r"
                    Case 28 : equ_box_names = "nb,na,a,b"
                    Case 29 : equ_box_names = "T,h,g"
                    Case 30 : equ_box_names = "a,r,w,g"
                    Case 31 : equ_box_names = "a,r,h"
                    Case 32 : equ_box_names = "T,l,g"
                    Case 33 : equ_box_names = "Vb,b',g,l"
                    Case 34 : equ_box_names = "Vf,g,l,b',f'"
                    Case 35 : equ_box_names = "Wke,m,g,b',l"
                    Case 36 : equ_box_names = "T,m,k"
                    ' det(l) is a single name, brackets included, so this node has three boxes.
                    Case 37 : equ_box_names = "K,W,det(l)"
                    Case 38 : equ_box_names = "f,T"
                    Case 39 : equ_box_names = "w,f"
                    Case 40 : equ_box_names = "w,k,m"
                    Case 41 : equ_box_names = "Fc,m,w,r"
                    Case 42 : equ_box_names = "Fc,m,v,r"
                    Case 43 : equ_box_names = "v,r,n"
                    Case 44 : equ_box_names = "w,n"
                    Case 45 : equ_box_names = "s,Vo,t,a"
                    Case 46 : equ_box_names = "h,Vo,t,a,g"
                    Case 47 : equ_box_names = "V,Vo,g,h"
                    Case 48 : equ_box_names = "Hmax,Vo,a,g"
                    Case 49 : equ_box_names = "s1,Vo,a,g"
                    Case 50 : equ_box_names = "t,Vo,a,g"
                    Case 51 : equ_box_names = "t,Vo,a,g"
                    Case 52 : equ_box_names = "s,Vo,h,g"
                    Case 53 : equ_box_names = "h,g,t"
                    Case 54 : equ_box_names = "V,Vo,g,t"
                    ' Nodes 55 to 59 and 60 to 64 follow the same layout, with a v or e suffix on
                    ' the leading names. Each still needs its own string, because the suffix is
                    ' part of the name.
                    Case 55 : equ_box_names = "Yv,Om,Iv"
                    Case 56 : equ_box_names = "Qv,Yv,t"
                    Case 57 : equ_box_names = "Lv,Iv,A1,E1"
                    Case 58 : equ_box_names = "Ev,Yv,A2"
                    Case 59 : equ_box_names = "Hv,Ev,t"
                    Case 60 : equ_box_names = "Ye,Om,Ie"
                    Case 61 : equ_box_names = "Qe,Ye,t"
                    Case 62 : equ_box_names = "Le,Ie,A1,E1"
                    Case 63 : equ_box_names = "Ee,Ye,A2"
                    Case 64 : equ_box_names = "He,Ee,t"
                    Case 65 : equ_box_names = "A,dn,dt"
                    Case 66 : equ_box_names = "A,Y,N"
                    ' T0.5 contains a dot, but only a comma splits names, so Y is box 1 and T0.5
                    ' is box 2.
                    Case 67 : equ_box_names = "Y,T0.5"
                End Select
            Case 16 ' Dimensionless Numbers: left-hand side, then the right-hand side as written
                Select Case node_index
                    ' Several nodes in this parent use "@" as a name (nodes 4 to 7, 19 and 25). It
                    ' is returned exactly as written and counts as one box, like any other name.
                    Case 0 : equ_box_names = "Ar,g,L,dp,d,u"
                    Case 1 : equ_box_names = "Bm,Ty,L,ui,V"
                    Case 2 : equ_box_names = "Reb,L,V,d,ui"
                    Case 3 : equ_box_names = "B,V,d,u,e,s"
                    Case 4 : equ_box_names = "Bm,dl,dg,L,g,@"
                    Case 5 : equ_box_names = "Ca,u,V,@"
                    Case 6 : equ_box_names = "C,d,V,b"
                    Case 7 : equ_box_names = "@,p,pv,d,V"
                    Case 8 : equ_box_names = "De,Re,Dc,D"
                    Case 9 : equ_box_names = "DE,Y,W"
                    Case 10 : equ_box_names = "Cd,Fd,A,d,V"
                    Case 11 : equ_box_names = "EI,Y,u,d,L"
                    Case 12 : equ_box_names = "Eu,pf,d,V"
                    Case 13 : equ_box_names = "f,Tw,d,V"
                    Case 14 : equ_box_names = "Fr,V,g,L"
                    ' Fr' and dd are two separate names; the apostrophe belongs to Fr', so this
                    ' node has five boxes.
                    Case 15 : equ_box_names = "Fr',d,V,dd,L"
                    Case 16 : equ_box_names = "He,L,Ty,d,ui"
                    ' V', q' and p' keep their apostrophes, giving six boxes in total.
                    Case 17 : equ_box_names = "H,V',W,dp,q',p'"
                    Case 18 : equ_box_names = "M,V,c"
                    Case 19 : equ_box_names = "Z,u,d,L,@"
                    Case 20 : equ_box_names = "Pe,L,V,D"
                    Case 21 : equ_box_names = "Pn,a,Vo,g,H"
                    Case 22 : equ_box_names = "Po,P,d,N,L"
                    ' v+ is one name, and the plus sign is part of it.
                    Case 23 : equ_box_names = "v+,v,Tw,d"
                    Case 24 : equ_box_names = "st,f',L,V"
                    Case 25 : equ_box_names = "We,d,V,L,@"
                End Select
            Case 17 ' Manufacturing: left-hand side, then the right-hand side as written
                Select Case node_index
                    ' MLT comes first as the left-hand side, and Nm, Tsu, To and Tno follow as
                    ' boxes 2 to 5.
                    Case 0 : equ_box_names = "MLT,Nm,Tsu,To,Tno"
                    Case 1 : equ_box_names = "Tp,BT,Q"
                    Case 2 : equ_box_names = "Rp,Tp"
                    Case 3 : equ_box_names = "Tp,Tsu,To"
                    Case 4 : equ_box_names = "To,Tm,Th,Tth"
                    Case 5 : equ_box_names = "PC,W,Sw,H,Rp,Nm"
                    Case 6 : equ_box_names = "Av,mtbf,mttr"
                    Case 7 : equ_box_names = "Wip,PC,V,MLT,Sw,H"
                    Case 8 : equ_box_names = "N,IC,NA,CF"
                    Case 9 : equ_box_names = "Cpc,Cm,Nm,Co,Tp,Cno"
                    ' Nodes 10 to 15 have the same shape: only the first name differs, followed by
                    ' i and n. Each of these nodes therefore returns exactly three boxes.
                    Case 10 : equ_box_names = "SPCAF,i,n"
                    Case 11 : equ_box_names = "SPPWF,i,n"
                    Case 12 : equ_box_names = "CRF,i,n"
                    Case 13 : equ_box_names = "USPWF,i,n"
                    Case 14 : equ_box_names = "SFF,i,n"
                    Case 15 : equ_box_names = "USCAF,i,n"
                    Case 16 : equ_box_names = "Tp,Tc,F,Td"
                    Case 17 : equ_box_names = "D,F,Td,Tp"
                    Case 18 : equ_box_names = "Cpc,Cm,Cl,Tp,Ct"
                    Case 19 : equ_box_names = "d,n,Tc,Twc"
                    Case 20 : equ_box_names = "S,V,D"
                    Case 21 : equ_box_names = "fr,S,f"
                    Case 22 : equ_box_names = "MRR,V,f,d"
                    Case 23 : equ_box_names = "Tm,L,fr"
                    Case 24 : equ_box_names = "IP,MRR,Twr"
                End Select
            Case 18 ' Vessels/Tanks/Pumps/Compressor: elect_equs_solutions by vessel_codes
                Select Case node_index
                    ' Node 0 and node 2 give the same string, as do node 1 and node 4, and node 12
                    ' and node 15. Each still has its own Case, so the lists can diverge without
                    ' touching the others.
                    Case 0 : equ_box_names = "u,φ,g,h"
                    Case 1 : equ_box_names = "V,μ,A,g,h"
                    Case 2 : equ_box_names = "u,φ,g,h"
                    Case 3 : equ_box_names = "s,h,H"
                    Case 4 : equ_box_names = "V,μ,A,g,h"
                    Case 5 : equ_box_names = "F,ρ,V,u"
                    Case 6 : equ_box_names = "V,μ,b,g,h1,h2"
                    Case 7 : equ_box_names = "u,φ,g,h,p,ρ"
                    Case 8 : equ_box_names = "V,μ,A,g,h,p,ρ"
                    Case 9 : equ_box_names = "V,μ,A,p,ρ"
                    Case 10 : equ_box_names = "u,φ,p,ρ"
                    ' Seven boxes here: VB first, then Cv, d2, d1, p1, p2 and ρ. d2 is read before
                    ' d1 in this list.
                    Case 11 : equ_box_names = "VB,Cv,d2,d1,p1,p2,ρ"
                    Case 12 : equ_box_names = "Q,d,u"
                    Case 13 : equ_box_names = "Qm,A1,A2,p1,p2,ρ,C"
                    Case 14 : equ_box_names = "Uo,Cv,do,d1,p1,p2,ρ"
                    Case 15 : equ_box_names = "Q,d,u"
                    Case 16 : equ_box_names = "Qa,Cd,A1,Ao,p2,p1,ρ"
                    Case 17 : equ_box_names = "H,hd,hs"
                    Case 18 : equ_box_names = "hs,hps,hss,hvs"
                    Case 19 : equ_box_names = "hd,hpd,hsd,hvd"
                    Case 20 : equ_box_names = "hv,v,g"
                    Case 21 : equ_box_names = "NPSH,hsp,hvp,hf"
                    Case 22 : equ_box_names = "NPSH,ha,hz,hvp,hv"
                    Case 23 : equ_box_names = "P,Q,H"
                    Case 24 : equ_box_names = "Nre,D,u,ρ,μ"
                    Case 25 : equ_box_names = "Ns,N,Q,H"
                    Case 26 : equ_box_names = "Ds,D,H,Q"
                    Case 27 : equ_box_names = "P1,P2,d,g,h"
                    Case 28 : equ_box_names = "P2,P1,d,g,h"
                    Case 29 : equ_box_names = "Fb,d,g,V"
                    Case 30 : equ_box_names = "Fb,da,dg,g,V"
                    Case 31 : equ_box_names = "W,ds,df,g,V"
                    Case 32 : equ_box_names = "Vi,V,ds,df"
                End Select
            Case 19 ' Maths Fractions
                ' This Case has no nested Select, so every node_index gives the same five boxes
                ' for parent 19, whether it is negative or large. Parent 20 has no Case and
                ' returns "".
                equ_box_names = "a,b,c,d,X"
            Case 21 ' Maths Series
                Select Case node_index
                    ' Series nodes 0 to 6 all put the result name first. Nodes 0 and 2 differ only
                    ' in the last box, d versus r.
                    Case 0 : equ_box_names = "Tn,a,n,d"
                    Case 1 : equ_box_names = "Sn,a,n,d"
                    Case 2 : equ_box_names = "Tn,a,n,r"
                    Case 3 : equ_box_names = "Sn,a,n,r"
                    Case 4 : equ_box_names = "Si,a,n,r"
                    ' The literal "unused" fills box 2 so that n and r still land in boxes 3 and
                    ' 4. Without it, n and r would shift down one box and label the wrong ones.
                    Case 5 : equ_box_names = "nPr,unused,n,r"
                    Case 6 : equ_box_names = "nCr,unused,n,r"
                End Select
            Case 23 ' Maths Interest
                Select Case node_index
                    ' Nodes 0 and 1 have four boxes; nodes 2 and 3 reuse those four and add r as
                    ' box 5.
                    Case 0, 1 : equ_box_names = "F,P,n,i"
                    Case 2, 3 : equ_box_names = "F,P,n,i,r"
                End Select
            Case 24 ' Maths proportional lengths
                Select Case node_index
                    Case 0 : equ_box_names = "a,b,c,d"
                    Case 1 : equ_box_names = "a,b,c"
                    Case 2 : equ_box_names = "a,b,m"
                    Case 3 : equ_box_names = "a,b,c"
                    ' Node 4 of the proportional-lengths parent has only two boxes, a and h.
                    Case 4 : equ_box_names = "a,h"
                    Case 5 : equ_box_names = "a,b,c,d"
                    Case 6 : equ_box_names = "a,b,c,d"
                End Select
            Case 25 ' Maths Geometry
                Select Case node_index
                    Case 0 : equ_box_names = "y,m,x,c"
                    ' Node 1 lists y2,y1 before x2,x1, whereas node 4 lists x2,x1 before y2,y1.
                    ' The order is set for each node, so it must be checked per Case.
                    Case 1 : equ_box_names = "m,y2,y1,x2,x1"
                    Case 2 : equ_box_names = "m,θ"
                    Case 3 : equ_box_names = "m2,m1"
                    Case 4 : equ_box_names = "d,x2,x1,y2,y1"
                    Case 5 : equ_box_names = "x,x1,x2"
                    Case 6 : equ_box_names = "y,y1,y2"
                    Case 7 : equ_box_names = "x,c2,c1,m1,m2"
                    Case 8 : equ_box_names = "θ,m2,m1"
                    Case 9 : equ_box_names = "x,y,a,b,c"
                    Case 10 : equ_box_names = "r,g,f,c"
                    Case 11 : equ_box_names = "x,a"
                    Case 12 : equ_box_names = "y,b"
                    Case 13 : equ_box_names = "x,a,b,y"
                    Case 14 : equ_box_names = "e,a,b"
                    Case 15 : equ_box_names = "θ,b,a"
                    Case 16 : equ_box_names = "r,b,a"
                    Case 17 : equ_box_names = "ri,b,a"
                    Case 18 : equ_box_names = "rh,a,b"
                    Case 19 : equ_box_names = "e,a,b"
                End Select
            Case 26 ' Maths Triangles
                Select Case node_index
                    ' Nodes 0 and 1 share six names. Upper-case A, B, C and lower-case a, b, c are
                    ' distinct strings, so they label six distinct boxes.
                    Case 0, 1 : equ_box_names = "A,B,C,a,b,c"
                    Case 2 : equ_box_names = "B,H"
                    Case 3 : equ_box_names = "b,c,A"
                End Select
            Case 27 ' Maths Statics
                Select Case node_index
                    Case 0 : equ_box_names = "r,c,s"
                    ' A one-name list contains no comma and names exactly one box.
                    Case 1 : equ_box_names = "h"
                    Case 2 : equ_box_names = "r"
                    Case 3 : equ_box_names = "r,c,s"
                    Case 4 : equ_box_names = "c,A"
                    Case 5 : equ_box_names = "c,s,R,r"
                    Case 6 : equ_box_names = "h"
                    Case 7 : equ_box_names = "h,a,b"
                    Case 8 : equ_box_names = "r"
                    Case 9 : equ_box_names = "m,r"
                    Case 10 : equ_box_names = "m,r"
                    Case 11 : equ_box_names = "m,R,r"
                    Case 12 : equ_box_names = "m,r"
                    Case 13 : equ_box_names = "m,r"
                    Case 14 : equ_box_names = "m,R,r"
                    Case 15 : equ_box_names = "b,h"
                    Case 16 : equ_box_names = "D"
                    Case 17 : equ_box_names = "D,d"
                    Case 18 : equ_box_names = "a,b"
                    Case 19 : equ_box_names = "a"
                    Case 20 : equ_box_names = "b,h"
                End Select
            Case 28 ' Maths Areas/Volumes
                Select Case node_index
                    ' Areas and volumes cover nodes 0 to 39. Several nodes hold only the single
                    ' box a.
                    Case 0 : equ_box_names = "R,r"
                    Case 1 : equ_box_names = "d,D,h"
                    Case 2 : equ_box_names = "r"
                    Case 3 : equ_box_names = "θ,r"
                    Case 4 : equ_box_names = "r,h"
                    Case 5 : equ_box_names = "d,D,h"
                    Case 6 : equ_box_names = "l,b,h"
                    Case 7 : equ_box_names = "r,h"
                    Case 8 : equ_box_names = "r,h,h1,h2,d"
                    Case 9 : equ_box_names = "a"
                    Case 10 : equ_box_names = "D,d,h"
                    ' Case 11, 12, 13 groups three nodes with the one box a. The later Case 18 To
                    ' 21 is inclusive and covers four more nodes.
                    Case 11, 12, 13 : equ_box_names = "a"
                    Case 14 : equ_box_names = "a,b"
                    Case 15 : equ_box_names = "a"
                    Case 16 : equ_box_names = "a,b"
                    Case 17 : equ_box_names = "a,b,e"
                    Case 18 To 21 : equ_box_names = "a"
                    Case 22 : equ_box_names = "l,b,h"
                    Case 23 : equ_box_names = "b,h"
                    Case 24 : equ_box_names = "b,h"
                    Case 25 : equ_box_names = "a"
                    Case 26 : equ_box_names = "l,b,h"
                    ' Five boxes: a1, b1 and h first, then a2 and b2, so h sits between the two
                    ' pairs.
                    Case 27 : equ_box_names = "a1,b1,h,a2,b2"
                    Case 28 : equ_box_names = "l,b"
                    Case 29 : equ_box_names = "d1,d2"
                    Case 30 : equ_box_names = "a"
                    Case 31 : equ_box_names = "r"
                    Case 32 : equ_box_names = "a,b,h,r"
                    ' Here "unused" fills box 2 so that h stays in box 3.
                    Case 33 : equ_box_names = "d,unused,h"
                    Case 34 : equ_box_names = "r,h"
                    Case 35 : equ_box_names = "d,D"
                    Case 36 : equ_box_names = "a,b,h"
                    Case 37 : equ_box_names = "b,h,l"
                    Case 38 : equ_box_names = "a"
                    ' Node 39 is the last Case for this parent; node 40 and above fall through and
                    ' return "".
                    Case 39 : equ_box_names = "r,h"
                End Select
        End Select
    End Function
#End Region

End Module
