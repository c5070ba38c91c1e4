' Sets how many actions each board cell gets for the current turn, and shows a popup with a base's
' details. CheckForActions walks the whole 60 by 30 FieldState grid. It gives an ActionsLeft
' allowance by UnitClass only to the states handled for the current value of BlueTurn, then zeroes
' it wherever Energy is 0. ShowBaseInfo colours and fills FormBaseInfo's label in the selected
' Language. It counts matching cells near the base and places the form above that cell.
Partial Module script

	''' <summary>
	''' A cell whose state matches no case keeps its previous ActionsLeft. So does a cell whose
	''' state belongs to the other turn, or whose UnitClass is not listed.
	''' </summary>
	Public Sub CheckForActions()
		
		Dim Col As Integer
		Dim Row As Integer
		For Col = 0 To 59
			For Row = 0 To 29
				
				Select Case FieldState(Col, Row)
					Case 0, 6, 12, 13, 14, 15 
						
						' These states are cleared on every call, whichever turn it is.
						ActionsLeft(Col, Row) = 0
						
					Case 1, 4
						
						If BlueTurn Then
							Select Case UnitClass(Col, Row)
								Case 0
									ActionsLeft(Col, Row) = 4
								Case 1
									ActionsLeft(Col, Row) = 3
								Case 2
									ActionsLeft(Col, Row) = 2
							End Select
						End If
						
					Case 2, 5
						
						If BlueTurn Then
							Select Case UnitClass(Col, Row)
								Case 3
									ActionsLeft(Col, Row) = 3
								Case 4
									ActionsLeft(Col, Row) = 2
								Case 5
									ActionsLeft(Col, Row) = 1
							End Select
						End If
						
					Case 16, 17
						
						If BlueTurn Then
							ActionsLeft(Col, Row) = 3
						End If
						
					Case 3
						
						' VB's And evaluates both operands, so the Resources lookup runs on either
						' turn. The cell gets one action only when its base holds at least
						' UnitCostsMin.
						If BlueTurn And _
								Resources(GetBaseNumber(Col, Row)) >= UnitCostsMin Then
							ActionsLeft(Col, Row) = 1
						End If
						
					Case 7, 10
						
						If Not BlueTurn Then
							Select Case UnitClass(Col, Row)
								Case 0
									ActionsLeft(Col, Row) = 4
								Case 1
									ActionsLeft(Col, Row) = 3
								Case 2
									ActionsLeft(Col, Row) = 2
							End Select
						End If
						
					Case 8, 11
						
						If Not BlueTurn Then
							Select Case UnitClass(Col, Row)
								Case 3
									ActionsLeft(Col, Row) = 3
								Case 4
									ActionsLeft(Col, Row) = 2
								Case 5
									ActionsLeft(Col, Row) = 1
							End Select
						End If
						
					Case 18, 19
						
						If Not BlueTurn Then
							ActionsLeft(Col, Row) = 3
						End If
						
					Case 9
						
						If Not BlueTurn And _
								Resources(GetBaseNumber(Col, Row)) >= UnitCostsMin Then
							ActionsLeft(Col, Row) = 1
						End If
						
				End Select
				
				' This runs after the first Select, so it overrides the allowance just given, on
				' either turn. For example, a class 0 unit in state 1 on Blue's turn gets 4
				' actions, then 0 if its Energy is 0.
				Select Case FieldState(Col, Row)
					Case 1, 2, 7, 8, 16, 18
						
						If Energy(Col, Row) = 0 Then ActionsLeft(Col, Row) = 0
						
				End Select
				
			Next
		Next
		
	End Sub
	
	Public Sub ShowBaseInfo(ByVal Col, ByVal Row)
		
		' For a state outside these groups the label keeps the colour from an earlier call.
		If FieldState(Col, Row) = 3 Or FieldState(Col, Row) = 4 Or FieldState(Col, Row) = 5 Or FieldState(Col, Row) = 17 Then
			FormBaseInfo.LabelBaseInfo.ForeColor = ColorTranslator.FromOle(&HC00000)
		ElseIf FieldState(Col, Row) = 9 Or FieldState(Col, Row) = 10 Or FieldState(Col, Row) = 11 Or FieldState(Col, Row) = 19 Then
			FormBaseInfo.LabelBaseInfo.ForeColor = ColorTranslator.FromOle(&HC0)
		ElseIf FieldState(Col, Row) = 13 Then
			FormBaseInfo.LabelBaseInfo.ForeColor = Color.Black
		End If
		If FieldState(Col, Row) = 13 Then
			Select Case Language
				Case 0
					FormBaseInfo.LabelBaseInfo.Text = My.Resources.UnassociatedBase0
				Case 1
					FormBaseInfo.LabelBaseInfo.Text = My.Resources.UnassociatedBase1
				Case 2
					FormBaseInfo.LabelBaseInfo.Text = My.Resources.UnassociatedBase2
				Case 3
					FormBaseInfo.LabelBaseInfo.Text = My.Resources.UnassociatedBase3
			End Select
		Else
			
			Dim c As Integer
			Dim r As Integer
			Dim Result As Integer
			
			Result = 0
			
			For c = 0 To 59
				For r = 0 To 29
					' The window is a 15 by 15 square centred on the base, including the base
					' cell, and clipped at the board edge by the loop bounds. If the base's state
					' is in neither group, Result stays 0.
					If c >= Col - 7 And c <= Col + 7 And _
							r >= Row - 7 And r <= Row + 7 Then
						If FieldState(Col, Row) = 3 Or FieldState(Col, Row) = 4 Or FieldState(Col, Row) = 5 Or FieldState(Col, Row) = 17 Then
							Select Case FieldState(c, r)
								Case 0, 1, 2, 14, 16
									Result = Result + 1
							End Select
						ElseIf FieldState(Col, Row) = 9 Or FieldState(Col, Row) = 10 Or FieldState(Col, Row) = 11 Or FieldState(Col, Row) = 19 Then
							Select Case FieldState(c, r)
								Case 6, 7, 8, 15, 18
									Result = Result + 1
							End Select
						End If
					End If
				Next
			Next
			
			Select Case Language
				Case 0
					' The supply rate is Int(Result ^ 2 / 501.76). For example, 50 cells give 2500
					' / 501.76 = 4.98, shown as 4 %, and a full window of 225 cells gives 100 %.
					' If Language is outside 0 to 3, the text is left unchanged.
					FormBaseInfo.LabelBaseInfo.Text = My.Resources.Base0 & vbNewLine & My.Resources.Resources0 & ": " & CStr(Resources(GetBaseNumber(Col, Row))) & vbNewLine & My.Resources.AssociatedFields0 & ": " & CStr(Result) & vbNewLine & My.Resources.SupplyRate0 & ": " & CStr(Int(Result ^ 2 / 501.76)) & " %"
				Case 1
					FormBaseInfo.LabelBaseInfo.Text = My.Resources.Base1 & vbNewLine & My.Resources.Resources1 & ": " & CStr(Resources(GetBaseNumber(Col, Row))) & vbNewLine & My.Resources.AssociatedFields1 & ": " & CStr(Result) & vbNewLine & My.Resources.SupplyRate1 & ": " & CStr(Int(Result ^ 2 / 501.76)) & " %"
				Case 2
					FormBaseInfo.LabelBaseInfo.Text = My.Resources.Base2 & vbNewLine & My.Resources.Resources2 & ": " & CStr(Resources(GetBaseNumber(Col, Row))) & vbNewLine & My.Resources.AssociatedFields2 & ": " & CStr(Result) & vbNewLine & My.Resources.SupplyRate2 & ": " & CStr(Int(Result ^ 2 / 501.76)) & " %"
				Case 3
					FormBaseInfo.LabelBaseInfo.Text = My.Resources.Base3 & vbNewLine & My.Resources.Resources3 & ": " & CStr(Resources(GetBaseNumber(Col, Row))) & vbNewLine & My.Resources.AssociatedFields3 & ": " & CStr(Result) & vbNewLine & My.Resources.SupplyRate3 & ": " & CStr(Int(Result ^ 2 / 501.76)) & " %"
			End Select
			
		End If
		' The form is 200 * sf wide and sits one form height above the field. Its left offset of
		' 100 * sf - FieldSideLength / 2 lines the form's midpoint up with the field's midpoint.
		FormBaseInfo.SetBounds(Field(Col, Row).left - (100 * sf - FieldSideLength / 2), Field(Col, Row).top - (50 * sf), 200 * sf, 50 * sf)
		FormBaseInfo.Show()
		' Mono's X11 driver gives the key focus to a form it shows and, unlike Windows, keeps it
		' there after Hide or a click on the board; the board takes it back so its keys still work.
		FormGame.Focus()
		
	End Sub

End Module
