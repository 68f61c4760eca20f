' Sets up the main form's input area for the chosen problem type. It hides every force, distance
' and angle label and text box, then shows only the set that the problem needs and relabels it.
' Labels and boxes go together by index: _L7_n pairs with txt_f(n+1), _dis_x_n with txt_x(n+1),
' and _Lab_an_n with txt_a(n+1). In every case the number of labels shown matches the number of
' boxes shown.
Option Strict Off
Option Explicit On
Partial Module mod_common
	Public Sub setup_forces(ByVal intmathder As Integer)
		' Any run-time error while updating the controls jumps to the error_pro label at the end.
		On Error GoTo error_pro
		
		With MainForm.DefInstance
			'''''''''''''''---------FOR LABELS
			._Lab_an_0.Visible = False
			._Lab_an_1.Visible = False
			._Lab_an_2.Visible = False
			._Lab_an_3.Visible = False
			._Lab_an_4.Visible = False
			' No case below shows _Lab_an_4 or _Lab_an_5, nor txt_a5, txt_a6, _dis_x_3 to _dis_x_5
			' or txt_x4 to txt_x6, so these stay hidden for every value.
			._Lab_an_5.Visible = False
			
			'''''''''''''''--------- FOR LABELS
			._L7_0.Visible = False
			._L7_1.Visible = False
			._L7_2.Visible = False
			._L7_3.Visible = False
			._L7_4.Visible = False
			._L7_5.Visible = False
			
			'''''''''''''''----------------FOR TEXTBOX
			._dis_x_0.Visible = False
			._dis_x_1.Visible = False
			._dis_x_2.Visible = False
			._dis_x_3.Visible = False
			._dis_x_4.Visible = False
			._dis_x_5.Visible = False
			
			.txt_f1.Visible = False
			.txt_f2.Visible = False
			.txt_f3.Visible = False
			.txt_f4.Visible = False
			.txt_f5.Visible = False
			.txt_f6.Visible = False
			
			.txt_a1.Visible = False
			.txt_a2.Visible = False
			.txt_a3.Visible = False
			.txt_a4.Visible = False
			.txt_a5.Visible = False
			.txt_a6.Visible = False
			
			.txt_x1.Visible = False
			.txt_x2.Visible = False
			.txt_x3.Visible = False
			.txt_x4.Visible = False
			.txt_x5.Visible = False
			.txt_x6.Visible = False
			
			'SHOW THE CONTROLS FOR THE SELECTED PROBLEM
			Select Case intmathder
				Case 0 '''--------------FREE FORCE------------
					' Case 0 uses six forces, three distances, and the third and fourth angle
					' inputs.
					._Lab_an_2.Visible = True
					._Lab_an_3.Visible = True
					
					.txt_f1.Visible = True
					.txt_f2.Visible = True
					.txt_f3.Visible = True
					.txt_f4.Visible = True
					.txt_f5.Visible = True
					.txt_f6.Visible = True
					
					._L7_0.Visible = True
					._L7_1.Visible = True
					._L7_2.Visible = True
					._L7_3.Visible = True
					._L7_4.Visible = True
					._L7_5.Visible = True
					
					._dis_x_0.Visible = True
					._dis_x_1.Visible = True
					._dis_x_2.Visible = True
					
					.txt_x1.Visible = True
					.txt_x2.Visible = True
					.txt_x3.Visible = True
					
					.txt_a3.Visible = True
					.txt_a4.Visible = True
					
					._L7_0.Text = "Fav ="
					._L7_1.Text = "Fah ="
					._L7_2.Text = "F1 ="
					._L7_3.Text = "F2 ="
					._L7_4.Text = "Fbv ="
					._L7_5.Text = "Fbh ="
					
					._Lab_an_2.Text = "Angle 3 ="
					._Lab_an_3.Text = "Angle 4 ="
					
					._dis_x_0.Text = "x1 ="
					._dis_x_1.Text = "x2 ="
					._dis_x_2.Text = "x3 ="
				Case 1 '''--------SIMPLE SUPPORT--------
					._Lab_an_2.Visible = True
					._Lab_an_3.Visible = True
					
					' Case 1 has the same layout as case 0 but with only five forces, so _L7_5 and
					' txt_f6 stay hidden.
					.txt_f1.Visible = True
					.txt_f2.Visible = True
					.txt_f3.Visible = True
					.txt_f4.Visible = True
					.txt_f5.Visible = True
					
					._L7_0.Visible = True
					._L7_1.Visible = True
					._L7_2.Visible = True
					._L7_3.Visible = True
					._L7_4.Visible = True
					
					._dis_x_0.Visible = True
					._dis_x_1.Visible = True
					._dis_x_2.Visible = True
					
					.txt_x1.Visible = True
					.txt_x2.Visible = True
					.txt_x3.Visible = True
					
					.txt_a3.Visible = True
					.txt_a4.Visible = True
					
					._L7_0.Text = "Fv1 ="
					._L7_1.Text = "Fh1 ="
					._L7_2.Text = "F1 ="
					._L7_3.Text = "F2 ="
					._L7_4.Text = "Fv2 ="
					
					._dis_x_0.Text = "x1 ="
					._dis_x_1.Text = "x2 ="
					._dis_x_2.Text = "x3 ="
					
					._Lab_an_2.Text = "Angle 3 ="
					._Lab_an_3.Text = "Angle 4 ="
				Case 2 ''' ------------------UDL-------------------
					
					' Case 2 needs three values and a single length, so only the first box of each
					' group is shown.
					.txt_f1.Visible = True
					.txt_f2.Visible = True
					.txt_f3.Visible = True
					
					.txt_x1.Visible = True
					
					._dis_x_0.Visible = True
					._dis_x_0.Text = "L = "
					
					._L7_0.Visible = True
					._L7_1.Visible = True
					._L7_2.Visible = True
					
					._L7_0.Text = "Ra ="
					._L7_1.Text = "Rb ="
					._L7_2.Text = "qo ="
				Case 3 ''''------------CONCENTRATED FORCE LOAD-----------
					' Cases 3 and 4 share one layout: three values and two distances a and b. They
					' differ only in the caption of the third label, P here and qo in case 4.
					.txt_f1.Visible = True
					.txt_f2.Visible = True
					.txt_f3.Visible = True
					
					.txt_x1.Visible = True
					.txt_x2.Visible = True
					
					._dis_x_0.Visible = True
					._dis_x_1.Visible = True
					._dis_x_0.Text = "a = "
					._dis_x_1.Text = "b = "
					
					._L7_0.Visible = True
					._L7_1.Visible = True
					._L7_2.Visible = True
					
					._L7_0.Text = "Ra ="
					._L7_1.Text = "Rb ="
					._L7_2.Text = "P ="
				Case 4 ''---------------simple trapezoidal load ----------------
					.txt_f1.Visible = True
					.txt_f2.Visible = True
					.txt_f3.Visible = True
					
					.txt_x1.Visible = True
					.txt_x2.Visible = True
					
					._dis_x_0.Visible = True
					._dis_x_1.Visible = True
					
					._dis_x_0.Text = "a = "
					._dis_x_1.Text = "b = "
					
					._L7_0.Visible = True
					._L7_1.Visible = True
					._L7_2.Visible = True
					
					._L7_0.Text = "Ra ="
					._L7_1.Text = "Rb ="
					._L7_2.Text = "qo ="
				Case 5 ''''' ------FREE FORCE IN 2 PLANE(x & y) (Fx=0)
					' Case 5 matches case 0 for forces and distances but shows no angle labels or
					' angle boxes.
					.txt_f1.Visible = True
					.txt_f2.Visible = True
					.txt_f3.Visible = True
					.txt_f4.Visible = True
					.txt_f5.Visible = True
					.txt_f6.Visible = True
					
					._L7_0.Visible = True
					._L7_1.Visible = True
					._L7_2.Visible = True
					._L7_3.Visible = True
					._L7_4.Visible = True
					._L7_5.Visible = True
					
					._dis_x_0.Visible = True
					._dis_x_1.Visible = True
					._dis_x_2.Visible = True
					
					.txt_x1.Visible = True
					.txt_x2.Visible = True
					.txt_x3.Visible = True
					
					._L7_0.Text = "Fav ="
					._L7_1.Text = "Fah ="
					._L7_2.Text = "F1 ="
					._L7_3.Text = "F2 ="
					._L7_4.Text = "Fbv ="
					._L7_5.Text = "Fbh ="
					
					._dis_x_0.Text = "x1 ="
					._dis_x_1.Text = "x2 ="
					._dis_x_2.Text = "x3 ="
				Case 7 ' CONCURRENT FORCE SYSTEM IN PLANE (X,Y)
					' Case 7 shows six forces and three angles, the first three angle inputs, and
					' no distances.
					._Lab_an_0.Visible = True
					._Lab_an_1.Visible = True
					._Lab_an_2.Visible = True
					
					.txt_f1.Visible = True
					.txt_f2.Visible = True
					.txt_f3.Visible = True
					.txt_f4.Visible = True
					.txt_f5.Visible = True
					.txt_f6.Visible = True
					
					._L7_0.Visible = True
					._L7_1.Visible = True
					._L7_2.Visible = True
					._L7_3.Visible = True
					._L7_4.Visible = True
					._L7_5.Visible = True
					
					.txt_a1.Visible = True
					.txt_a2.Visible = True
					.txt_a3.Visible = True
					
					._L7_0.Text = "F1 ="
					._L7_1.Text = "F2 ="
					._L7_2.Text = "F3 ="
					._L7_3.Text = "F4 ="
					._L7_4.Text = "F5 ="
					._L7_5.Text = "F6 ="
					
					._Lab_an_0.Text = "Angle 1 ="
					._Lab_an_1.Text = "Angle 2 ="
					._Lab_an_2.Text = "Angle 3 ="
				Case 6 '' CONCURRENT FORCE SYSTEM IN SPACE (X,Y,Z)
					' Case 6 shows three forces and two angles, with no distance inputs.
					._Lab_an_0.Visible = True
					._Lab_an_1.Visible = True
					
					.txt_f1.Visible = True
					.txt_f2.Visible = True
					.txt_f3.Visible = True
					
					._L7_0.Visible = True
					._L7_1.Visible = True
					._L7_2.Visible = True
					
					._L7_0.Text = "F1 ="
					._L7_1.Text = "F2 ="
					._L7_2.Text = "F3 ="
					
					._Lab_an_0.Text = "Angle 1 ="
					._Lab_an_1.Text = "Angle 2 ="
					
					.txt_a1.Visible = True
					.txt_a2.Visible = True
				Case Else
			End Select
			
			
		End With
' Handler target for the On Error statement at the top of the routine.
error_pro: 
		Call error_pro()
	End Sub
End Module
