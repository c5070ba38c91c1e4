' Sends pointer hover over a grid of picture boxes to one shared object. Each handler reacts to
' the MouseEnter event of a single box and passes that box's fixed row and column to
' script.ShowUnitInfo. The handlers here cover an unbroken run of cells in control-number order,
' from row 9, column 7 through row 16, column 16. No handler keeps any state of its own. The only
' shared state is the script field, which every handler calls, so the box the pointer entered most
' recently decides the last pair passed on. The handlers do not depend on the order in which boxes
' are entered.
Partial Public Class FormGame
    Inherits Form

    ''' <summary>
    ''' Each handler ties one picture box to one fixed cell. The number in the control name equals
    ''' row * 30 + column + 1, so each row holds 30 cells numbered row by row. Controls count from
    ''' 1, while rows and columns count from 0. Example: 278 = 9 * 30 + 7 + 1, giving row 9, column
    ''' 7.
    ''' </summary>
    Private Sub PictureBoxField278_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField278.MouseEnter
        ' The first argument is the row and the second is the column. Swapping them shows the unit
        ' of a different cell without any error, because both values are plain integers.
        script.ShowUnitInfo(9, 7)
    End Sub

    ''' <summary>
    ''' MouseEnter is declared with plain EventArgs, not MouseEventArgs, so e carries no pointer
    ''' position or button state. The handler relies entirely on the fixed pair it passes. Worked
    ''' check: 279 - 1 = 278, 278 \ 30 = 9 and 278 Mod 30 = 8, which gives row 9, column 8.
    ''' </summary>
    Private Sub PictureBoxField279_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField279.MouseEnter
        ' The event fires once each time the pointer crosses into this box, not on every movement
        ' inside it. Hovering over cell (9, 8) therefore makes a single call, and leaving and
        ' entering again makes another.
        script.ShowUnitInfo(9, 8)
    End Sub

    ''' <summary>
    ''' Control 280 holds the first cell in this run whose row and column are equal, both 9. For
    ''' such diagonal cells a swapped argument pair still names the same cell, so a swap only shows
    ''' up on the other cells.
    ''' </summary>
    Private Sub PictureBoxField280_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField280.MouseEnter
        ' Diagonal cells are 31 numbers apart, because one more row adds 30 and one more column
        ' adds 1. So 280 + 31 = 311 gives (10, 10), and 311 + 31 = 342 gives (11, 11).
        script.ShowUnitInfo(9, 9)
    End Sub

    ''' <summary>
    ''' To get from a control number back to a cell, subtract 1 first: (281 - 1) \ 30 = 9 and (281 -
    ''' 1) Mod 30 = 10. Skipping the subtraction gives 281 Mod 30 = 11, one column too far.
    ''' </summary>
    Private Sub PictureBoxField281_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField281.MouseEnter
        ' script is read when the event fires, not when the handler is bound, so whatever object
        ' the field holds at that moment receives the call. If the field is Nothing then, the call
        ' raises NullReferenceException.
        script.ShowUnitInfo(9, 10)
    End Sub

    ''' <summary>
    ''' Handlers like this run on the form's UI thread inside the message loop, so ShowUnitInfo
    ''' finishes before the next event is processed. A slow call delays repainting and every later
    ''' MouseEnter.
    ''' </summary>
    Private Sub PictureBoxField282_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField282.MouseEnter
        script.ShowUnitInfo(9, 11)
    End Sub

    ''' <summary>
    ''' Neither sender nor e is read, so this handler gives the same result however it is invoked,
    ''' including a direct call that passes Nothing for both arguments.
    ''' </summary>
    Private Sub PictureBoxField283_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField283.MouseEnter
        script.ShowUnitInfo(9, 12)
    End Sub

    ''' <summary>
    ''' Within one row, moving n control numbers moves the column by n. For example, 284 is 6 past
    ''' 278, and its column 13 is 6 past column 7.
    ''' </summary>
    Private Sub PictureBoxField284_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField284.MouseEnter
        script.ShowUnitInfo(9, 13)
    End Sub

    ''' <summary>
    ''' Private access means only FormGame itself and the event wiring created by the Handles clause
    ''' can run this handler.
    ''' </summary>
    Private Sub PictureBoxField285_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField285.MouseEnter
        ' Nothing here catches exceptions, so anything thrown by ShowUnitInfo leaves the handler
        ' and reaches the UI thread's unhandled-exception handling.
        script.ShowUnitInfo(9, 14)
    End Sub

    ''' <summary>
    ''' The Handles clause compiles only while PictureBoxField286 is declared as a WithEvents field
    ''' of this class. Taking WithEvents off that field breaks this handler's wiring at compile
    ''' time.
    ''' </summary>
    Private Sub PictureBoxField286_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField286.MouseEnter
        script.ShowUnitInfo(9, 15)
    End Sub

    ''' <summary>
    ''' 287 = 9 * 30 + 16 + 1, which is 270 + 17, so the pair below is row 9, column 16.
    ''' </summary>
    Private Sub PictureBoxField287_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField287.MouseEnter
        script.ShowUnitInfo(9, 16)
    End Sub

    ''' <summary>
    ''' The row argument stays 9 for every handler from 278 through 300, because (n - 1) \ 30 equals
    ''' 9 for each n from 271 to 300. Only the column changes across them.
    ''' </summary>
    Private Sub PictureBoxField288_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField288.MouseEnter
        script.ShowUnitInfo(9, 17)
    End Sub

    Private Sub PictureBoxField289_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField289.MouseEnter
        ' Every handler passes its pair to the same script field. Replacing the object in that
        ' field therefore redirects all later hover calls without changing any handler.
        script.ShowUnitInfo(9, 18)
    End Sub

    ''' <summary>
    ''' Adding 30 to a control number keeps the column and adds one to the row. Here 290 gives (9,
    ''' 19), and 320 further down gives (10, 19).
    ''' </summary>
    Private Sub PictureBoxField290_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField290.MouseEnter
        script.ShowUnitInfo(9, 19)
    End Sub

    Private Sub PictureBoxField291_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField291.MouseEnter
        ' (291 - 1) Mod 30 = 290 - 270 = 20, which is the column argument. The row is 290 \ 30 =
        ' 9.
        script.ShowUnitInfo(9, 20)
    End Sub

    Private Sub PictureBoxField292_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField292.MouseEnter
        script.ShowUnitInfo(9, 21)
    End Sub

    ''' <summary>
    ''' 293 = 270 + 23, so the box is the 23rd in its row. Its column is 23 - 1 = 22, because
    ''' positions inside a row also count from 1 while columns count from 0.
    ''' </summary>
    Private Sub PictureBoxField293_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField293.MouseEnter
        script.ShowUnitInfo(9, 22)
    End Sub

    Private Sub PictureBoxField294_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField294.MouseEnter
        ' Column arguments stay within 0 to 29. A column of 30 would break the numbering, because
        ' 9 * 30 + 30 + 1 = 301, the same number as row 10, column 0.
        script.ShowUnitInfo(9, 23)
    End Sub

    Private Sub PictureBoxField295_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField295.MouseEnter
        ' 295 - 1 = 294, and 294 \ 30 = 9 with 294 Mod 30 = 24, which matches row 9, column 24.
        script.ShowUnitInfo(9, 24)
    End Sub

    Private Sub PictureBoxField296_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField296.MouseEnter
        script.ShowUnitInfo(9, 25)
    End Sub

    Private Sub PictureBoxField297_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField297.MouseEnter
        ' Four handlers, 297 through 300, remain in row 9, carrying columns 26 through 29 in steps
        ' of one.
        script.ShowUnitInfo(9, 26)
    End Sub

    Private Sub PictureBoxField298_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField298.MouseEnter
        script.ShowUnitInfo(9, 27)
    End Sub

    ''' <summary>
    ''' 299 = 9 * 30 + 28 + 1, so column 28 is the second to last of the 30 columns in this row.
    ''' </summary>
    Private Sub PictureBoxField299_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField299.MouseEnter
        script.ShowUnitInfo(9, 28)
    End Sub

    ''' <summary>
    ''' Every multiple of 30 lands on column 29. Here (300 - 1) Mod 30 = 29 and (300 - 1) \ 30 = 9,
    ''' so 300 closes row 9.
    ''' </summary>
    Private Sub PictureBoxField300_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField300.MouseEnter
        script.ShowUnitInfo(9, 29)
    End Sub

    ''' <summary>
    ''' Column 29 is the last in a row, so the next control starts a new row at column 0. Example:
    ''' 301 = 10 * 30 + 0 + 1 gives row 10, column 0, right after 300 gave row 9, column 29.
    ''' </summary>
    Private Sub PictureBoxField301_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField301.MouseEnter
        ' The coordinates are hard-coded in each handler and never read from sender. A copied
        ' handler must get both a new control name and new coordinates, or it will report the cell
        ' it was copied from.
        script.ShowUnitInfo(10, 0)
    End Sub

    Private Sub PictureBoxField302_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField302.MouseEnter
        ' (302 - 1) \ 30 = 10 and (302 - 1) Mod 30 = 1. The row argument has already moved to 10
        ' while the column restarts its count.
        script.ShowUnitInfo(10, 1)
    End Sub

    Private Sub PictureBoxField303_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField303.MouseEnter
        script.ShowUnitInfo(10, 2)
    End Sub

    Private Sub PictureBoxField304_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField304.MouseEnter
        script.ShowUnitInfo(10, 3)
    End Sub

    Private Sub PictureBoxField305_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField305.MouseEnter
        ' Within row 10 the column equals the control number minus 301, the number of the row's
        ' column 0. Here 305 - 301 = 4.
        script.ShowUnitInfo(10, 4)
    End Sub

    Private Sub PictureBoxField306_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField306.MouseEnter
        ' The cell in column 5 of row 9 has number 9 * 30 + 5 + 1 = 276, exactly 30 below 306.
        ' Both pass column 5, with rows 9 and 10.
        script.ShowUnitInfo(10, 5)
    End Sub

    Private Sub PictureBoxField307_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField307.MouseEnter
        script.ShowUnitInfo(10, 6)
    End Sub

    Private Sub PictureBoxField308_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField308.MouseEnter
        ' 308 - 30 = 278, the earliest handler here, which also passes column 7. The two pairs
        ' differ only in the row.
        script.ShowUnitInfo(10, 7)
    End Sub

    Private Sub PictureBoxField309_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField309.MouseEnter
        script.ShowUnitInfo(10, 8)
    End Sub

    Private Sub PictureBoxField310_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField310.MouseEnter
        ' 310 = 300 + 10, and because positions count from 1, the column is 10 - 1 = 9 while the
        ' row is 309 \ 30 = 10.
        script.ShowUnitInfo(10, 9)
    End Sub

    Private Sub PictureBoxField311_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField311.MouseEnter
        ' Row and column are equal at 311, so a swapped pair would go unnoticed for this cell. A
        ' cell with different values, such as 312 with (10, 11), exposes a swap.
        script.ShowUnitInfo(10, 10)
    End Sub

    Private Sub PictureBoxField312_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField312.MouseEnter
        script.ShowUnitInfo(10, 11)
    End Sub

    Private Sub PictureBoxField313_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField313.MouseEnter
        ' 313 - 301 = 12, which is the column. The row stays 10 for every control from 301 through
        ' 330.
        script.ShowUnitInfo(10, 12)
    End Sub

    Private Sub PictureBoxField314_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField314.MouseEnter
        script.ShowUnitInfo(10, 13)
    End Sub

    ''' <summary>
    ''' Moving or resizing this box on the form does not change the cell it reports, because the
    ''' pair below does not depend on the control's position or size.
    ''' </summary>
    Private Sub PictureBoxField315_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField315.MouseEnter
        script.ShowUnitInfo(10, 14)
    End Sub

    Private Sub PictureBoxField316_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField316.MouseEnter
        script.ShowUnitInfo(10, 15)
    End Sub

    Private Sub PictureBoxField317_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField317.MouseEnter
        ' 317 - 1 = 316, and 316 - 300 = 16, so the pair is column 16 of row 10.
        script.ShowUnitInfo(10, 16)
    End Sub

    Private Sub PictureBoxField318_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField318.MouseEnter
        script.ShowUnitInfo(10, 17)
    End Sub

    Private Sub PictureBoxField319_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField319.MouseEnter
        ' Worked check: 319 - 301 = 18 gives the column, and 318 \ 30 = 10 gives the row.
        script.ShowUnitInfo(10, 18)
    End Sub

    Private Sub PictureBoxField320_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField320.MouseEnter
        script.ShowUnitInfo(10, 19)
    End Sub

    Private Sub PictureBoxField321_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField321.MouseEnter
        ' 321 - 1 = 320 = 10 * 30 + 20. The quotient gives the row and the remainder gives the
        ' column.
        script.ShowUnitInfo(10, 20)
    End Sub

    Private Sub PictureBoxField322_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField322.MouseEnter
        script.ShowUnitInfo(10, 21)
    End Sub

    Private Sub PictureBoxField323_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField323.MouseEnter
        script.ShowUnitInfo(10, 22)
    End Sub

    Private Sub PictureBoxField324_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField324.MouseEnter
        script.ShowUnitInfo(10, 23)
    End Sub

    Private Sub PictureBoxField325_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField325.MouseEnter
        script.ShowUnitInfo(10, 24)
    End Sub

    Private Sub PictureBoxField326_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField326.MouseEnter
        ' 326 - 301 = 25, so this box carries column 25 of row 10.
        script.ShowUnitInfo(10, 25)
    End Sub

    Private Sub PictureBoxField327_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField327.MouseEnter
        script.ShowUnitInfo(10, 26)
    End Sub

    Private Sub PictureBoxField328_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField328.MouseEnter
        ' 328 = 10 * 30 + 27 + 1. Two more handlers, 329 and 330, complete row 10.
        script.ShowUnitInfo(10, 27)
    End Sub

    Private Sub PictureBoxField329_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField329.MouseEnter
        script.ShowUnitInfo(10, 28)
    End Sub

    Private Sub PictureBoxField330_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField330.MouseEnter
        ' 330 = 11 * 30, another multiple of 30, so it ends row 10 at column 29 just as 300 ended
        ' row 9.
        script.ShowUnitInfo(10, 29)
    End Sub

    ''' <summary>
    ''' Another row boundary: 331 = 11 * 30 + 0 + 1 gives row 11, column 0.
    ''' </summary>
    Private Sub PictureBoxField331_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField331.MouseEnter
        script.ShowUnitInfo(11, 0)
    End Sub

    Private Sub PictureBoxField332_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField332.MouseEnter
        ' (332 - 1) \ 30 = 331 \ 30 = 11 with remainder 1, which matches row 11, column 1.
        script.ShowUnitInfo(11, 1)
    End Sub

    Private Sub PictureBoxField333_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField333.MouseEnter
        script.ShowUnitInfo(11, 2)
    End Sub

    Private Sub PictureBoxField334_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField334.MouseEnter
        script.ShowUnitInfo(11, 3)
    End Sub

    Private Sub PictureBoxField335_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField335.MouseEnter
        script.ShowUnitInfo(11, 4)
    End Sub

    Private Sub PictureBoxField336_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField336.MouseEnter
        ' In row 11 the column equals the control number minus 331, so 336 - 331 = 5.
        script.ShowUnitInfo(11, 5)
    End Sub

    Private Sub PictureBoxField337_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField337.MouseEnter
        script.ShowUnitInfo(11, 6)
    End Sub

    Private Sub PictureBoxField338_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField338.MouseEnter
        script.ShowUnitInfo(11, 7)
    End Sub

    Private Sub PictureBoxField339_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField339.MouseEnter
        script.ShowUnitInfo(11, 8)
    End Sub

    Private Sub PictureBoxField340_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField340.MouseEnter
        script.ShowUnitInfo(11, 9)
    End Sub

    Private Sub PictureBoxField341_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField341.MouseEnter
        script.ShowUnitInfo(11, 10)
    End Sub

    Private Sub PictureBoxField342_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField342.MouseEnter
        ' 342 = 311 + 31, the next diagonal cell, where both arguments are 11.
        script.ShowUnitInfo(11, 11)
    End Sub

    Private Sub PictureBoxField343_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField343.MouseEnter
        script.ShowUnitInfo(11, 12)
    End Sub

    Private Sub PictureBoxField344_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField344.MouseEnter
        script.ShowUnitInfo(11, 13)
    End Sub

    Private Sub PictureBoxField345_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField345.MouseEnter
        ' 345 - 331 = 14 gives the column. 344 \ 30 = 11 gives the row.
        script.ShowUnitInfo(11, 14)
    End Sub

    Private Sub PictureBoxField346_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField346.MouseEnter
        script.ShowUnitInfo(11, 15)
    End Sub

    Private Sub PictureBoxField347_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField347.MouseEnter
        script.ShowUnitInfo(11, 16)
    End Sub

    Private Sub PictureBoxField348_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField348.MouseEnter
        script.ShowUnitInfo(11, 17)
    End Sub

    Private Sub PictureBoxField349_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField349.MouseEnter
        script.ShowUnitInfo(11, 18)
    End Sub

    Private Sub PictureBoxField350_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField350.MouseEnter
        ' 350 - 30 = 320 and 320 - 30 = 290. All three pass column 19, with rows 11, 10 and 9.
        script.ShowUnitInfo(11, 19)
    End Sub

    Private Sub PictureBoxField351_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField351.MouseEnter
        script.ShowUnitInfo(11, 20)
    End Sub

    Private Sub PictureBoxField352_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField352.MouseEnter
        script.ShowUnitInfo(11, 21)
    End Sub

    Private Sub PictureBoxField353_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField353.MouseEnter
        script.ShowUnitInfo(11, 22)
    End Sub

    Private Sub PictureBoxField354_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField354.MouseEnter
        script.ShowUnitInfo(11, 23)
    End Sub

    Private Sub PictureBoxField355_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField355.MouseEnter
        ' 355 = 11 * 30 + 24 + 1, so row 11, column 24, five columns before the row's end.
        script.ShowUnitInfo(11, 24)
    End Sub

    Private Sub PictureBoxField356_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField356.MouseEnter
        script.ShowUnitInfo(11, 25)
    End Sub

    Private Sub PictureBoxField357_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField357.MouseEnter
        script.ShowUnitInfo(11, 26)
    End Sub

    Private Sub PictureBoxField358_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField358.MouseEnter
        script.ShowUnitInfo(11, 27)
    End Sub

    Private Sub PictureBoxField359_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField359.MouseEnter
        script.ShowUnitInfo(11, 28)
    End Sub

    Private Sub PictureBoxField360_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField360.MouseEnter
        ' 360 = 12 * 30, so it lands on column 29 and closes row 11.
        script.ShowUnitInfo(11, 29)
    End Sub

    ''' <summary>
    ''' 361 = 12 * 30 + 0 + 1 gives row 12, column 0.
    ''' </summary>
    Private Sub PictureBoxField361_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField361.MouseEnter
        script.ShowUnitInfo(12, 0)
    End Sub

    Private Sub PictureBoxField362_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField362.MouseEnter
        ' (362 - 1) = 361 = 12 * 30 + 1, giving row 12, column 1.
        script.ShowUnitInfo(12, 1)
    End Sub

    Private Sub PictureBoxField363_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField363.MouseEnter
        script.ShowUnitInfo(12, 2)
    End Sub

    Private Sub PictureBoxField364_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField364.MouseEnter
        script.ShowUnitInfo(12, 3)
    End Sub

    Private Sub PictureBoxField365_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField365.MouseEnter
        script.ShowUnitInfo(12, 4)
    End Sub

    Private Sub PictureBoxField366_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField366.MouseEnter
        script.ShowUnitInfo(12, 5)
    End Sub

    Private Sub PictureBoxField367_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField367.MouseEnter
        script.ShowUnitInfo(12, 6)
    End Sub

    Private Sub PictureBoxField368_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField368.MouseEnter
        ' 368 - 90 = 278. Moving three rows back keeps column 7, since each row spans 30 numbers.
        script.ShowUnitInfo(12, 7)
    End Sub

    Private Sub PictureBoxField369_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField369.MouseEnter
        script.ShowUnitInfo(12, 8)
    End Sub

    Private Sub PictureBoxField370_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField370.MouseEnter
        script.ShowUnitInfo(12, 9)
    End Sub

    Private Sub PictureBoxField371_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField371.MouseEnter
        script.ShowUnitInfo(12, 10)
    End Sub

    Private Sub PictureBoxField372_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField372.MouseEnter
        script.ShowUnitInfo(12, 11)
    End Sub

    Private Sub PictureBoxField373_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField373.MouseEnter
        ' 373 = 342 + 31, the diagonal cell of row 12, so both arguments are 12.
        script.ShowUnitInfo(12, 12)
    End Sub

    Private Sub PictureBoxField374_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField374.MouseEnter
        script.ShowUnitInfo(12, 13)
    End Sub

    Private Sub PictureBoxField375_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField375.MouseEnter
        script.ShowUnitInfo(12, 14)
    End Sub

    Private Sub PictureBoxField376_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField376.MouseEnter
        script.ShowUnitInfo(12, 15)
    End Sub

    Private Sub PictureBoxField377_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField377.MouseEnter
        script.ShowUnitInfo(12, 16)
    End Sub

    Private Sub PictureBoxField378_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField378.MouseEnter
        script.ShowUnitInfo(12, 17)
    End Sub

    Private Sub PictureBoxField379_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField379.MouseEnter
        script.ShowUnitInfo(12, 18)
    End Sub

    Private Sub PictureBoxField380_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField380.MouseEnter
        ' 380 - 361 = 19 gives the column, where 361 is row 12's column 0. 379 \ 30 = 12 gives the
        ' row.
        script.ShowUnitInfo(12, 19)
    End Sub

    Private Sub PictureBoxField381_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField381.MouseEnter
        script.ShowUnitInfo(12, 20)
    End Sub

    Private Sub PictureBoxField382_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField382.MouseEnter
        script.ShowUnitInfo(12, 21)
    End Sub

    Private Sub PictureBoxField383_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField383.MouseEnter
        script.ShowUnitInfo(12, 22)
    End Sub

    Private Sub PictureBoxField384_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField384.MouseEnter
        script.ShowUnitInfo(12, 23)
    End Sub

    Private Sub PictureBoxField385_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField385.MouseEnter
        script.ShowUnitInfo(12, 24)
    End Sub

    Private Sub PictureBoxField386_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField386.MouseEnter
        script.ShowUnitInfo(12, 25)
    End Sub

    Private Sub PictureBoxField387_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField387.MouseEnter
        script.ShowUnitInfo(12, 26)
    End Sub

    Private Sub PictureBoxField388_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField388.MouseEnter
        script.ShowUnitInfo(12, 27)
    End Sub

    Private Sub PictureBoxField389_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField389.MouseEnter
        script.ShowUnitInfo(12, 28)
    End Sub

    Private Sub PictureBoxField390_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField390.MouseEnter
        ' 390 = 13 * 30, which ends row 12 at column 29.
        script.ShowUnitInfo(12, 29)
    End Sub

    ''' <summary>
    ''' 391 = 13 * 30 + 0 + 1 gives row 13, column 0.
    ''' </summary>
    Private Sub PictureBoxField391_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField391.MouseEnter
        script.ShowUnitInfo(13, 0)
    End Sub

    Private Sub PictureBoxField392_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField392.MouseEnter
        ' 392 - 391 = 1, so column 1 of row 13, where 391 is that row's column 0.
        script.ShowUnitInfo(13, 1)
    End Sub

    Private Sub PictureBoxField393_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField393.MouseEnter
        script.ShowUnitInfo(13, 2)
    End Sub

    Private Sub PictureBoxField394_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField394.MouseEnter
        script.ShowUnitInfo(13, 3)
    End Sub

    Private Sub PictureBoxField395_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField395.MouseEnter
        script.ShowUnitInfo(13, 4)
    End Sub

    Private Sub PictureBoxField396_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField396.MouseEnter
        script.ShowUnitInfo(13, 5)
    End Sub

    Private Sub PictureBoxField397_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField397.MouseEnter
        script.ShowUnitInfo(13, 6)
    End Sub

    Private Sub PictureBoxField398_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField398.MouseEnter
        script.ShowUnitInfo(13, 7)
    End Sub

    Private Sub PictureBoxField399_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField399.MouseEnter
        script.ShowUnitInfo(13, 8)
    End Sub

    Private Sub PictureBoxField400_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField400.MouseEnter
        ' 400 - 1 = 399 = 13 * 30 + 9. A round control number does not mean a round column.
        script.ShowUnitInfo(13, 9)
    End Sub

    Private Sub PictureBoxField401_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField401.MouseEnter
        script.ShowUnitInfo(13, 10)
    End Sub

    Private Sub PictureBoxField402_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField402.MouseEnter
        script.ShowUnitInfo(13, 11)
    End Sub

    Private Sub PictureBoxField403_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField403.MouseEnter
        script.ShowUnitInfo(13, 12)
    End Sub

    Private Sub PictureBoxField404_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField404.MouseEnter
        ' 404 = 373 + 31, the diagonal cell of row 13, with both arguments 13.
        script.ShowUnitInfo(13, 13)
    End Sub

    Private Sub PictureBoxField405_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField405.MouseEnter
        script.ShowUnitInfo(13, 14)
    End Sub

    Private Sub PictureBoxField406_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField406.MouseEnter
        script.ShowUnitInfo(13, 15)
    End Sub

    Private Sub PictureBoxField407_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField407.MouseEnter
        script.ShowUnitInfo(13, 16)
    End Sub

    Private Sub PictureBoxField408_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField408.MouseEnter
        script.ShowUnitInfo(13, 17)
    End Sub

    Private Sub PictureBoxField409_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField409.MouseEnter
        script.ShowUnitInfo(13, 18)
    End Sub

    Private Sub PictureBoxField410_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField410.MouseEnter
        script.ShowUnitInfo(13, 19)
    End Sub

    Private Sub PictureBoxField411_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField411.MouseEnter
        ' 411 - 391 = 20 gives the column, and 410 \ 30 = 13 gives the row.
        script.ShowUnitInfo(13, 20)
    End Sub

    Private Sub PictureBoxField412_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField412.MouseEnter
        script.ShowUnitInfo(13, 21)
    End Sub

    Private Sub PictureBoxField413_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField413.MouseEnter
        script.ShowUnitInfo(13, 22)
    End Sub

    Private Sub PictureBoxField414_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField414.MouseEnter
        script.ShowUnitInfo(13, 23)
    End Sub

    Private Sub PictureBoxField415_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField415.MouseEnter
        script.ShowUnitInfo(13, 24)
    End Sub

    Private Sub PictureBoxField416_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField416.MouseEnter
        script.ShowUnitInfo(13, 25)
    End Sub

    Private Sub PictureBoxField417_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField417.MouseEnter
        script.ShowUnitInfo(13, 26)
    End Sub

    Private Sub PictureBoxField418_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField418.MouseEnter
        script.ShowUnitInfo(13, 27)
    End Sub

    Private Sub PictureBoxField419_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField419.MouseEnter
        script.ShowUnitInfo(13, 28)
    End Sub

    Private Sub PictureBoxField420_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField420.MouseEnter
        ' 420 = 14 * 30, so column 29 ends row 13.
        script.ShowUnitInfo(13, 29)
    End Sub

    ''' <summary>
    ''' 421 = 14 * 30 + 0 + 1 gives row 14, column 0.
    ''' </summary>
    Private Sub PictureBoxField421_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField421.MouseEnter
        script.ShowUnitInfo(14, 0)
    End Sub

    Private Sub PictureBoxField422_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField422.MouseEnter
        ' 422 - 421 = 1 gives the column, and 421 \ 30 = 14 gives the row.
        script.ShowUnitInfo(14, 1)
    End Sub

    Private Sub PictureBoxField423_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField423.MouseEnter
        script.ShowUnitInfo(14, 2)
    End Sub

    Private Sub PictureBoxField424_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField424.MouseEnter
        script.ShowUnitInfo(14, 3)
    End Sub

    Private Sub PictureBoxField425_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField425.MouseEnter
        script.ShowUnitInfo(14, 4)
    End Sub

    Private Sub PictureBoxField426_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField426.MouseEnter
        script.ShowUnitInfo(14, 5)
    End Sub

    Private Sub PictureBoxField427_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField427.MouseEnter
        script.ShowUnitInfo(14, 6)
    End Sub

    Private Sub PictureBoxField428_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField428.MouseEnter
        script.ShowUnitInfo(14, 7)
    End Sub

    Private Sub PictureBoxField429_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField429.MouseEnter
        script.ShowUnitInfo(14, 8)
    End Sub

    Private Sub PictureBoxField430_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField430.MouseEnter
        script.ShowUnitInfo(14, 9)
    End Sub

    Private Sub PictureBoxField431_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField431.MouseEnter
        script.ShowUnitInfo(14, 10)
    End Sub

    Private Sub PictureBoxField432_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField432.MouseEnter
        script.ShowUnitInfo(14, 11)
    End Sub

    Private Sub PictureBoxField433_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField433.MouseEnter
        script.ShowUnitInfo(14, 12)
    End Sub

    Private Sub PictureBoxField434_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField434.MouseEnter
        script.ShowUnitInfo(14, 13)
    End Sub

    Private Sub PictureBoxField435_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField435.MouseEnter
        ' 435 = 404 + 31, the diagonal cell of row 14, with both arguments 14.
        script.ShowUnitInfo(14, 14)
    End Sub

    Private Sub PictureBoxField436_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField436.MouseEnter
        script.ShowUnitInfo(14, 15)
    End Sub

    Private Sub PictureBoxField437_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField437.MouseEnter
        script.ShowUnitInfo(14, 16)
    End Sub

    Private Sub PictureBoxField438_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField438.MouseEnter
        script.ShowUnitInfo(14, 17)
    End Sub

    Private Sub PictureBoxField439_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField439.MouseEnter
        script.ShowUnitInfo(14, 18)
    End Sub

    Private Sub PictureBoxField440_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField440.MouseEnter
        script.ShowUnitInfo(14, 19)
    End Sub

    Private Sub PictureBoxField441_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField441.MouseEnter
        script.ShowUnitInfo(14, 20)
    End Sub

    Private Sub PictureBoxField442_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField442.MouseEnter
        script.ShowUnitInfo(14, 21)
    End Sub

    Private Sub PictureBoxField443_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField443.MouseEnter
        script.ShowUnitInfo(14, 22)
    End Sub

    Private Sub PictureBoxField444_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField444.MouseEnter
        script.ShowUnitInfo(14, 23)
    End Sub

    Private Sub PictureBoxField445_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField445.MouseEnter
        ' 445 = 14 * 30 + 24 + 1, so row 14, column 24.
        script.ShowUnitInfo(14, 24)
    End Sub

    Private Sub PictureBoxField446_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField446.MouseEnter
        script.ShowUnitInfo(14, 25)
    End Sub

    Private Sub PictureBoxField447_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField447.MouseEnter
        script.ShowUnitInfo(14, 26)
    End Sub

    Private Sub PictureBoxField448_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField448.MouseEnter
        script.ShowUnitInfo(14, 27)
    End Sub

    Private Sub PictureBoxField449_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField449.MouseEnter
        script.ShowUnitInfo(14, 28)
    End Sub

    Private Sub PictureBoxField450_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField450.MouseEnter
        ' 450 = 15 * 30, so column 29 ends row 14.
        script.ShowUnitInfo(14, 29)
    End Sub

    ''' <summary>
    ''' 451 = 15 * 30 + 0 + 1 gives row 15, column 0.
    ''' </summary>
    Private Sub PictureBoxField451_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField451.MouseEnter
        script.ShowUnitInfo(15, 0)
    End Sub

    Private Sub PictureBoxField452_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField452.MouseEnter
        script.ShowUnitInfo(15, 1)
    End Sub

    Private Sub PictureBoxField453_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField453.MouseEnter
        script.ShowUnitInfo(15, 2)
    End Sub

    Private Sub PictureBoxField454_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField454.MouseEnter
        script.ShowUnitInfo(15, 3)
    End Sub

    Private Sub PictureBoxField455_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField455.MouseEnter
        script.ShowUnitInfo(15, 4)
    End Sub

    Private Sub PictureBoxField456_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField456.MouseEnter
        ' 456 - 451 = 5 gives the column, and 455 \ 30 = 15 gives the row.
        script.ShowUnitInfo(15, 5)
    End Sub

    Private Sub PictureBoxField457_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField457.MouseEnter
        script.ShowUnitInfo(15, 6)
    End Sub

    Private Sub PictureBoxField458_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField458.MouseEnter
        script.ShowUnitInfo(15, 7)
    End Sub

    Private Sub PictureBoxField459_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField459.MouseEnter
        script.ShowUnitInfo(15, 8)
    End Sub

    Private Sub PictureBoxField460_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField460.MouseEnter
        script.ShowUnitInfo(15, 9)
    End Sub

    Private Sub PictureBoxField461_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField461.MouseEnter
        script.ShowUnitInfo(15, 10)
    End Sub

    Private Sub PictureBoxField462_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField462.MouseEnter
        script.ShowUnitInfo(15, 11)
    End Sub

    Private Sub PictureBoxField463_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField463.MouseEnter
        script.ShowUnitInfo(15, 12)
    End Sub

    Private Sub PictureBoxField464_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField464.MouseEnter
        script.ShowUnitInfo(15, 13)
    End Sub

    Private Sub PictureBoxField465_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField465.MouseEnter
        script.ShowUnitInfo(15, 14)
    End Sub

    Private Sub PictureBoxField466_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField466.MouseEnter
        ' 466 = 435 + 31, the diagonal cell of row 15, with both arguments 15.
        script.ShowUnitInfo(15, 15)
    End Sub

    Private Sub PictureBoxField467_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField467.MouseEnter
        script.ShowUnitInfo(15, 16)
    End Sub

    Private Sub PictureBoxField468_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField468.MouseEnter
        script.ShowUnitInfo(15, 17)
    End Sub

    Private Sub PictureBoxField469_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField469.MouseEnter
        script.ShowUnitInfo(15, 18)
    End Sub

    Private Sub PictureBoxField470_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField470.MouseEnter
        script.ShowUnitInfo(15, 19)
    End Sub

    Private Sub PictureBoxField471_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField471.MouseEnter
        script.ShowUnitInfo(15, 20)
    End Sub

    Private Sub PictureBoxField472_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField472.MouseEnter
        script.ShowUnitInfo(15, 21)
    End Sub

    Private Sub PictureBoxField473_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField473.MouseEnter
        script.ShowUnitInfo(15, 22)
    End Sub

    Private Sub PictureBoxField474_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField474.MouseEnter
        script.ShowUnitInfo(15, 23)
    End Sub

    Private Sub PictureBoxField475_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField475.MouseEnter
        script.ShowUnitInfo(15, 24)
    End Sub

    Private Sub PictureBoxField476_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField476.MouseEnter
        script.ShowUnitInfo(15, 25)
    End Sub

    Private Sub PictureBoxField477_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField477.MouseEnter
        script.ShowUnitInfo(15, 26)
    End Sub

    Private Sub PictureBoxField478_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField478.MouseEnter
        script.ShowUnitInfo(15, 27)
    End Sub

    Private Sub PictureBoxField479_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField479.MouseEnter
        script.ShowUnitInfo(15, 28)
    End Sub

    Private Sub PictureBoxField480_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField480.MouseEnter
        ' 480 = 16 * 30, so column 29 ends row 15.
        script.ShowUnitInfo(15, 29)
    End Sub

    ''' <summary>
    ''' 481 = 16 * 30 + 0 + 1 gives row 16, column 0.
    ''' </summary>
    Private Sub PictureBoxField481_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField481.MouseEnter
        script.ShowUnitInfo(16, 0)
    End Sub

    Private Sub PictureBoxField482_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField482.MouseEnter
        script.ShowUnitInfo(16, 1)
    End Sub

    Private Sub PictureBoxField483_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField483.MouseEnter
        script.ShowUnitInfo(16, 2)
    End Sub

    Private Sub PictureBoxField484_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField484.MouseEnter
        script.ShowUnitInfo(16, 3)
    End Sub

    Private Sub PictureBoxField485_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField485.MouseEnter
        script.ShowUnitInfo(16, 4)
    End Sub

    Private Sub PictureBoxField486_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField486.MouseEnter
        ' 486 - 481 = 5 gives the column, and 485 \ 30 = 16 gives the row.
        script.ShowUnitInfo(16, 5)
    End Sub

    Private Sub PictureBoxField487_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField487.MouseEnter
        script.ShowUnitInfo(16, 6)
    End Sub

    Private Sub PictureBoxField488_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField488.MouseEnter
        script.ShowUnitInfo(16, 7)
    End Sub

    Private Sub PictureBoxField489_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField489.MouseEnter
        script.ShowUnitInfo(16, 8)
    End Sub

    Private Sub PictureBoxField490_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField490.MouseEnter
        ' 490 - 1 = 489 = 16 * 30 + 9, which gives row 16, column 9.
        script.ShowUnitInfo(16, 9)
    End Sub

    Private Sub PictureBoxField491_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField491.MouseEnter
        script.ShowUnitInfo(16, 10)
    End Sub

    Private Sub PictureBoxField492_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField492.MouseEnter
        script.ShowUnitInfo(16, 11)
    End Sub

    Private Sub PictureBoxField493_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField493.MouseEnter
        script.ShowUnitInfo(16, 12)
    End Sub

    Private Sub PictureBoxField494_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField494.MouseEnter
        script.ShowUnitInfo(16, 13)
    End Sub

    Private Sub PictureBoxField495_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField495.MouseEnter
        script.ShowUnitInfo(16, 14)
    End Sub

    Private Sub PictureBoxField496_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField496.MouseEnter
        ' 496 = 16 * 30 + 15 + 1, so row 16, column 15. The next handler, for 497, passes column
        ' 16.
        script.ShowUnitInfo(16, 15)
    End Sub

    ''' <summary>
    ''' A Handles clause binds to the control field by name. Renaming a picture box in the designer
    ''' without updating this clause stops the code from compiling.
    ''' </summary>
    Private Sub PictureBoxField497_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxField497.MouseEnter
        ' 497 = 16 * 30 + 16 + 1 gives row 16, column 16. Any control added after this one should
        ' follow the same formula so its number and coordinates stay in step.
        script.ShowUnitInfo(16, 16)
    End Sub

End Class
