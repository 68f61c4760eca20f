Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Math
Partial Module mod_common
	
	
	
	'----------------------------
	'Area, Volume and Momentum of Inertia
	'----------------------------
	''' <summary>
	''' Writes its result into sum1, and for cases 15, 18 and 20 also into sum2. Every other case
	''' leaves sum2 holding whatever an earlier call put there. Inputs come from q0 to q4, which
	''' keep their values between calls. A case number outside 0 to 20 changes nothing.
	''' </summary>
	Public Sub maths_stat(ByVal intmathder As Integer)
		' All division here is on Doubles, so a zero divisor gives Infinity or NaN rather than
		' raising an error, and the handler never sees it.
		On Error GoTo error_handler
		With MainForm.DefInstance
			Select Case intmathder
				Case 0
					' Needs q2 to be non-zero.
					sum1 = Val(q0) * Val(q1) / Val(q2)
                    'end of Average(item(0))
				Case 1
					sum1 = (2 * Val(q0)) / 5
                    'end of Range(item(1))
				Case 2
					' pi is not assigned in this module. It must hold its value before any case
					' that uses it runs, or these results come out 0 or divide by zero.
					sum1 = (4 * Val(q0)) / (3 * pi)
                    'end of RMS (item(2))
				Case 3
					sum1 = (2 * Val(q0) * Val(q1)) / (3 * Val(q2))
                    'end of Moment(momentum; force),point load (,)(item(3))
				Case 4
					sum1 = (Val(q0) ^ 3) / (12 * Val(q1))
                    'end of Second Moment of any Section(item(4))
				Case 5
                    ' Needs q1 to be non-zero, and q2 and q3 to differ in magnitude, since q2^2 -
                    ' q3^2 is in the divisor.
                    sum1 = (2 * Val(q0) * ((Val(q2) ^ 3) - (Val(q3) ^ 3))) / (3 * Val(q1) * ((Val(q2) ^ 2) - (Val(q3) ^ 2)))
                    'end of permafrost()(item(5))
				Case 6
					sum1 = 1 / 3 * Val(q0)
					'end of Centroid(q0,max value)(item(6))
				Case 7
					sum1 = (Val(q0) * (Val(q1) + 2 * Val(q2))) / (3 * (Val(q1) + Val(q2)))
                    'end of Second Moment of any Section(q0 is depth and q1 Varies linearly from top to bott)(item(7))
				Case 8
					sum1 = 4 * Val(q0) / (3 * pi)
                    'end of Hydraulic Mean Depth;hemispher radius(item(8))
				Case 9
					sum1 = 0.5 * Val(q1) ^ 2 * Val(q0)
                    'end of Second Moment of Area(,Concave upward)(item(9))
				Case 10
					sum1 = Val(q1) ^ 2 * Val(q0)
                    'end of Static Moment(about applied point,Concave upward)(item(10))
				Case 11
					sum1 = 0.5 * Val(q0) * (Val(q1) ^ 2 + Val(q2) ^ 2)
                    'end of Moment of Inertia(M.2)(item(11)
				Case 12
					sum1 = 0.3 * Val(q1) ^ 2 * Val(q0)
                    'end of Static Moment(,Concave downward)(item(12))
				Case 13
					sum1 = 0.4 * Val(q1) ^ 2 * Val(q0)
                    'end of Second Moment of Area(,Concave downward)(item(13))
				Case 14
					sum1 = Val(q0) * (Val(q1) ^ 2 + 0.75 * Val(q2) ^ 2)
                    'end of Moment of Inertia(M.3)(item(14))
				Case 15
					' Gives both axes from the same two inputs. With q0 = 2 and q1 = 3, sum1 =
					' 2*27/12 = 4.5 and sum2 = 8*3/12 = 2.
					sum1 = (Val(q0) * Val(q1) ^ 3) / 12
					sum2 = (Val(q0) ^ 3 * Val(q1)) / 12
                    'end of Moment of Inertia of a Rectangle(item(15))
				Case 16
					sum1 = Val(q0) ^ 4 * pi / 64
                    'end of Second Moment of any Section(item(16))
				Case 17
					sum1 = ((Val(q0) ^ 4 - Val(q1) ^ 4) * pi) / 64
                    'end of Moment of Inertia of Annulus about its axial line(item(17)
				Case 18
					sum1 = (pi * Val(q0) * Val(q1) ^ 3) / 4
					sum2 = (pi * Val(q0) ^ 3 * Val(q1)) / 4
                    'end of Moment of Inertia of ellipse(item(18))
				Case 19
					sum1 = 0.5412 * Val(q0) ^ 4
                    'end of Moment of Inertia(M.4)(item(19))
				Case 20
					sum1 = (Val(q0) * Val(q1) ^ 3) / 36
					sum2 = (Val(q0) ^ 3 * Val(q1)) / 48
                    'end of Moment of Inertia of triangle()(item(20))
			End Select
		End With
' Every case falls through to this label, so error_pro is called after a normal run as well as
' after an error.
error_handler: 
		Call error_pro()
	End Sub
	''' <summary>
	''' Fills up to three label/value pairs, strans1 to strans3 and strsum1 to strsum3. All of them
	''' are reset first, so any slot a shape does not use shows 0 beside a blank label.
	''' </summary>
	Public Sub maths_areavol(ByVal intmathder As Integer)
		On Error GoTo error_handler
		Dim pz As Double
		Dim dummy(1, 1) As Double
        strsum1 = 0 'area of annulus
        strsum2 = 0 'circumference 
		strsum3 = 0
		strans1 = ""
		strans2 = " "
		strans3 = " "
		With MainForm.DefInstance
			Select Case intmathder
				Case 0
					'Annulus

					If Not q1 > q0 Then
						strans1 = "Area ="
                        'if r=0 then area = maximum Area(half of major circle)
						strsum1 = pi * (q0 ^ 2 - q1 ^ 2)
                        'end of Concentric Annulus(item(0))
						
					Else
                        ' 48 shows the exclamation icon. Exit Sub here skips error_pro.
                        MsgBox("The radius, r can not be greater then radius, r1", 0 + 48, "ChemMaths, Areas")
						Exit Sub
					End If
					
				Case 1
					strans1 = "Volume ="
					' "a - -b" is a minus followed by a unary minus, so it adds. ^ binds tighter
					' than unary minus, so "- -q0 ^ 2" adds q0 squared. The same pattern is used
					' throughout this routine.
					strsum1 = (pi / 12) * q2 * (2 * (q1 ^ 2) - -q0 ^ 2)
                    'end of Chute        strans1="volume ="(item(1))
				Case 2
					strans1 = "Area ="
					strans2 = "Circumference ="
					strsum1 = pi * q0 ^ 2
					strsum2 = 2 * pi * q0
                    'end of Circle(item(2))
				Case 3
					strans1 = "Arc length ="
					strans2 = "Area of Sector ="
					strans3 = "Area of segment ="
					' q0 is the angle in radians, since Sin works in radians, and q1 is the
					' radius. With q0 = pi/2 and q1 = 2, arc = pi, sector = pi, and segment =
					' 2*(pi/2 - 1), about 1.14.
					strsum1 = q0 * q1
					strsum2 = (q0 * q1 ^ 2) / 2
					strsum3 = (q1 ^ 2 / 2) * (q0 - Sin(q0))
                    'end of Circle Sector(item(3))
				Case 4
					strans1 = "Volume ="
					strans2 = "Surface Area ="
					strsum1 = ((1 / 3) * pi * q0 ^ 2) * q1
					strsum2 = pi * q0 * (q0 - -Sqrt(q1 ^ 2 - -q0 ^ 2))
                    'end of Cone(item(4))
				Case 5
					strans1 = "Volume ="
					strsum1 = (pi / 12) * q2 * (q1 ^ 2 - -q1 * q0 - -q0 ^ 2)
                    'end of corn truncated()(item(5))
				Case 6
					strans1 = "Volume ="
					strans2 = "Surface Area ="
					strsum1 = q0 * q1 * q2
					strsum2 = 2 * (q0 * q1 + q1 * q2 + q2 * q0)
                    'end of Cuboid()(item(6))
				Case 7
					strans1 = "Volume ="
					strans2 = "Curved surface Area ="
					strans3 = "Surface Area ="
					strsum1 = pi * q0 ^ 2 * q1
					strsum2 = 2 * pi * q0 * q1
					strsum3 = 2 * pi * q0 ^ 2 + 2 * pi * q0 * q1
                    'end of Cylinder()(item(7))
				Case 8
					strans1 = "Volume ="
					strans2 = "Surface Area ="
					strsum1 = (pi / 4) * q4 ^ 2 * q1
					strsum2 = pi * q0 * (q2 - -q3 - -q0 - -Sqrt(q0 ^ 2 - -(q2 - q3) ^ 2 / 4))
                    'end of Frustum of circular cone()(item(8))
				Case 9
					strans1 = "Area, Hexagon ="
					strans2 = "R, Circum. Circle ="
					strans3 = "r, inscribed Circle ="
					strsum1 = 2.5981 * Val(q0) ^ 2
					strsum2 = 1 * Val(q0)
					strsum3 = 0.866 * Val(q0)
                    'end of Hexagon()(item(9))
				Case 10
					strans1 = "Volume ="
					'Note see mathematics
					strsum1 = (pi / 4) * q2 * (q0 ^ 2 - q1 ^ 2)
                    'end of Hollow Cylinder()(item(10))
				Case 11
					strans1 = "Area, Decagon ="
					strsum1 = 7.6942088 * Val(q0) ^ 2
                    'end of Decagon()(item(11))
				Case 12
					strans1 = "Volume ="
					strans2 = "Surface Area ="
					strsum1 = 7.6631189 * Val(q0) ^ 3
					strsum2 = 20.64572 * Val(q0) ^ 2
                    'end of Regular Dodecahedron()(item(12))
				Case 13
					strans1 = "Area, Dodecagon ="
					strans2 = "R, Circum. Circle ="
					strans3 = "r, inscribed Circle ="
					strsum1 = 11.1962 * Val(q0) ^ 2
					strsum2 = 1.93185 * Val(q0)
					strsum3 = 1.86603 * Val(q0)
                    'end of Dodecagon()(item(13))
				Case 14
					strans1 = "Area, Ellipse ="
                    'note see mathematics
					strsum1 = pi * (q0 * q1)
                    'end of Ellipse()(item(14))
				Case 15
					strans1 = "Volume ="
					strans2 = "Surface Area ="
					strsum1 = 2.1817 * Val(q0) ^ 3
					strsum2 = 8.6603 * Val(q0) ^ 2
                    'end of Icosahedron()(item(15))
				Case 16
					strans1 = "Volume ="
					strsum1 = (4 / 3) * pi * (Val(q0) * Val(q1) ^ 2)
                    'end of Spheroid()(item(16))
				Case 17
					strans1 = "Volume ="
					strans2 = "Surface Area ="
					strsum1 = (4 / 3) * pi * ((Val(q0) ^ 2) * Val(q1))
					' q2 must lie strictly between -1 and 1 and not be zero, or the division or
					' the Log gives Infinity or NaN.
					strsum2 = 2 * pi * Val(q0) ^ 2 + pi * ((Val(q1) ^ 2) / q2) * Log((1 + q2) / (1 - q2))
                    'end of Oblate spheroid, q1 smaller dia, q2; Ecc.()(item(17))
				Case 18
					strans1 = "Area, Equilateral ="
					strans2 = "R, Circum. Circle ="
					strans3 = "r, inscribed Circle ="
					strsum1 = 0.433 * Val(q0) ^ 2
					strsum2 = 0.5774 * Val(q0)
					strsum3 = 0.2887 * Val(q0)
                    'end of Triangle, Equilateral()(item(18))
				Case 19
					strans1 = "Volume ="
					strans2 = "Surface Area ="
					strsum1 = 2.1817 * Val(q0) ^ 3
					strsum2 = 8.6603 * Val(q0) ^ 2
                    'end of Octahedron()(item(19))
				Case 20
					strans1 = "Volume ="
					strans2 = "Surface Area ="
					strsum1 = 0.4714 * Val(q0) ^ 3
					strsum2 = 3.4641 * Val(q0) ^ 2
                    'end of Tetrahedron()(item(20))
				Case 21
					strans1 = "Area, Octagon ="
					strans2 = "R, Circum. Circle ="
					strans3 = "r, inscribed Circle ="
					strsum1 = 4.8284 * Val(q0) ^ 2
					strsum2 = 1.3065 * Val(q0)
					strsum3 = 1.2071 * Val(q0)
                    'end of Octagon()(item(21))
				Case 22
					strans1 = "Volume ="
					strsum1 = q0 * q1 * q2
                    'end of Paralleliped()(item(22))
				Case 23
					strans1 = "Area ="
					strsum1 = q0 * q1
                    'end of Parallelogram()(item(23))
				Case 24
					strans1 = "Area ="
					strsum1 = (2 / 3) * q0 * q1
                    'end of Parallelogram()(item(24))
				Case 25
					strans1 = "Area, Pentagon ="
					strans2 = "R, Circum. Circle ="
					strans3 = "r, inscribed Circle ="
					strsum1 = 1.7205 * Val(q0) ^ 2
					strsum2 = 0.8507 * Val(q0)
					strsum3 = 0.6882 * Val(q0)
                    'end of Pentagon()(item(25))
				Case 26
					strans1 = "Volume ="
					strsum1 = (1 / 3) * q0 * q1 * q2
                    'end of Pyramid()(item(26))
				Case 27
					strans1 = "Volume ="
					strsum1 = (q2 / 3) * (q0 * q1 - -q3 * q4 - -Sqrt(q0 * q1 * q3 * q4))
                    'end of Pyramid,frustum()(item(27))
				Case 28
					strans1 = "Area ="
					strans2 = "Perimeter ="
					strsum1 = q0 * q1
					strsum2 = 2 * (q0 - -q1)
                    'end of Rectangle()(item(28))
				Case 29
					strans1 = "Area ="
					strsum1 = (1 / 2) * q0 * q1
                    'end of Right Triangle()(item(29))
				Case 30
					strans1 = "Area, Square ="
					strans2 = "R, Circum. Circle ="
					strans3 = "r, inscribed Circle ="
					strsum1 = 1 * Val(q0) ^ 2
					strsum2 = 0.7071 * Val(q0)
					strsum3 = 0.5 * Val(q0)
                    'end of Square()(item(30))
				Case 31
					strans1 = "Volume ="
					strans2 = "Curved Surface ="
					strsum1 = (4 / 3) * pi * q0 ^ 3
					strsum2 = 4 * pi * q0 ^ 2
                    'end of sphere()(item(31))
				Case 32
					strans1 = "Volume ="
					strans2 = "Curved Surface ="
					strsum1 = pi / 6 * q2 * (3 * q0 ^ 2 - -3 * q1 ^ 2 - -q2 ^ 2)
					strsum2 = pi * (2 * q3 * q2 - -q0 ^ 2 - -q1 ^ 2)
                    'end of Spharoconical Segment of frustrum of sphere()(item(32))
				Case 33
					strans1 = "Volume ="
					strsum1 = pi / 6 * q2 * (3 / 4 * q0 ^ 2 - -q2 ^ 2)
                    'end of Spharoconical segment of the frustrum of sphere()(item(33))
				Case 34
					strans1 = "Volume ="
					strans2 = "Surface Area ="
					strsum1 = 2 / 3 * pi * q0 ^ 2 * q1
					strsum2 = 2 * pi * q0 * (q1 - -Sqrt(q0 ^ 2 - (q1 ^ 2) / 4))
                    'end of Spherical Sector()(item(34))
				Case 35
					strans1 = "Volume ="
					strans2 = "Surface Area ="
					strsum1 = (pi ^ 2 / 4) * q0 ^ 2 * q1
					strsum2 = pi ^ 2 * q0 * q1
                    'end of Torus()(item(35))
				Case 36
					strans1 = "Area ="
					strsum1 = (1 / 2) * (q0 - -q1) * q2
                    'end of Trapezoid()(item(36))
				Case 37
					strans1 = "Volume ="
					strsum1 = (1 / 2) * q0 * q1 * q2
                    'end of Wedge,triangular()(item(37))
				Case 38
					strans1 = "Volume ="
					strans2 = "Surface Area ="
					strsum1 = 0.1179 * Val(q0) ^ 3
					strsum2 = 1.7321 * Val(q0) ^ 2
                    'end of Truncated Octagon()(item(38))
				Case 39
					strans1 = "Volume ="
					strans2 = "Surface Area ="
					strsum1 = (2 / 3) * Val(q1) * Val(q0) ^ 2
					pz = 2 * Val(q0) * Val(q1)
					strsum2 = pz + pi / 2 * Val(q0) ^ 2 + pi / 2 * Val(q0) * Sqrt(Val(q1) ^ 2 + Val(q0) ^ 2)
                    'end of G-4()(item(39))
				Case 40
					strans1 = "Volume ="
					strans2 = "Surface Area ="
					strsum1 = 0.1179 * Val(q0) ^ 3
					strsum2 = 1.7321 * Val(q0) ^ 2
                    'end of 1/32()(item(40))
				Case 41
					strans1 = "Volume ="
					strans2 = "Surface Area ="
					strsum1 = Val(q0) ^ 3
					strsum2 = 6 * Val(q0) ^ 2
                    'end of Cube()(item(41))
				Case 42
					strans1 = "Volume ="
					strans2 = "Surface Area ="
					strsum1 = 3.0792 * Val(q0) ^ 3
					strsum2 = 11.3137 * Val(q0) ^ 2
                    'end of Rhombic Dodecahedron()(item(42))
				Case 43
					strans1 = "Volume ="
					strans2 = "Surface Area ="
					strsum1 = 7.6631 * Val(q0) ^ 3
					strsum2 = 20.6458 * Val(q0) ^ 2
                    'end of Regular Dodecahedron()(item(43))
			End Select
		End With
' Every case falls through to this label, so error_pro runs after a normal result too.
error_handler: 
		Call error_pro()
	End Sub
	''' <summary>
	''' Column 0 holds the component names, followed by one column per feed stream and then one per
	''' product stream. With 2 feeds and 3 products there are 6 columns: feeds in 1-2 and products
	''' in 3-5. Row 0 holds the headers.
	''' </summary>
	Public Sub grid_display()
		Dim j As Integer
		With MainForm.DefInstance
			
			.AxMSFlexGrid_heat.Cols = Val(.fstreams.Text) + Val(.pstreams.Text) + 1
			' ghcols must be at least 1, because row ghcols - 1 is written below.
			.AxMSFlexGrid_heat.Rows = 1000 + ghcols
			heat_total_columns = Val(.fstreams.Text) + Val(.pstreams.Text) + 1
			
			
			' wid_col makes the header setup run only once. Without it, each call would widen
			' every stream column by another 1500 twips.
			If wid_col = 0 Then
				
				For k = 1 To Val(.fstreams.Text)
					.AxMSFlexGrid_heat.Col = k
					.AxMSFlexGrid_heat.Row = 0
					.AxMSFlexGrid_heat.Text = "Feed stream " & CStr(k)
					.AxMSFlexGrid_heat.set_ColWidth(k, .AxMSFlexGrid_heat.get_ColWidth(k) + 1500)
				Next k
				For j = 1 To Val(.pstreams.Text)
					.AxMSFlexGrid_heat.Col = Val(.fstreams.Text) + j
					.AxMSFlexGrid_heat.Row = 0
					.AxMSFlexGrid_heat.Text = "Product stream " & CStr(j)
					.AxMSFlexGrid_heat.set_ColWidth(j + Val(.fstreams.Text), .AxMSFlexGrid_heat.get_ColWidth(j + Val(.fstreams.Text)) + 1500)
				Next j
				wid_col = 1
			End If
			.AxMSFlexGrid_heat.Col = 0
			.AxMSFlexGrid_heat.Row = ghcols - 1
			.AxMSFlexGrid_heat.Text = .com_name.Text
			fz = ghcols - 1
			
			.AxMSFlexGrid_heat.Col = Val(.nstream.Text)
			.AxMSFlexGrid_heat.Row = ghcols - 1
			' The heat for this entry is the product of the three inputs, e.g. 2 * 4.2 * 10 = 84.
			.AxMSFlexGrid_heat.Text = CStr(Val(._Text5_1.Text) * Val(._Text5_2.Text) * Val(.Temp_change.Text))
			' "- -" adds, so _Text5_5 keeps a running feed total across calls. CDbl reads back the
			' text just written to the cell.
			._Text5_5.Text = CStr(Val(._Text5_5.Text) - -CDbl(.AxMSFlexGrid_heat.Text))
			' feed(1, n) takes the running total at this call. next_comp_Click sets _Text5_5 back to
			' 0 for each new stream, so it holds this stream's entries only. feed must be sized for
			' at least fstreams columns.
			feed(1, Val(.nstream.Text)) = Val(._Text5_5.Text)
		End With
	End Sub
	Public Sub gridprod()
        With MainForm.DefInstance
            .AxMSFlexGrid_heat.Col = 0
            .AxMSFlexGrid_heat.Row = prow
            .AxMSFlexGrid_heat.Text = .com_name.Text
            ' Product columns sit after the feed columns, so with 2 feeds, product stream 1 is
            ' column 3.
            .AxMSFlexGrid_heat.Col = Val(.fstreams.Text) - -Val(.nstream.Text)
            .AxMSFlexGrid_heat.Row = prow
            .AxMSFlexGrid_heat.Text = CStr(Val(._Text5_1.Text) * Val(._Text5_2.Text) * Val(.Temp_change.Text))
            ._Text5_6.Text = CStr(Val(._Text5_6.Text) - -CDbl(.AxMSFlexGrid_heat.Text))
            ' prod(1, n) takes the running product total from _Text5_6 in the same way. prod must
            ' be sized for at least pstreams columns.
            prod(1, Val(.nstream.Text)) = Val(._Text5_6.Text)
            procount = procount + 1
        End With
	End Sub
	Public Sub hsolution()
		Dim TOTALf As Double
		Dim totapro As Double
		Dim j As Integer
		Dim Succeed As Boolean
		
		With MainForm.DefInstance
			' The summary block uses rows t_rows+3 to t_rows+8, so t_rows + 8 must be below the
			' grid's row count.
			.AxMSFlexGrid_heat.Row = t_rows + 3
			.AxMSFlexGrid_heat.Col = 0
			.AxMSFlexGrid_heat.Text = "Feed Totals"
			For j = 1 To Val(.fstreams.Text)
				TOTALf = feed(1, j) + TOTALf
				.AxMSFlexGrid_heat.Row = t_rows + 3
				.AxMSFlexGrid_heat.Col = j
				.AxMSFlexGrid_heat.Text = Format(feed(1, j), strunit_set)
			Next j
			.AxMSFlexGrid_heat.Row = t_rows + 4
			.AxMSFlexGrid_heat.Col = 0
			.AxMSFlexGrid_heat.Text = "Total Feed"
			.AxMSFlexGrid_heat.Col = 1
			.AxMSFlexGrid_heat.Row = t_rows + 4
			.AxMSFlexGrid_heat.Text = Format(TOTALf, strunit_set)
			.AxMSFlexGrid_heat.Row = t_rows + 5
			.AxMSFlexGrid_heat.Col = 0
			.AxMSFlexGrid_heat.Text = "Prod. Totals"
			' CInt raises an error on non-numeric text where Val would return 0, and this routine
			' has no error handler.
			For j = 1 To CInt(.pstreams.Text)
				totapro = prod(1, j) + totapro
				.AxMSFlexGrid_heat.Row = t_rows + 5
				.AxMSFlexGrid_heat.Col = Val(.fstreams.Text) + j
				.AxMSFlexGrid_heat.Text = Format(prod(1, j), strunit_set)
			Next j
			.AxMSFlexGrid_heat.Row = t_rows + 6
			.AxMSFlexGrid_heat.Col = 0
			.AxMSFlexGrid_heat.Text = "TotalProd."
			.AxMSFlexGrid_heat.Col = 1
			.AxMSFlexGrid_heat.Row = t_rows + 6
			.AxMSFlexGrid_heat.Text = Format(totapro, strunit_set)
			.AxMSFlexGrid_heat.Row = t_rows + 7
			.AxMSFlexGrid_heat.Col = 0
			.AxMSFlexGrid_heat.Text = "Phase Change"
			.AxMSFlexGrid_heat.Col = 1
			.AxMSFlexGrid_heat.Row = t_rows + 7
            .AxMSFlexGrid_heat.Text = Format(Val(._Text5_7.Text), strunit_set)
			.AxMSFlexGrid_heat.Row = t_rows + 8
			.AxMSFlexGrid_heat.Col = 0
			.AxMSFlexGrid_heat.Text = "Total Heat"
			.AxMSFlexGrid_heat.Col = 1
			.AxMSFlexGrid_heat.Row = t_rows + 8
            ' Net heat = products - feeds - phase change, e.g. 800 - 500 - 100 = 200.
            .AxMSFlexGrid_heat.Text = Format(totapro - TOTALf - Val(._Text5_7.Text), strunit_set)
		End With
		Succeed = True
		' error_pro is called every time this routine completes.
		Call error_pro()
	End Sub
End Module
