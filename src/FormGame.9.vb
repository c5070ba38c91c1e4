' Sends a click on any of the picture boxes named PictureBoxField271 through PictureBoxField540 to
' script.Action as a fixed row and column, covering rows 9 to 17 of a 30-column grid. Control runs
' from Windows Forms, which raises Click on the control. The Handles clause then routes it to the
' single method named for that control, which makes one call with two literal arguments. The only
' shared member the handlers touch is script. None of them reads the control, keeps a count or
' changes a field, so each click produces a call that does not depend on any earlier click. None
' of them tests a condition before calling, so repeated clicks on one cell, or clicks in any
' order, each reach script.Action.
Partial Public Class FormGame
	Inherits Form

	''' <summary>
	''' Every handler in this file hard-codes its cell as script.Action(row, column), with the row
	''' first. The field number N and the cell agree by row = (N - 1) \ 30 and column = (N - 1) Mod
	''' 30, so PictureBoxField271 gives (270 \ 30, 270 Mod 30) = (9, 0). Keep that rule when adding,
	''' renaming or copying a handler. The arguments are literals and do not follow the control's
	''' position, so moving a picture box in the designer leaves its reported cell unchanged.
	''' </summary>
	Private Sub PictureBoxField271_Click(sender As Object, e As EventArgs) Handles PictureBoxField271.Click
		' This call runs on the UI thread inside the Click event. Nothing here catches an
		' exception from script.Action, so one thrown there leaves this handler and reaches the
		' form's message loop. The same holds for every handler below.
		script.Action(9, 0)
	End Sub

	''' <summary>
	''' The Handles clause binds this method to the control it names, which must be declared
	''' WithEvents. Renaming the control without renaming the clause stops the build. Pointing the
	''' clause at a different field compiles without complaint and sends that field's clicks to this
	''' cell instead.
	''' </summary>
	Private Sub PictureBoxField272_Click(sender As Object, e As EventArgs) Handles PictureBoxField272.Click
		' Field 272 gives (272 - 1) \ 30 = 9 and (272 - 1) Mod 30 = 1. Going back the other way, 9
		' * 30 + 1 + 1 = 272 confirms that the literal pair and the control name still agree.
		script.Action(9, 1)
	End Sub

	''' <summary>
	''' The sender and e parameters are never read, so the control that raised the event cannot
	''' change the cell passed on. Only the one-method-per-control layout keeps the cells apart. If
	''' two handlers ever name the same control, one click reports two cells.
	''' </summary>
	Private Sub PictureBoxField273_Click(sender As Object, e As EventArgs) Handles PictureBoxField273.Click
		' (273 - 1) \ 30 = 9 and (273 - 1) Mod 30 = 2. Within row 9 the column is always the field
		' number minus 271, here 273 - 271 = 2.
		script.Action(9, 2)
	End Sub

	''' <summary>
	''' Because the body ignores both parameters, calling PictureBoxField274_Click(Nothing, Nothing)
	''' from inside the class reports (9, 3) exactly as a real click on the control would.
	''' </summary>
	Private Sub PictureBoxField274_Click(sender As Object, e As EventArgs) Handles PictureBoxField274.Click
		' Reverse check for field 274: 9 * 30 + 3 + 1 = 274. If a handler is copied and only its
		' Handles clause is edited, this check fails, which shows the literals were left
		' unchanged.
		script.Action(9, 3)
	End Sub

	Private Sub PictureBoxField275_Click(sender As Object, e As EventArgs) Handles PictureBoxField275.Click
		' The call is made as a statement, so any value script.Action may return is not used here.
		' Field 275 gives 274 - 270 = 4 as its column.
		script.Action(9, 4)
	End Sub

	Private Sub PictureBoxField276_Click(sender As Object, e As EventArgs) Handles PictureBoxField276.Click
		' script is read each time the click arrives and is not captured when the form is built,
		' so a later click on field 276 goes to whatever script refers to at that moment. The cell
		' is (9, 5).
		script.Action(9, 5)
	End Sub

	Private Sub PictureBoxField277_Click(sender As Object, e As EventArgs) Handles PictureBoxField277.Click
		' Field 277 gives (276 \ 30, 276 Mod 30) = (9, 6). Renaming this method alone changes
		' nothing at run time, because the Handles clause, not the method name, ties it to the
		' control.
		script.Action(9, 6)
	End Sub

	Private Sub PictureBoxField278_Click(sender As Object, e As EventArgs) Handles PictureBoxField278.Click
		' Field 278 gives (277 \ 30, 277 Mod 30) = (9, 7).
		script.Action(9, 7)
	End Sub

	Private Sub PictureBoxField279_Click(sender As Object, e As EventArgs) Handles PictureBoxField279.Click
		' Field 279 gives (278 \ 30, 278 Mod 30) = (9, 8), which is the last cell before the
		' two-digit column values begin.
		script.Action(9, 8)
	End Sub

	''' <summary>
	''' Field 280 works out to (279 \ 30, 279 Mod 30) = (9, 9). This gives a quick check that the
	''' column follows the last two digits minus one only while the row stays 9.
	''' </summary>
	Private Sub PictureBoxField280_Click(sender As Object, e As EventArgs) Handles PictureBoxField280.Click
		' Reverse check: 9 * 30 + 9 + 1 = 280, so column 9 and row 9 both agree with the control
		' name.
		script.Action(9, 9)
	End Sub

	Private Sub PictureBoxField281_Click(sender As Object, e As EventArgs) Handles PictureBoxField281.Click
		' Field 281 gives 280 Mod 30 = 10. This is the first handler in row 9 whose column has two
		' digits, which makes it an easy place to spot a mistyped literal.
		script.Action(9, 10)
	End Sub

	Private Sub PictureBoxField282_Click(sender As Object, e As EventArgs) Handles PictureBoxField282.Click
		script.Action(9, 11)
	End Sub

	Private Sub PictureBoxField283_Click(sender As Object, e As EventArgs) Handles PictureBoxField283.Click
		script.Action(9, 12)
	End Sub

	Private Sub PictureBoxField284_Click(sender As Object, e As EventArgs) Handles PictureBoxField284.Click
		script.Action(9, 13)
	End Sub

	Private Sub PictureBoxField285_Click(sender As Object, e As EventArgs) Handles PictureBoxField285.Click
		script.Action(9, 14)
	End Sub

	Private Sub PictureBoxField286_Click(sender As Object, e As EventArgs) Handles PictureBoxField286.Click
		script.Action(9, 15)
	End Sub

	Private Sub PictureBoxField287_Click(sender As Object, e As EventArgs) Handles PictureBoxField287.Click
		script.Action(9, 16)
	End Sub

	Private Sub PictureBoxField288_Click(sender As Object, e As EventArgs) Handles PictureBoxField288.Click
		script.Action(9, 17)
	End Sub

	Private Sub PictureBoxField289_Click(sender As Object, e As EventArgs) Handles PictureBoxField289.Click
		script.Action(9, 18)
	End Sub

	Private Sub PictureBoxField290_Click(sender As Object, e As EventArgs) Handles PictureBoxField290.Click
		' Field 290 gives (289 \ 30, 289 Mod 30) = (9, 19). The column is 19, not 20, because
		' fields count from one.
		script.Action(9, 19)
	End Sub

	Private Sub PictureBoxField291_Click(sender As Object, e As EventArgs) Handles PictureBoxField291.Click
		' Field 291 gives 290 Mod 30 = 20. Its reverse, 9 * 30 + 20 + 1, is 291.
		script.Action(9, 20)
	End Sub

	Private Sub PictureBoxField292_Click(sender As Object, e As EventArgs) Handles PictureBoxField292.Click
		script.Action(9, 21)
	End Sub

	Private Sub PictureBoxField293_Click(sender As Object, e As EventArgs) Handles PictureBoxField293.Click
		script.Action(9, 22)
	End Sub

	Private Sub PictureBoxField294_Click(sender As Object, e As EventArgs) Handles PictureBoxField294.Click
		script.Action(9, 23)
	End Sub

	Private Sub PictureBoxField295_Click(sender As Object, e As EventArgs) Handles PictureBoxField295.Click
		script.Action(9, 24)
	End Sub

	Private Sub PictureBoxField296_Click(sender As Object, e As EventArgs) Handles PictureBoxField296.Click
		script.Action(9, 25)
	End Sub

	Private Sub PictureBoxField297_Click(sender As Object, e As EventArgs) Handles PictureBoxField297.Click
		script.Action(9, 26)
	End Sub

	Private Sub PictureBoxField298_Click(sender As Object, e As EventArgs) Handles PictureBoxField298.Click
		' Field 298 gives (297 \ 30, 297 Mod 30) = (9, 27).
		script.Action(9, 27)
	End Sub

	Private Sub PictureBoxField299_Click(sender As Object, e As EventArgs) Handles PictureBoxField299.Click
		' Field 299 gives (298 \ 30, 298 Mod 30) = (9, 28), the next-to-last column, so only field
		' 300 remains in row 9.
		script.Action(9, 28)
	End Sub

	''' <summary>
	''' Field 300 is still row 9 because field numbers count from one while rows and columns count
	''' from zero: (300 - 1) \ 30 = 9 and (300 - 1) Mod 30 = 29. This is the last column of the row.
	''' </summary>
	Private Sub PictureBoxField300_Click(sender As Object, e As EventArgs) Handles PictureBoxField300.Click
		' Reverse check: 9 * 30 + 29 + 1 = 300, the highest field number that can carry row 9.
		script.Action(9, 29)
	End Sub

	''' <summary>
	''' The row changes here, not at field 300: (301 - 1) \ 30 = 10 and (301 - 1) Mod 30 = 0. A
	''' handler that kept row 9 or passed column 30 would send a cell outside the 30-column layout
	''' every other handler follows.
	''' </summary>
	Private Sub PictureBoxField301_Click(sender As Object, e As EventArgs) Handles PictureBoxField301.Click
		' Reverse check: 10 * 30 + 0 + 1 = 301. Every row in this block starts at a field number
		' of the form 30 * row + 1, so the row starts fall at 301, 331, 361 and so on, up to 511.
		script.Action(10, 0)
	End Sub

	Private Sub PictureBoxField302_Click(sender As Object, e As EventArgs) Handles PictureBoxField302.Click
		' Field 302 gives (301 \ 30, 301 Mod 30) = (10, 1). Within row 10 the column is the field
		' number minus 301.
		script.Action(10, 1)
	End Sub

	Private Sub PictureBoxField303_Click(sender As Object, e As EventArgs) Handles PictureBoxField303.Click
		script.Action(10, 2)
	End Sub

	Private Sub PictureBoxField304_Click(sender As Object, e As EventArgs) Handles PictureBoxField304.Click
		script.Action(10, 3)
	End Sub

	Private Sub PictureBoxField305_Click(sender As Object, e As EventArgs) Handles PictureBoxField305.Click
		script.Action(10, 4)
	End Sub

	Private Sub PictureBoxField306_Click(sender As Object, e As EventArgs) Handles PictureBoxField306.Click
		script.Action(10, 5)
	End Sub

	Private Sub PictureBoxField307_Click(sender As Object, e As EventArgs) Handles PictureBoxField307.Click
		script.Action(10, 6)
	End Sub

	Private Sub PictureBoxField308_Click(sender As Object, e As EventArgs) Handles PictureBoxField308.Click
		' Field 308 gives 307 - 300 = 7 as its column, in row 10.
		script.Action(10, 7)
	End Sub

	Private Sub PictureBoxField309_Click(sender As Object, e As EventArgs) Handles PictureBoxField309.Click
		script.Action(10, 8)
	End Sub

	Private Sub PictureBoxField310_Click(sender As Object, e As EventArgs) Handles PictureBoxField310.Click
		' Field 310 gives (309 \ 30, 309 Mod 30) = (10, 9). A field number ending in 0 here lands
		' on column 9, so the last digits of the number no longer give the column once the row is
		' above 9.
		script.Action(10, 9)
	End Sub

	Private Sub PictureBoxField311_Click(sender As Object, e As EventArgs) Handles PictureBoxField311.Click
		' Field 311 gives (310 \ 30, 310 Mod 30) = (10, 10). The reverse, 10 * 30 + 10 + 1, is
		' 311.
		script.Action(10, 10)
	End Sub

	Private Sub PictureBoxField312_Click(sender As Object, e As EventArgs) Handles PictureBoxField312.Click
		script.Action(10, 11)
	End Sub

	Private Sub PictureBoxField313_Click(sender As Object, e As EventArgs) Handles PictureBoxField313.Click
		script.Action(10, 12)
	End Sub

	Private Sub PictureBoxField314_Click(sender As Object, e As EventArgs) Handles PictureBoxField314.Click
		script.Action(10, 13)
	End Sub

	Private Sub PictureBoxField315_Click(sender As Object, e As EventArgs) Handles PictureBoxField315.Click
		script.Action(10, 14)
	End Sub

	Private Sub PictureBoxField316_Click(sender As Object, e As EventArgs) Handles PictureBoxField316.Click
		script.Action(10, 15)
	End Sub

	Private Sub PictureBoxField317_Click(sender As Object, e As EventArgs) Handles PictureBoxField317.Click
		script.Action(10, 16)
	End Sub

	Private Sub PictureBoxField318_Click(sender As Object, e As EventArgs) Handles PictureBoxField318.Click
		script.Action(10, 17)
	End Sub

	Private Sub PictureBoxField319_Click(sender As Object, e As EventArgs) Handles PictureBoxField319.Click
		script.Action(10, 18)
	End Sub

	Private Sub PictureBoxField320_Click(sender As Object, e As EventArgs) Handles PictureBoxField320.Click
		' Field 320 gives (319 \ 30, 319 Mod 30) = (10, 19).
		script.Action(10, 19)
	End Sub

	Private Sub PictureBoxField321_Click(sender As Object, e As EventArgs) Handles PictureBoxField321.Click
		script.Action(10, 20)
	End Sub

	Private Sub PictureBoxField322_Click(sender As Object, e As EventArgs) Handles PictureBoxField322.Click
		script.Action(10, 21)
	End Sub

	Private Sub PictureBoxField323_Click(sender As Object, e As EventArgs) Handles PictureBoxField323.Click
		script.Action(10, 22)
	End Sub

	Private Sub PictureBoxField324_Click(sender As Object, e As EventArgs) Handles PictureBoxField324.Click
		script.Action(10, 23)
	End Sub

	Private Sub PictureBoxField325_Click(sender As Object, e As EventArgs) Handles PictureBoxField325.Click
		script.Action(10, 24)
	End Sub

	Private Sub PictureBoxField326_Click(sender As Object, e As EventArgs) Handles PictureBoxField326.Click
		script.Action(10, 25)
	End Sub

	Private Sub PictureBoxField327_Click(sender As Object, e As EventArgs) Handles PictureBoxField327.Click
		script.Action(10, 26)
	End Sub

	Private Sub PictureBoxField328_Click(sender As Object, e As EventArgs) Handles PictureBoxField328.Click
		' Field 328 gives (327 \ 30, 327 Mod 30) = (10, 27).
		script.Action(10, 27)
	End Sub

	Private Sub PictureBoxField329_Click(sender As Object, e As EventArgs) Handles PictureBoxField329.Click
		script.Action(10, 28)
	End Sub

	''' <summary>
	''' Field 330 closes row 10: (330 - 1) Mod 30 = 29.
	''' </summary>
	Private Sub PictureBoxField330_Click(sender As Object, e As EventArgs) Handles PictureBoxField330.Click
		' Reverse check: 10 * 30 + 29 + 1 = 330. The next field starts row 11, so no handler in
		' this block passes column 30.
		script.Action(10, 29)
	End Sub

	''' <summary>
	''' Row 11 starts at field 331: (331 - 1) \ 30 = 11 and (331 - 1) Mod 30 = 0.
	''' </summary>
	Private Sub PictureBoxField331_Click(sender As Object, e As EventArgs) Handles PictureBoxField331.Click
		' Reverse check: 11 * 30 + 0 + 1 = 331. Like every other row start here, this row begins
		' at column 0 because the field numbering begins at one.
		script.Action(11, 0)
	End Sub

	Private Sub PictureBoxField332_Click(sender As Object, e As EventArgs) Handles PictureBoxField332.Click
		' Field 332 gives (331 \ 30, 331 Mod 30) = (11, 1). Within row 11 the column is the field
		' number minus 331.
		script.Action(11, 1)
	End Sub

	Private Sub PictureBoxField333_Click(sender As Object, e As EventArgs) Handles PictureBoxField333.Click
		script.Action(11, 2)
	End Sub

	Private Sub PictureBoxField334_Click(sender As Object, e As EventArgs) Handles PictureBoxField334.Click
		script.Action(11, 3)
	End Sub

	Private Sub PictureBoxField335_Click(sender As Object, e As EventArgs) Handles PictureBoxField335.Click
		script.Action(11, 4)
	End Sub

	Private Sub PictureBoxField336_Click(sender As Object, e As EventArgs) Handles PictureBoxField336.Click
		script.Action(11, 5)
	End Sub

	Private Sub PictureBoxField337_Click(sender As Object, e As EventArgs) Handles PictureBoxField337.Click
		script.Action(11, 6)
	End Sub

	Private Sub PictureBoxField338_Click(sender As Object, e As EventArgs) Handles PictureBoxField338.Click
		script.Action(11, 7)
	End Sub

	Private Sub PictureBoxField339_Click(sender As Object, e As EventArgs) Handles PictureBoxField339.Click
		script.Action(11, 8)
	End Sub

	Private Sub PictureBoxField340_Click(sender As Object, e As EventArgs) Handles PictureBoxField340.Click
		' Field 340 gives (339 \ 30, 339 Mod 30) = (11, 9), again column 9 for a number ending in
		' 0.
		script.Action(11, 9)
	End Sub

	Private Sub PictureBoxField341_Click(sender As Object, e As EventArgs) Handles PictureBoxField341.Click
		script.Action(11, 10)
	End Sub

	Private Sub PictureBoxField342_Click(sender As Object, e As EventArgs) Handles PictureBoxField342.Click
		script.Action(11, 11)
	End Sub

	Private Sub PictureBoxField343_Click(sender As Object, e As EventArgs) Handles PictureBoxField343.Click
		script.Action(11, 12)
	End Sub

	Private Sub PictureBoxField344_Click(sender As Object, e As EventArgs) Handles PictureBoxField344.Click
		script.Action(11, 13)
	End Sub

	Private Sub PictureBoxField345_Click(sender As Object, e As EventArgs) Handles PictureBoxField345.Click
		script.Action(11, 14)
	End Sub

	Private Sub PictureBoxField346_Click(sender As Object, e As EventArgs) Handles PictureBoxField346.Click
		script.Action(11, 15)
	End Sub

	Private Sub PictureBoxField347_Click(sender As Object, e As EventArgs) Handles PictureBoxField347.Click
		script.Action(11, 16)
	End Sub

	Private Sub PictureBoxField348_Click(sender As Object, e As EventArgs) Handles PictureBoxField348.Click
		script.Action(11, 17)
	End Sub

	Private Sub PictureBoxField349_Click(sender As Object, e As EventArgs) Handles PictureBoxField349.Click
		script.Action(11, 18)
	End Sub

	Private Sub PictureBoxField350_Click(sender As Object, e As EventArgs) Handles PictureBoxField350.Click
		' Field 350 gives (349 \ 30, 349 Mod 30) = (11, 19). Its reverse is 11 * 30 + 19 + 1 =
		' 350.
		script.Action(11, 19)
	End Sub

	Private Sub PictureBoxField351_Click(sender As Object, e As EventArgs) Handles PictureBoxField351.Click
		script.Action(11, 20)
	End Sub

	Private Sub PictureBoxField352_Click(sender As Object, e As EventArgs) Handles PictureBoxField352.Click
		script.Action(11, 21)
	End Sub

	Private Sub PictureBoxField353_Click(sender As Object, e As EventArgs) Handles PictureBoxField353.Click
		script.Action(11, 22)
	End Sub

	Private Sub PictureBoxField354_Click(sender As Object, e As EventArgs) Handles PictureBoxField354.Click
		script.Action(11, 23)
	End Sub

	Private Sub PictureBoxField355_Click(sender As Object, e As EventArgs) Handles PictureBoxField355.Click
		script.Action(11, 24)
	End Sub

	Private Sub PictureBoxField356_Click(sender As Object, e As EventArgs) Handles PictureBoxField356.Click
		script.Action(11, 25)
	End Sub

	Private Sub PictureBoxField357_Click(sender As Object, e As EventArgs) Handles PictureBoxField357.Click
		script.Action(11, 26)
	End Sub

	Private Sub PictureBoxField358_Click(sender As Object, e As EventArgs) Handles PictureBoxField358.Click
		script.Action(11, 27)
	End Sub

	Private Sub PictureBoxField359_Click(sender As Object, e As EventArgs) Handles PictureBoxField359.Click
		' Field 359 gives (358 \ 30, 358 Mod 30) = (11, 28), one short of the row's last column.
		script.Action(11, 28)
	End Sub

	''' <summary>
	''' Field 360 closes row 11: (360 - 1) \ 30 = 11 and (360 - 1) Mod 30 = 29.
	''' </summary>
	Private Sub PictureBoxField360_Click(sender As Object, e As EventArgs) Handles PictureBoxField360.Click
		' Reverse check: 11 * 30 + 29 + 1 = 360.
		script.Action(11, 29)
	End Sub

	''' <summary>
	''' Row 12 starts at field 361: (361 - 1) \ 30 = 12 and (361 - 1) Mod 30 = 0.
	''' </summary>
	Private Sub PictureBoxField361_Click(sender As Object, e As EventArgs) Handles PictureBoxField361.Click
		' Reverse check: 12 * 30 + 0 + 1 = 361. A handler copied from field 360 would still carry
		' (11, 29) and must have both literals rewritten, not only the column.
		script.Action(12, 0)
	End Sub

	Private Sub PictureBoxField362_Click(sender As Object, e As EventArgs) Handles PictureBoxField362.Click
		' Field 362 gives (361 \ 30, 361 Mod 30) = (12, 1). Within row 12 the column is the field
		' number minus 361.
		script.Action(12, 1)
	End Sub

	Private Sub PictureBoxField363_Click(sender As Object, e As EventArgs) Handles PictureBoxField363.Click
		script.Action(12, 2)
	End Sub

	Private Sub PictureBoxField364_Click(sender As Object, e As EventArgs) Handles PictureBoxField364.Click
		script.Action(12, 3)
	End Sub

	Private Sub PictureBoxField365_Click(sender As Object, e As EventArgs) Handles PictureBoxField365.Click
		script.Action(12, 4)
	End Sub

	Private Sub PictureBoxField366_Click(sender As Object, e As EventArgs) Handles PictureBoxField366.Click
		script.Action(12, 5)
	End Sub

	Private Sub PictureBoxField367_Click(sender As Object, e As EventArgs) Handles PictureBoxField367.Click
		script.Action(12, 6)
	End Sub

	Private Sub PictureBoxField368_Click(sender As Object, e As EventArgs) Handles PictureBoxField368.Click
		script.Action(12, 7)
	End Sub

	Private Sub PictureBoxField369_Click(sender As Object, e As EventArgs) Handles PictureBoxField369.Click
		script.Action(12, 8)
	End Sub

	Private Sub PictureBoxField370_Click(sender As Object, e As EventArgs) Handles PictureBoxField370.Click
		' Field 370 gives (369 \ 30, 369 Mod 30) = (12, 9).
		script.Action(12, 9)
	End Sub

	Private Sub PictureBoxField371_Click(sender As Object, e As EventArgs) Handles PictureBoxField371.Click
		script.Action(12, 10)
	End Sub

	Private Sub PictureBoxField372_Click(sender As Object, e As EventArgs) Handles PictureBoxField372.Click
		script.Action(12, 11)
	End Sub

	''' <summary>
	''' Field 373 falls on the diagonal: (372 \ 30, 372 Mod 30) = (12, 12).
	''' </summary>
	Private Sub PictureBoxField373_Click(sender As Object, e As EventArgs) Handles PictureBoxField373.Click
		' Reverse check: 12 * 30 + 12 + 1 = 373, so the equal row and column literals here are
		' correct and not a typo.
		script.Action(12, 12)
	End Sub

	Private Sub PictureBoxField374_Click(sender As Object, e As EventArgs) Handles PictureBoxField374.Click
		script.Action(12, 13)
	End Sub

	Private Sub PictureBoxField375_Click(sender As Object, e As EventArgs) Handles PictureBoxField375.Click
		script.Action(12, 14)
	End Sub

	Private Sub PictureBoxField376_Click(sender As Object, e As EventArgs) Handles PictureBoxField376.Click
		script.Action(12, 15)
	End Sub

	Private Sub PictureBoxField377_Click(sender As Object, e As EventArgs) Handles PictureBoxField377.Click
		script.Action(12, 16)
	End Sub

	Private Sub PictureBoxField378_Click(sender As Object, e As EventArgs) Handles PictureBoxField378.Click
		script.Action(12, 17)
	End Sub

	Private Sub PictureBoxField379_Click(sender As Object, e As EventArgs) Handles PictureBoxField379.Click
		script.Action(12, 18)
	End Sub

	Private Sub PictureBoxField380_Click(sender As Object, e As EventArgs) Handles PictureBoxField380.Click
		' Field 380 gives (379 \ 30, 379 Mod 30) = (12, 19).
		script.Action(12, 19)
	End Sub

	Private Sub PictureBoxField381_Click(sender As Object, e As EventArgs) Handles PictureBoxField381.Click
		script.Action(12, 20)
	End Sub

	Private Sub PictureBoxField382_Click(sender As Object, e As EventArgs) Handles PictureBoxField382.Click
		script.Action(12, 21)
	End Sub

	Private Sub PictureBoxField383_Click(sender As Object, e As EventArgs) Handles PictureBoxField383.Click
		script.Action(12, 22)
	End Sub

	Private Sub PictureBoxField384_Click(sender As Object, e As EventArgs) Handles PictureBoxField384.Click
		script.Action(12, 23)
	End Sub

	Private Sub PictureBoxField385_Click(sender As Object, e As EventArgs) Handles PictureBoxField385.Click
		script.Action(12, 24)
	End Sub

	Private Sub PictureBoxField386_Click(sender As Object, e As EventArgs) Handles PictureBoxField386.Click
		script.Action(12, 25)
	End Sub

	Private Sub PictureBoxField387_Click(sender As Object, e As EventArgs) Handles PictureBoxField387.Click
		script.Action(12, 26)
	End Sub

	Private Sub PictureBoxField388_Click(sender As Object, e As EventArgs) Handles PictureBoxField388.Click
		script.Action(12, 27)
	End Sub

	Private Sub PictureBoxField389_Click(sender As Object, e As EventArgs) Handles PictureBoxField389.Click
		' Field 389 gives (388 \ 30, 388 Mod 30) = (12, 28).
		script.Action(12, 28)
	End Sub

	''' <summary>
	''' Field 390 closes row 12: (390 - 1) Mod 30 = 29.
	''' </summary>
	Private Sub PictureBoxField390_Click(sender As Object, e As EventArgs) Handles PictureBoxField390.Click
		' Reverse check: 12 * 30 + 29 + 1 = 390.
		script.Action(12, 29)
	End Sub

	''' <summary>
	''' Row 13 starts at field 391: (391 - 1) \ 30 = 13 and (391 - 1) Mod 30 = 0.
	''' </summary>
	Private Sub PictureBoxField391_Click(sender As Object, e As EventArgs) Handles PictureBoxField391.Click
		' Reverse check: 13 * 30 + 0 + 1 = 391. The row value rises by exactly one at each of
		' these row starts, from 9 at field 271 to 17 at field 511.
		script.Action(13, 0)
	End Sub

	Private Sub PictureBoxField392_Click(sender As Object, e As EventArgs) Handles PictureBoxField392.Click
		' Field 392 gives (391 \ 30, 391 Mod 30) = (13, 1). Within row 13 the column is the field
		' number minus 391.
		script.Action(13, 1)
	End Sub

	Private Sub PictureBoxField393_Click(sender As Object, e As EventArgs) Handles PictureBoxField393.Click
		script.Action(13, 2)
	End Sub

	Private Sub PictureBoxField394_Click(sender As Object, e As EventArgs) Handles PictureBoxField394.Click
		script.Action(13, 3)
	End Sub

	Private Sub PictureBoxField395_Click(sender As Object, e As EventArgs) Handles PictureBoxField395.Click
		script.Action(13, 4)
	End Sub

	Private Sub PictureBoxField396_Click(sender As Object, e As EventArgs) Handles PictureBoxField396.Click
		script.Action(13, 5)
	End Sub

	Private Sub PictureBoxField397_Click(sender As Object, e As EventArgs) Handles PictureBoxField397.Click
		script.Action(13, 6)
	End Sub

	Private Sub PictureBoxField398_Click(sender As Object, e As EventArgs) Handles PictureBoxField398.Click
		script.Action(13, 7)
	End Sub

	Private Sub PictureBoxField399_Click(sender As Object, e As EventArgs) Handles PictureBoxField399.Click
		script.Action(13, 8)
	End Sub

	Private Sub PictureBoxField400_Click(sender As Object, e As EventArgs) Handles PictureBoxField400.Click
		' Field 400 gives (399 \ 30, 399 Mod 30) = (13, 9). A round field number does not mean a
		' round column.
		script.Action(13, 9)
	End Sub

	Private Sub PictureBoxField401_Click(sender As Object, e As EventArgs) Handles PictureBoxField401.Click
		script.Action(13, 10)
	End Sub

	Private Sub PictureBoxField402_Click(sender As Object, e As EventArgs) Handles PictureBoxField402.Click
		script.Action(13, 11)
	End Sub

	Private Sub PictureBoxField403_Click(sender As Object, e As EventArgs) Handles PictureBoxField403.Click
		script.Action(13, 12)
	End Sub

	Private Sub PictureBoxField404_Click(sender As Object, e As EventArgs) Handles PictureBoxField404.Click
		' Field 404 gives (403 \ 30, 403 Mod 30) = (13, 13). Row and column match here, as they do
		' at fields 373 and 435. Each such diagonal cell sits 31 field numbers after the one
		' before.
		script.Action(13, 13)
	End Sub

	Private Sub PictureBoxField405_Click(sender As Object, e As EventArgs) Handles PictureBoxField405.Click
		script.Action(13, 14)
	End Sub

	Private Sub PictureBoxField406_Click(sender As Object, e As EventArgs) Handles PictureBoxField406.Click
		script.Action(13, 15)
	End Sub

	Private Sub PictureBoxField407_Click(sender As Object, e As EventArgs) Handles PictureBoxField407.Click
		script.Action(13, 16)
	End Sub

	Private Sub PictureBoxField408_Click(sender As Object, e As EventArgs) Handles PictureBoxField408.Click
		script.Action(13, 17)
	End Sub

	Private Sub PictureBoxField409_Click(sender As Object, e As EventArgs) Handles PictureBoxField409.Click
		script.Action(13, 18)
	End Sub

	Private Sub PictureBoxField410_Click(sender As Object, e As EventArgs) Handles PictureBoxField410.Click
		' Field 410 gives (409 \ 30, 409 Mod 30) = (13, 19).
		script.Action(13, 19)
	End Sub

	Private Sub PictureBoxField411_Click(sender As Object, e As EventArgs) Handles PictureBoxField411.Click
		script.Action(13, 20)
	End Sub

	Private Sub PictureBoxField412_Click(sender As Object, e As EventArgs) Handles PictureBoxField412.Click
		script.Action(13, 21)
	End Sub

	Private Sub PictureBoxField413_Click(sender As Object, e As EventArgs) Handles PictureBoxField413.Click
		script.Action(13, 22)
	End Sub

	Private Sub PictureBoxField414_Click(sender As Object, e As EventArgs) Handles PictureBoxField414.Click
		script.Action(13, 23)
	End Sub

	Private Sub PictureBoxField415_Click(sender As Object, e As EventArgs) Handles PictureBoxField415.Click
		script.Action(13, 24)
	End Sub

	Private Sub PictureBoxField416_Click(sender As Object, e As EventArgs) Handles PictureBoxField416.Click
		script.Action(13, 25)
	End Sub

	Private Sub PictureBoxField417_Click(sender As Object, e As EventArgs) Handles PictureBoxField417.Click
		script.Action(13, 26)
	End Sub

	Private Sub PictureBoxField418_Click(sender As Object, e As EventArgs) Handles PictureBoxField418.Click
		script.Action(13, 27)
	End Sub

	Private Sub PictureBoxField419_Click(sender As Object, e As EventArgs) Handles PictureBoxField419.Click
		' Field 419 gives (418 \ 30, 418 Mod 30) = (13, 28).
		script.Action(13, 28)
	End Sub

	''' <summary>
	''' Field 420 closes row 13: (420 - 1) \ 30 = 13 and (420 - 1) Mod 30 = 29.
	''' </summary>
	Private Sub PictureBoxField420_Click(sender As Object, e As EventArgs) Handles PictureBoxField420.Click
		' Reverse check: 13 * 30 + 29 + 1 = 420.
		script.Action(13, 29)
	End Sub

	''' <summary>
	''' Row 14 starts at field 421: (421 - 1) \ 30 = 14 and (421 - 1) Mod 30 = 0.
	''' </summary>
	Private Sub PictureBoxField421_Click(sender As Object, e As EventArgs) Handles PictureBoxField421.Click
		' Reverse check: 14 * 30 + 0 + 1 = 421.
		script.Action(14, 0)
	End Sub

	Private Sub PictureBoxField422_Click(sender As Object, e As EventArgs) Handles PictureBoxField422.Click
		' Field 422 gives (421 \ 30, 421 Mod 30) = (14, 1). Within row 14 the column is the field
		' number minus 421.
		script.Action(14, 1)
	End Sub

	Private Sub PictureBoxField423_Click(sender As Object, e As EventArgs) Handles PictureBoxField423.Click
		script.Action(14, 2)
	End Sub

	Private Sub PictureBoxField424_Click(sender As Object, e As EventArgs) Handles PictureBoxField424.Click
		script.Action(14, 3)
	End Sub

	Private Sub PictureBoxField425_Click(sender As Object, e As EventArgs) Handles PictureBoxField425.Click
		script.Action(14, 4)
	End Sub

	Private Sub PictureBoxField426_Click(sender As Object, e As EventArgs) Handles PictureBoxField426.Click
		script.Action(14, 5)
	End Sub

	Private Sub PictureBoxField427_Click(sender As Object, e As EventArgs) Handles PictureBoxField427.Click
		script.Action(14, 6)
	End Sub

	Private Sub PictureBoxField428_Click(sender As Object, e As EventArgs) Handles PictureBoxField428.Click
		script.Action(14, 7)
	End Sub

	Private Sub PictureBoxField429_Click(sender As Object, e As EventArgs) Handles PictureBoxField429.Click
		script.Action(14, 8)
	End Sub

	Private Sub PictureBoxField430_Click(sender As Object, e As EventArgs) Handles PictureBoxField430.Click
		' Field 430 gives (429 \ 30, 429 Mod 30) = (14, 9).
		script.Action(14, 9)
	End Sub

	Private Sub PictureBoxField431_Click(sender As Object, e As EventArgs) Handles PictureBoxField431.Click
		script.Action(14, 10)
	End Sub

	Private Sub PictureBoxField432_Click(sender As Object, e As EventArgs) Handles PictureBoxField432.Click
		script.Action(14, 11)
	End Sub

	Private Sub PictureBoxField433_Click(sender As Object, e As EventArgs) Handles PictureBoxField433.Click
		script.Action(14, 12)
	End Sub

	Private Sub PictureBoxField434_Click(sender As Object, e As EventArgs) Handles PictureBoxField434.Click
		script.Action(14, 13)
	End Sub

	''' <summary>
	''' Field 435 gives (434 \ 30, 434 Mod 30) = (14, 14). Mid-row cells keep the row fixed and add
	''' one to the column per field.
	''' </summary>
	Private Sub PictureBoxField435_Click(sender As Object, e As EventArgs) Handles PictureBoxField435.Click
		' Reverse check: 14 * 30 + 14 + 1 = 435, which is 31 after the diagonal field 404.
		script.Action(14, 14)
	End Sub

	Private Sub PictureBoxField436_Click(sender As Object, e As EventArgs) Handles PictureBoxField436.Click
		script.Action(14, 15)
	End Sub

	Private Sub PictureBoxField437_Click(sender As Object, e As EventArgs) Handles PictureBoxField437.Click
		script.Action(14, 16)
	End Sub

	Private Sub PictureBoxField438_Click(sender As Object, e As EventArgs) Handles PictureBoxField438.Click
		script.Action(14, 17)
	End Sub

	Private Sub PictureBoxField439_Click(sender As Object, e As EventArgs) Handles PictureBoxField439.Click
		script.Action(14, 18)
	End Sub

	Private Sub PictureBoxField440_Click(sender As Object, e As EventArgs) Handles PictureBoxField440.Click
		' Field 440 gives (439 \ 30, 439 Mod 30) = (14, 19).
		script.Action(14, 19)
	End Sub

	Private Sub PictureBoxField441_Click(sender As Object, e As EventArgs) Handles PictureBoxField441.Click
		script.Action(14, 20)
	End Sub

	Private Sub PictureBoxField442_Click(sender As Object, e As EventArgs) Handles PictureBoxField442.Click
		script.Action(14, 21)
	End Sub

	Private Sub PictureBoxField443_Click(sender As Object, e As EventArgs) Handles PictureBoxField443.Click
		script.Action(14, 22)
	End Sub

	Private Sub PictureBoxField444_Click(sender As Object, e As EventArgs) Handles PictureBoxField444.Click
		script.Action(14, 23)
	End Sub

	Private Sub PictureBoxField445_Click(sender As Object, e As EventArgs) Handles PictureBoxField445.Click
		script.Action(14, 24)
	End Sub

	Private Sub PictureBoxField446_Click(sender As Object, e As EventArgs) Handles PictureBoxField446.Click
		script.Action(14, 25)
	End Sub

	Private Sub PictureBoxField447_Click(sender As Object, e As EventArgs) Handles PictureBoxField447.Click
		script.Action(14, 26)
	End Sub

	Private Sub PictureBoxField448_Click(sender As Object, e As EventArgs) Handles PictureBoxField448.Click
		script.Action(14, 27)
	End Sub

	Private Sub PictureBoxField449_Click(sender As Object, e As EventArgs) Handles PictureBoxField449.Click
		' Field 449 gives (448 \ 30, 448 Mod 30) = (14, 28).
		script.Action(14, 28)
	End Sub

	''' <summary>
	''' Field 450 closes row 14: (450 - 1) Mod 30 = 29.
	''' </summary>
	Private Sub PictureBoxField450_Click(sender As Object, e As EventArgs) Handles PictureBoxField450.Click
		' Reverse check: 14 * 30 + 29 + 1 = 450.
		script.Action(14, 29)
	End Sub

	''' <summary>
	''' Row 15 starts at field 451: (451 - 1) \ 30 = 15 and (451 - 1) Mod 30 = 0.
	''' </summary>
	Private Sub PictureBoxField451_Click(sender As Object, e As EventArgs) Handles PictureBoxField451.Click
		' Reverse check: 15 * 30 + 0 + 1 = 451.
		script.Action(15, 0)
	End Sub

	Private Sub PictureBoxField452_Click(sender As Object, e As EventArgs) Handles PictureBoxField452.Click
		' Field 452 gives (451 \ 30, 451 Mod 30) = (15, 1). Within row 15 the column is the field
		' number minus 451.
		script.Action(15, 1)
	End Sub

	Private Sub PictureBoxField453_Click(sender As Object, e As EventArgs) Handles PictureBoxField453.Click
		script.Action(15, 2)
	End Sub

	Private Sub PictureBoxField454_Click(sender As Object, e As EventArgs) Handles PictureBoxField454.Click
		script.Action(15, 3)
	End Sub

	Private Sub PictureBoxField455_Click(sender As Object, e As EventArgs) Handles PictureBoxField455.Click
		script.Action(15, 4)
	End Sub

	Private Sub PictureBoxField456_Click(sender As Object, e As EventArgs) Handles PictureBoxField456.Click
		script.Action(15, 5)
	End Sub

	Private Sub PictureBoxField457_Click(sender As Object, e As EventArgs) Handles PictureBoxField457.Click
		script.Action(15, 6)
	End Sub

	Private Sub PictureBoxField458_Click(sender As Object, e As EventArgs) Handles PictureBoxField458.Click
		script.Action(15, 7)
	End Sub

	Private Sub PictureBoxField459_Click(sender As Object, e As EventArgs) Handles PictureBoxField459.Click
		script.Action(15, 8)
	End Sub

	Private Sub PictureBoxField460_Click(sender As Object, e As EventArgs) Handles PictureBoxField460.Click
		' Field 460 gives (459 \ 30, 459 Mod 30) = (15, 9).
		script.Action(15, 9)
	End Sub

	Private Sub PictureBoxField461_Click(sender As Object, e As EventArgs) Handles PictureBoxField461.Click
		script.Action(15, 10)
	End Sub

	Private Sub PictureBoxField462_Click(sender As Object, e As EventArgs) Handles PictureBoxField462.Click
		script.Action(15, 11)
	End Sub

	Private Sub PictureBoxField463_Click(sender As Object, e As EventArgs) Handles PictureBoxField463.Click
		script.Action(15, 12)
	End Sub

	Private Sub PictureBoxField464_Click(sender As Object, e As EventArgs) Handles PictureBoxField464.Click
		script.Action(15, 13)
	End Sub

	Private Sub PictureBoxField465_Click(sender As Object, e As EventArgs) Handles PictureBoxField465.Click
		script.Action(15, 14)
	End Sub

	Private Sub PictureBoxField466_Click(sender As Object, e As EventArgs) Handles PictureBoxField466.Click
		' Field 466 gives (465 \ 30, 465 Mod 30) = (15, 15), the diagonal cell 31 after field 435.
		script.Action(15, 15)
	End Sub

	Private Sub PictureBoxField467_Click(sender As Object, e As EventArgs) Handles PictureBoxField467.Click
		script.Action(15, 16)
	End Sub

	Private Sub PictureBoxField468_Click(sender As Object, e As EventArgs) Handles PictureBoxField468.Click
		script.Action(15, 17)
	End Sub

	Private Sub PictureBoxField469_Click(sender As Object, e As EventArgs) Handles PictureBoxField469.Click
		script.Action(15, 18)
	End Sub

	Private Sub PictureBoxField470_Click(sender As Object, e As EventArgs) Handles PictureBoxField470.Click
		' Field 470 gives (469 \ 30, 469 Mod 30) = (15, 19).
		script.Action(15, 19)
	End Sub

	Private Sub PictureBoxField471_Click(sender As Object, e As EventArgs) Handles PictureBoxField471.Click
		script.Action(15, 20)
	End Sub

	Private Sub PictureBoxField472_Click(sender As Object, e As EventArgs) Handles PictureBoxField472.Click
		script.Action(15, 21)
	End Sub

	Private Sub PictureBoxField473_Click(sender As Object, e As EventArgs) Handles PictureBoxField473.Click
		script.Action(15, 22)
	End Sub

	Private Sub PictureBoxField474_Click(sender As Object, e As EventArgs) Handles PictureBoxField474.Click
		script.Action(15, 23)
	End Sub

	Private Sub PictureBoxField475_Click(sender As Object, e As EventArgs) Handles PictureBoxField475.Click
		script.Action(15, 24)
	End Sub

	Private Sub PictureBoxField476_Click(sender As Object, e As EventArgs) Handles PictureBoxField476.Click
		script.Action(15, 25)
	End Sub

	Private Sub PictureBoxField477_Click(sender As Object, e As EventArgs) Handles PictureBoxField477.Click
		script.Action(15, 26)
	End Sub

	Private Sub PictureBoxField478_Click(sender As Object, e As EventArgs) Handles PictureBoxField478.Click
		script.Action(15, 27)
	End Sub

	Private Sub PictureBoxField479_Click(sender As Object, e As EventArgs) Handles PictureBoxField479.Click
		' Field 479 gives (478 \ 30, 478 Mod 30) = (15, 28).
		script.Action(15, 28)
	End Sub

	''' <summary>
	''' Field 480 closes row 15: (480 - 1) \ 30 = 15 and (480 - 1) Mod 30 = 29.
	''' </summary>
	Private Sub PictureBoxField480_Click(sender As Object, e As EventArgs) Handles PictureBoxField480.Click
		' Reverse check: 15 * 30 + 29 + 1 = 480.
		script.Action(15, 29)
	End Sub

	''' <summary>
	''' Row 16 starts at field 481: (481 - 1) \ 30 = 16 and (481 - 1) Mod 30 = 0.
	''' </summary>
	Private Sub PictureBoxField481_Click(sender As Object, e As EventArgs) Handles PictureBoxField481.Click
		' Reverse check: 16 * 30 + 0 + 1 = 481.
		script.Action(16, 0)
	End Sub

	Private Sub PictureBoxField482_Click(sender As Object, e As EventArgs) Handles PictureBoxField482.Click
		' Field 482 gives (481 \ 30, 481 Mod 30) = (16, 1). Within row 16 the column is the field
		' number minus 481.
		script.Action(16, 1)
	End Sub

	Private Sub PictureBoxField483_Click(sender As Object, e As EventArgs) Handles PictureBoxField483.Click
		script.Action(16, 2)
	End Sub

	Private Sub PictureBoxField484_Click(sender As Object, e As EventArgs) Handles PictureBoxField484.Click
		script.Action(16, 3)
	End Sub

	Private Sub PictureBoxField485_Click(sender As Object, e As EventArgs) Handles PictureBoxField485.Click
		script.Action(16, 4)
	End Sub

	Private Sub PictureBoxField486_Click(sender As Object, e As EventArgs) Handles PictureBoxField486.Click
		script.Action(16, 5)
	End Sub

	Private Sub PictureBoxField487_Click(sender As Object, e As EventArgs) Handles PictureBoxField487.Click
		script.Action(16, 6)
	End Sub

	Private Sub PictureBoxField488_Click(sender As Object, e As EventArgs) Handles PictureBoxField488.Click
		script.Action(16, 7)
	End Sub

	Private Sub PictureBoxField489_Click(sender As Object, e As EventArgs) Handles PictureBoxField489.Click
		script.Action(16, 8)
	End Sub

	Private Sub PictureBoxField490_Click(sender As Object, e As EventArgs) Handles PictureBoxField490.Click
		' Field 490 gives (489 \ 30, 489 Mod 30) = (16, 9).
		script.Action(16, 9)
	End Sub

	Private Sub PictureBoxField491_Click(sender As Object, e As EventArgs) Handles PictureBoxField491.Click
		script.Action(16, 10)
	End Sub

	Private Sub PictureBoxField492_Click(sender As Object, e As EventArgs) Handles PictureBoxField492.Click
		script.Action(16, 11)
	End Sub

	Private Sub PictureBoxField493_Click(sender As Object, e As EventArgs) Handles PictureBoxField493.Click
		script.Action(16, 12)
	End Sub

	Private Sub PictureBoxField494_Click(sender As Object, e As EventArgs) Handles PictureBoxField494.Click
		script.Action(16, 13)
	End Sub

	Private Sub PictureBoxField495_Click(sender As Object, e As EventArgs) Handles PictureBoxField495.Click
		script.Action(16, 14)
	End Sub

	Private Sub PictureBoxField496_Click(sender As Object, e As EventArgs) Handles PictureBoxField496.Click
		script.Action(16, 15)
	End Sub

	Private Sub PictureBoxField497_Click(sender As Object, e As EventArgs) Handles PictureBoxField497.Click
		' Field 497 gives (496 \ 30, 496 Mod 30) = (16, 16), the diagonal cell 31 after field 466.
		script.Action(16, 16)
	End Sub

	Private Sub PictureBoxField498_Click(sender As Object, e As EventArgs) Handles PictureBoxField498.Click
		script.Action(16, 17)
	End Sub

	Private Sub PictureBoxField499_Click(sender As Object, e As EventArgs) Handles PictureBoxField499.Click
		script.Action(16, 18)
	End Sub

	Private Sub PictureBoxField500_Click(sender As Object, e As EventArgs) Handles PictureBoxField500.Click
		' Field 500 gives (499 \ 30, 499 Mod 30) = (16, 19). The reverse is 16 * 30 + 19 + 1 =
		' 500.
		script.Action(16, 19)
	End Sub

	Private Sub PictureBoxField501_Click(sender As Object, e As EventArgs) Handles PictureBoxField501.Click
		script.Action(16, 20)
	End Sub

	Private Sub PictureBoxField502_Click(sender As Object, e As EventArgs) Handles PictureBoxField502.Click
		script.Action(16, 21)
	End Sub

	Private Sub PictureBoxField503_Click(sender As Object, e As EventArgs) Handles PictureBoxField503.Click
		script.Action(16, 22)
	End Sub

	Private Sub PictureBoxField504_Click(sender As Object, e As EventArgs) Handles PictureBoxField504.Click
		script.Action(16, 23)
	End Sub

	Private Sub PictureBoxField505_Click(sender As Object, e As EventArgs) Handles PictureBoxField505.Click
		script.Action(16, 24)
	End Sub

	Private Sub PictureBoxField506_Click(sender As Object, e As EventArgs) Handles PictureBoxField506.Click
		script.Action(16, 25)
	End Sub

	Private Sub PictureBoxField507_Click(sender As Object, e As EventArgs) Handles PictureBoxField507.Click
		script.Action(16, 26)
	End Sub

	Private Sub PictureBoxField508_Click(sender As Object, e As EventArgs) Handles PictureBoxField508.Click
		script.Action(16, 27)
	End Sub

	Private Sub PictureBoxField509_Click(sender As Object, e As EventArgs) Handles PictureBoxField509.Click
		' Field 509 gives (508 \ 30, 508 Mod 30) = (16, 28).
		script.Action(16, 28)
	End Sub

	''' <summary>
	''' Field 510 closes row 16: (510 - 1) Mod 30 = 29.
	''' </summary>
	Private Sub PictureBoxField510_Click(sender As Object, e As EventArgs) Handles PictureBoxField510.Click
		' Reverse check: 16 * 30 + 29 + 1 = 510.
		script.Action(16, 29)
	End Sub

	''' <summary>
	''' Row 17 starts at field 511: (511 - 1) \ 30 = 17 and (511 - 1) Mod 30 = 0. It is the last row
	''' this block reports.
	''' </summary>
	Private Sub PictureBoxField511_Click(sender As Object, e As EventArgs) Handles PictureBoxField511.Click
		' Reverse check: 17 * 30 + 0 + 1 = 511.
		script.Action(17, 0)
	End Sub

	Private Sub PictureBoxField512_Click(sender As Object, e As EventArgs) Handles PictureBoxField512.Click
		' Field 512 gives (511 \ 30, 511 Mod 30) = (17, 1). Within row 17 the column is the field
		' number minus 511.
		script.Action(17, 1)
	End Sub

	Private Sub PictureBoxField513_Click(sender As Object, e As EventArgs) Handles PictureBoxField513.Click
		script.Action(17, 2)
	End Sub

	Private Sub PictureBoxField514_Click(sender As Object, e As EventArgs) Handles PictureBoxField514.Click
		script.Action(17, 3)
	End Sub

	Private Sub PictureBoxField515_Click(sender As Object, e As EventArgs) Handles PictureBoxField515.Click
		script.Action(17, 4)
	End Sub

	Private Sub PictureBoxField516_Click(sender As Object, e As EventArgs) Handles PictureBoxField516.Click
		script.Action(17, 5)
	End Sub

	Private Sub PictureBoxField517_Click(sender As Object, e As EventArgs) Handles PictureBoxField517.Click
		script.Action(17, 6)
	End Sub

	Private Sub PictureBoxField518_Click(sender As Object, e As EventArgs) Handles PictureBoxField518.Click
		script.Action(17, 7)
	End Sub

	Private Sub PictureBoxField519_Click(sender As Object, e As EventArgs) Handles PictureBoxField519.Click
		script.Action(17, 8)
	End Sub

	Private Sub PictureBoxField520_Click(sender As Object, e As EventArgs) Handles PictureBoxField520.Click
		' Field 520 gives (519 \ 30, 519 Mod 30) = (17, 9).
		script.Action(17, 9)
	End Sub

	Private Sub PictureBoxField521_Click(sender As Object, e As EventArgs) Handles PictureBoxField521.Click
		script.Action(17, 10)
	End Sub

	Private Sub PictureBoxField522_Click(sender As Object, e As EventArgs) Handles PictureBoxField522.Click
		script.Action(17, 11)
	End Sub

	Private Sub PictureBoxField523_Click(sender As Object, e As EventArgs) Handles PictureBoxField523.Click
		script.Action(17, 12)
	End Sub

	Private Sub PictureBoxField524_Click(sender As Object, e As EventArgs) Handles PictureBoxField524.Click
		script.Action(17, 13)
	End Sub

	Private Sub PictureBoxField525_Click(sender As Object, e As EventArgs) Handles PictureBoxField525.Click
		script.Action(17, 14)
	End Sub

	Private Sub PictureBoxField526_Click(sender As Object, e As EventArgs) Handles PictureBoxField526.Click
		script.Action(17, 15)
	End Sub

	Private Sub PictureBoxField527_Click(sender As Object, e As EventArgs) Handles PictureBoxField527.Click
		script.Action(17, 16)
	End Sub

	''' <summary>
	''' Field 528 gives (527 \ 30, 527 Mod 30) = (17, 17).
	''' </summary>
	Private Sub PictureBoxField528_Click(sender As Object, e As EventArgs) Handles PictureBoxField528.Click
		' Reverse check: 17 * 30 + 17 + 1 = 528, which is 31 after the diagonal field 497.
		script.Action(17, 17)
	End Sub

	Private Sub PictureBoxField529_Click(sender As Object, e As EventArgs) Handles PictureBoxField529.Click
		script.Action(17, 18)
	End Sub

	Private Sub PictureBoxField530_Click(sender As Object, e As EventArgs) Handles PictureBoxField530.Click
		' Field 530 gives (529 \ 30, 529 Mod 30) = (17, 19).
		script.Action(17, 19)
	End Sub

	Private Sub PictureBoxField531_Click(sender As Object, e As EventArgs) Handles PictureBoxField531.Click
		script.Action(17, 20)
	End Sub

	Private Sub PictureBoxField532_Click(sender As Object, e As EventArgs) Handles PictureBoxField532.Click
		script.Action(17, 21)
	End Sub

	Private Sub PictureBoxField533_Click(sender As Object, e As EventArgs) Handles PictureBoxField533.Click
		script.Action(17, 22)
	End Sub

	Private Sub PictureBoxField534_Click(sender As Object, e As EventArgs) Handles PictureBoxField534.Click
		script.Action(17, 23)
	End Sub

	Private Sub PictureBoxField535_Click(sender As Object, e As EventArgs) Handles PictureBoxField535.Click
		script.Action(17, 24)
	End Sub

	Private Sub PictureBoxField536_Click(sender As Object, e As EventArgs) Handles PictureBoxField536.Click
		script.Action(17, 25)
	End Sub

	Private Sub PictureBoxField537_Click(sender As Object, e As EventArgs) Handles PictureBoxField537.Click
		script.Action(17, 26)
	End Sub

	Private Sub PictureBoxField538_Click(sender As Object, e As EventArgs) Handles PictureBoxField538.Click
		script.Action(17, 27)
	End Sub

	Private Sub PictureBoxField539_Click(sender As Object, e As EventArgs) Handles PictureBoxField539.Click
		' Field 539 gives (538 \ 30, 538 Mod 30) = (17, 28), one cell before the end of the block.
		script.Action(17, 28)
	End Sub

	''' <summary>
	''' This is the last cell of the block: (540 - 1) \ 30 = 17 and (540 - 1) Mod 30 = 29. Fields
	''' 271 through 540 make 270 handlers, which is 9 rows of 30, rows 9 through 17.
	''' </summary>
	Private Sub PictureBoxField540_Click(sender As Object, e As EventArgs) Handles PictureBoxField540.Click
		' Reverse check: 17 * 30 + 29 + 1 = 540. A handler for a field 541 would, by the same
		' rule, pass (540 \ 30, 540 Mod 30) = (18, 0).
		script.Action(17, 29)
	End Sub

End Class
