' Routes mouse hover on the game map to square lookups: each PictureBox from PictureBoxField1370
' to PictureBoxField1585 has its own MouseEnter handler, bound by a Handles clause, that passes a
' fixed pair to ShowUnitInfo. The pair follows box number N as ((N - 1) \ 30, (N - 1) Mod 30). The
' handlers are laid out in box order, so the second argument climbs from 0 to 29 and the first
' rises by one at each wrap, from (45, 19) up to (52, 24). No handler reads sender or e or keeps
' any state, so the square reported depends only on which Sub the event reaches. Two handlers, for
' boxes 1568 and 1583, follow the unit call with a ShowBaseInfo call on the same pair.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each map square has its own PictureBox and its own handler. Box number N maps to the pair
    ''' ((N - 1) \ 30, (N - 1) Mod 30), so each value of the first argument covers 30 squares, with
    ''' the second argument running from 0 to 29. For example, box 1370 gives (1369 \ 30, 1369 Mod
    ''' 30) = (45, 19). When adding or renaming a handler, keep the box number and the pair in step
    ''' with this rule, or hovering one square will show another square's unit.
    ''' </summary>
    Private Sub PictureBoxField1370_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1370.MouseEnter
        ' MouseEnter is raised once when the pointer crosses into the box, not on every move
        ' inside it, so the info is refreshed only when a square is entered.
        ShowUnitInfo(45, 19)
    End Sub
    ''' <summary>
    ''' The Handles clause ties this Sub to the event of this one named box. If a box is renamed
    ''' without updating its clause, that square shows nothing on hover.
    ''' </summary>
    Private Sub PictureBoxField1371_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1371.MouseEnter
        ' The square comes only from the literal pair, never from sender. A copied handler whose
        ' pair is left unchanged makes two boxes report the same square.
        ShowUnitInfo(45, 20)
    End Sub
    ''' <summary>
    ''' Box 1372 traces as 1371 \ 30 = 45 and 1371 Mod 30 = 21, giving (45, 21); each step of one in
    ''' the box number moves the second argument up by one.
    ''' </summary>
    Private Sub PictureBoxField1372_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1372.MouseEnter
        ShowUnitInfo(45, 21)
    End Sub
    ''' <summary>
    ''' Handles binds this Sub at compile time, so PictureBoxField1373 must be a WithEvents member
    ''' of the form; removing that box without removing this Sub stops the build.
    ''' </summary>
    Private Sub PictureBoxField1373_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1373.MouseEnter
        ShowUnitInfo(45, 22)
    End Sub
    ''' <summary>
    ''' Box 1374 minus one is 1373, which is 45 * 30 + 23, so the literal second argument is 23 and
    ''' the first stays 45.
    ''' </summary>
    Private Sub PictureBoxField1374_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1374.MouseEnter
        ShowUnitInfo(45, 23)
    End Sub
    ''' <summary>
    ''' sender is not read, so pointing this Handles clause at a different box would make that box
    ''' report (45, 24) with no other change.
    ''' </summary>
    Private Sub PictureBoxField1375_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1375.MouseEnter
        ShowUnitInfo(45, 24)
    End Sub
    ''' <summary>
    ''' Integer division with \ discards the remainder, so 1375 \ 30 is 45 even though 1375 / 30
    ''' would be about 45.83; box 1376 lands on (45, 25).
    ''' </summary>
    Private Sub PictureBoxField1376_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1376.MouseEnter
        ShowUnitInfo(45, 25)
    End Sub
    ''' <summary>
    ''' Box 1377: 1376 = 1350 + 26, and 1350 is 45 * 30, the box-minus-one value of column 0 in this
    ''' row, so the pair is (45, 26).
    ''' </summary>
    Private Sub PictureBoxField1377_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1377.MouseEnter
        ShowUnitInfo(45, 26)
    End Sub
    ''' <summary>
    ''' Sub names must be unique in the class, so a handler copied for a new box fails to compile
    ''' until its name changes; its pair still has to be changed by hand, here 1377 Mod 30 = 27.
    ''' </summary>
    Private Sub PictureBoxField1378_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1378.MouseEnter
        ShowUnitInfo(45, 27)
    End Sub
    ''' <summary>
    ''' Box 1379 gives 1378 Mod 30 = 28, one short of the largest value the second argument can take
    ''' under the 30-per-row rule.
    ''' </summary>
    Private Sub PictureBoxField1379_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1379.MouseEnter
        ShowUnitInfo(45, 28)
    End Sub
    ''' <summary>
    ''' Reverse check: 45 * 30 + 29 + 1 = 1380, so this is the highest box whose first argument is
    ''' 45.
    ''' </summary>
    Private Sub PictureBoxField1380_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1380.MouseEnter
        ' Column 29 is the last one in a row. The next box, 1381, wraps to column 0 of the
        ' following row.
        ShowUnitInfo(45, 29)
    End Sub

    ''' <summary>
    ''' Row 46 starts here: 46 * 30 + 0 + 1 = 1381. The first argument rises by one exactly where
    ''' the second wraps from 29 back to 0.
    ''' </summary>
    Private Sub PictureBoxField1381_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1381.MouseEnter
        ' 1380 is exactly 46 * 30, so 1380 Mod 30 falls to 0 while 1380 \ 30 rises to 46; both
        ' changes happen on the same box.
        ShowUnitInfo(46, 0)
    End Sub
    Private Sub PictureBoxField1382_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1382.MouseEnter
        ShowUnitInfo(46, 1)
    End Sub
    Private Sub PictureBoxField1383_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1383.MouseEnter
        ' Box 1383 gives 1382 - 1380 = 2 as the second argument; in this row the first argument is
        ' 46 for every box from 1381 to 1410.
        ShowUnitInfo(46, 2)
    End Sub
    Private Sub PictureBoxField1384_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1384.MouseEnter
        ShowUnitInfo(46, 3)
    End Sub
    Private Sub PictureBoxField1385_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1385.MouseEnter
        ShowUnitInfo(46, 4)
    End Sub
    Private Sub PictureBoxField1386_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1386.MouseEnter
        ' WinForms raises MouseEnter on the thread that owns the box, so a sweep across boxes
        ' 1385, 1386 and 1387 reaches their handlers in the order the boxes are entered.
        ShowUnitInfo(46, 5)
    End Sub
    Private Sub PictureBoxField1387_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1387.MouseEnter
        ShowUnitInfo(46, 6)
    End Sub
    Private Sub PictureBoxField1388_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1388.MouseEnter
        ShowUnitInfo(46, 7)
    End Sub
    Private Sub PictureBoxField1389_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1389.MouseEnter
        ShowUnitInfo(46, 8)
    End Sub
    Private Sub PictureBoxField1390_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1390.MouseEnter
        ' Box 1390 is 46 * 30 + 9 + 1, so the pair is (46, 9); box numbers ending in 0 do not line
        ' up with column 0, because the count starts at box 1.
        ShowUnitInfo(46, 9)
    End Sub
    Private Sub PictureBoxField1391_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1391.MouseEnter
        ShowUnitInfo(46, 10)
    End Sub
    Private Sub PictureBoxField1392_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1392.MouseEnter
        ShowUnitInfo(46, 11)
    End Sub
    Private Sub PictureBoxField1393_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1393.MouseEnter
        ShowUnitInfo(46, 12)
    End Sub
    Private Sub PictureBoxField1394_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1394.MouseEnter
        ' Box 1394: 1393 \ 30 = 46 and 1393 Mod 30 = 13. Both operands are whole numbers, so no
        ' rounding enters the pair.
        ShowUnitInfo(46, 13)
    End Sub
    Private Sub PictureBoxField1395_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1395.MouseEnter
        ShowUnitInfo(46, 14)
    End Sub
    Private Sub PictureBoxField1396_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1396.MouseEnter
        ShowUnitInfo(46, 15)
    End Sub
    Private Sub PictureBoxField1397_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1397.MouseEnter
        ShowUnitInfo(46, 16)
    End Sub
    Private Sub PictureBoxField1398_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1398.MouseEnter
        ' Box 1398 maps to (46, 17). Swapping the two arguments by mistake would pass (17, 46),
        ' whose second value lies outside the 0 to 29 range the rule produces.
        ShowUnitInfo(46, 17)
    End Sub
    Private Sub PictureBoxField1399_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1399.MouseEnter
        ShowUnitInfo(46, 18)
    End Sub
    Private Sub PictureBoxField1400_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1400.MouseEnter
        ' Mid-row check: 46 * 30 + 19 + 1 = 1400, matching the box name.
        ShowUnitInfo(46, 19)
    End Sub
    Private Sub PictureBoxField1401_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1401.MouseEnter
        ShowUnitInfo(46, 20)
    End Sub
    ''' <summary>
    ''' Box 1402 gives 1401 - 46 * 30 = 21, which matches the literal below; the handlers for 1401
    ''' and 1403 sit on columns 20 and 22.
    ''' </summary>
    Private Sub PictureBoxField1402_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1402.MouseEnter
        ShowUnitInfo(46, 21)
    End Sub
    Private Sub PictureBoxField1403_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1403.MouseEnter
        ShowUnitInfo(46, 22)
    End Sub
    Private Sub PictureBoxField1404_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1404.MouseEnter
        ShowUnitInfo(46, 23)
    End Sub
    Private Sub PictureBoxField1405_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1405.MouseEnter
        ShowUnitInfo(46, 24)
    End Sub
    ''' <summary>
    ''' Column 25 of row 46: 46 * 30 + 25 + 1 = 1406. The argument order used throughout is the
    ''' quotient first and the remainder second.
    ''' </summary>
    Private Sub PictureBoxField1406_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1406.MouseEnter
        ShowUnitInfo(46, 25)
    End Sub
    Private Sub PictureBoxField1407_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1407.MouseEnter
        ShowUnitInfo(46, 26)
    End Sub
    Private Sub PictureBoxField1408_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1408.MouseEnter
        ShowUnitInfo(46, 27)
    End Sub
    Private Sub PictureBoxField1409_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1409.MouseEnter
        ShowUnitInfo(46, 28)
    End Sub
    Private Sub PictureBoxField1410_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1410.MouseEnter
        ' Box 1410 gives 1409 \ 30 = 46 and 1409 Mod 30 = 29; because 1410 itself equals 47 * 30,
        ' the very next box moves to the next value of the first argument.
        ShowUnitInfo(46, 29)
    End Sub

    ''' <summary>
    ''' Row 47 starts here: 47 * 30 + 0 + 1 = 1411.
    ''' </summary>
    Private Sub PictureBoxField1411_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1411.MouseEnter
        ' Box 1411 minus one is 1410 = 47 * 30 exactly, so the remainder is 0 and the quotient is
        ' 47.
        ShowUnitInfo(47, 0)
    End Sub
    Private Sub PictureBoxField1412_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1412.MouseEnter
        ShowUnitInfo(47, 1)
    End Sub
    Private Sub PictureBoxField1413_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1413.MouseEnter
        ShowUnitInfo(47, 2)
    End Sub
    Private Sub PictureBoxField1414_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1414.MouseEnter
        ' Box 1414: 1413 - 1410 = 3. Each row spans 30 boxes, so the same second argument appears
        ' again 30 boxes later, at box 1444 with first argument 48.
        ShowUnitInfo(47, 3)
    End Sub
    Private Sub PictureBoxField1415_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1415.MouseEnter
        ShowUnitInfo(47, 4)
    End Sub
    Private Sub PictureBoxField1416_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1416.MouseEnter
        ShowUnitInfo(47, 5)
    End Sub
    Private Sub PictureBoxField1417_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1417.MouseEnter
        ShowUnitInfo(47, 6)
    End Sub
    Private Sub PictureBoxField1418_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1418.MouseEnter
        ' Moving the pointer from box 1418 to the box beside it raises MouseEnter on the new box,
        ' so the next call comes from that box's own handler; nothing here runs on leave.
        ShowUnitInfo(47, 7)
    End Sub
    Private Sub PictureBoxField1419_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1419.MouseEnter
        ShowUnitInfo(47, 8)
    End Sub
    Private Sub PictureBoxField1420_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1420.MouseEnter
        ShowUnitInfo(47, 9)
    End Sub
    Private Sub PictureBoxField1421_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1421.MouseEnter
        ShowUnitInfo(47, 10)
    End Sub
    Private Sub PictureBoxField1422_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1422.MouseEnter
        ' Box 1422: 1421 \ 30 = 47 with remainder 11, since 47 * 30 = 1410 and 1421 - 1410 = 11.
        ShowUnitInfo(47, 11)
    End Sub
    Private Sub PictureBoxField1423_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1423.MouseEnter
        ShowUnitInfo(47, 12)
    End Sub
    Private Sub PictureBoxField1424_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1424.MouseEnter
        ShowUnitInfo(47, 13)
    End Sub
    Private Sub PictureBoxField1425_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1425.MouseEnter
        ShowUnitInfo(47, 14)
    End Sub
    Private Sub PictureBoxField1426_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1426.MouseEnter
        ' The literal pair is the only input to ShowUnitInfo; for box 1426 that is (47, 15), from
        ' 1425 = 1410 + 15.
        ShowUnitInfo(47, 15)
    End Sub
    Private Sub PictureBoxField1427_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1427.MouseEnter
        ShowUnitInfo(47, 16)
    End Sub
    Private Sub PictureBoxField1428_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1428.MouseEnter
        ShowUnitInfo(47, 17)
    End Sub
    Private Sub PictureBoxField1429_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1429.MouseEnter
        ShowUnitInfo(47, 18)
    End Sub
    Private Sub PictureBoxField1430_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1430.MouseEnter
        ' Box 1430 ends in 0 yet sits at column 19: 1429 - 1410 = 19. Column 0 of this row belongs
        ' to box 1411.
        ShowUnitInfo(47, 19)
    End Sub
    Private Sub PictureBoxField1431_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1431.MouseEnter
        ShowUnitInfo(47, 20)
    End Sub
    Private Sub PictureBoxField1432_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1432.MouseEnter
        ShowUnitInfo(47, 21)
    End Sub
    Private Sub PictureBoxField1433_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1433.MouseEnter
        ShowUnitInfo(47, 22)
    End Sub
    Private Sub PictureBoxField1434_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1434.MouseEnter
        ' The minus one in the rule matters: using 1434 \ 30 and 1434 Mod 30 directly would give
        ' (47, 24), the square of the next box, instead of (47, 23).
        ShowUnitInfo(47, 23)
    End Sub
    Private Sub PictureBoxField1435_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1435.MouseEnter
        ShowUnitInfo(47, 24)
    End Sub
    Private Sub PictureBoxField1436_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1436.MouseEnter
        ShowUnitInfo(47, 25)
    End Sub
    Private Sub PictureBoxField1437_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1437.MouseEnter
        ShowUnitInfo(47, 26)
    End Sub
    Private Sub PictureBoxField1438_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1438.MouseEnter
        ' Box 1438: 1437 Mod 30 = 27, two columns before the wrap at box 1440.
        ShowUnitInfo(47, 27)
    End Sub
    Private Sub PictureBoxField1439_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1439.MouseEnter
        ShowUnitInfo(47, 28)
    End Sub
    Private Sub PictureBoxField1440_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1440.MouseEnter
        ' Last column of row 47: 47 * 30 + 29 + 1 = 1440.
        ShowUnitInfo(47, 29)
    End Sub

    ''' <summary>
    ''' Row 48 starts here: 48 * 30 + 0 + 1 = 1441.
    ''' </summary>
    Private Sub PictureBoxField1441_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1441.MouseEnter
        ' 1440 is 48 * 30, so box 1441 opens the row with remainder 0; its handler is the first
        ' whose literal starts with 48.
        ShowUnitInfo(48, 0)
    End Sub
    Private Sub PictureBoxField1442_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1442.MouseEnter
        ShowUnitInfo(48, 1)
    End Sub
    Private Sub PictureBoxField1443_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1443.MouseEnter
        ShowUnitInfo(48, 2)
    End Sub
    Private Sub PictureBoxField1444_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1444.MouseEnter
        ' Box 1444 gives (48, 3), 30 boxes after box 1414 at (47, 3): adding 30 to a box number
        ' adds one to the first argument and leaves the second unchanged.
        ShowUnitInfo(48, 3)
    End Sub
    Private Sub PictureBoxField1445_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1445.MouseEnter
        ShowUnitInfo(48, 4)
    End Sub
    Private Sub PictureBoxField1446_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1446.MouseEnter
        ShowUnitInfo(48, 5)
    End Sub
    Private Sub PictureBoxField1447_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1447.MouseEnter
        ShowUnitInfo(48, 6)
    End Sub
    Private Sub PictureBoxField1448_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1448.MouseEnter
        ' Box 1448: 1447 - 1440 = 7. Every handler in this row, boxes 1441 through 1470, passes 48
        ' as the first argument.
        ShowUnitInfo(48, 7)
    End Sub
    Private Sub PictureBoxField1449_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1449.MouseEnter
        ShowUnitInfo(48, 8)
    End Sub
    Private Sub PictureBoxField1450_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1450.MouseEnter
        ShowUnitInfo(48, 9)
    End Sub
    Private Sub PictureBoxField1451_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1451.MouseEnter
        ShowUnitInfo(48, 10)
    End Sub
    Private Sub PictureBoxField1452_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1452.MouseEnter
        ' Nothing in this handler checks the pair against the box; a typo such as (48, 12) here
        ' would compile and report the square of box 1453 instead.
        ShowUnitInfo(48, 11)
    End Sub
    Private Sub PictureBoxField1453_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1453.MouseEnter
        ShowUnitInfo(48, 12)
    End Sub
    Private Sub PictureBoxField1454_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1454.MouseEnter
        ShowUnitInfo(48, 13)
    End Sub
    Private Sub PictureBoxField1455_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1455.MouseEnter
        ShowUnitInfo(48, 14)
    End Sub
    Private Sub PictureBoxField1456_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1456.MouseEnter
        ' Box 1456: 1455 \ 30 = 48 and 1455 Mod 30 = 15, so the pair is (48, 15).
        ShowUnitInfo(48, 15)
    End Sub
    Private Sub PictureBoxField1457_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1457.MouseEnter
        ShowUnitInfo(48, 16)
    End Sub
    Private Sub PictureBoxField1458_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1458.MouseEnter
        ShowUnitInfo(48, 17)
    End Sub
    Private Sub PictureBoxField1459_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1459.MouseEnter
        ShowUnitInfo(48, 18)
    End Sub
    Private Sub PictureBoxField1460_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1460.MouseEnter
        ' Box 1460: 1459 - 1440 = 19, giving (48, 19), the same column as box 1370 at (45, 19),
        ' exactly 90 boxes and three rows earlier.
        ShowUnitInfo(48, 19)
    End Sub
    Private Sub PictureBoxField1461_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1461.MouseEnter
        ShowUnitInfo(48, 20)
    End Sub
    Private Sub PictureBoxField1462_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1462.MouseEnter
        ShowUnitInfo(48, 21)
    End Sub
    Private Sub PictureBoxField1463_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1463.MouseEnter
        ShowUnitInfo(48, 22)
    End Sub
    Private Sub PictureBoxField1464_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1464.MouseEnter
        ' MouseEnter supplies a plain EventArgs with no pointer position, so the square is fixed
        ' in each handler rather than computed from e.
        ShowUnitInfo(48, 23)
    End Sub
    Private Sub PictureBoxField1465_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1465.MouseEnter
        ShowUnitInfo(48, 24)
    End Sub
    Private Sub PictureBoxField1466_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1466.MouseEnter
        ShowUnitInfo(48, 25)
    End Sub
    Private Sub PictureBoxField1467_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1467.MouseEnter
        ShowUnitInfo(48, 26)
    End Sub
    Private Sub PictureBoxField1468_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1468.MouseEnter
        ' Box 1468: 1467 Mod 30 = 27, leaving two more boxes, 1469 and 1470, before the row wraps.
        ShowUnitInfo(48, 27)
    End Sub
    Private Sub PictureBoxField1469_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1469.MouseEnter
        ShowUnitInfo(48, 28)
    End Sub
    Private Sub PictureBoxField1470_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1470.MouseEnter
        ' Box 1470 gives (48, 29); 1470 itself is 49 * 30, so box 1471 starts the next row.
        ShowUnitInfo(48, 29)
    End Sub

    ''' <summary>
    ''' Row 49 starts here: 49 * 30 + 0 + 1 = 1471.
    ''' </summary>
    Private Sub PictureBoxField1471_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1471.MouseEnter
        ' Box 1471: 1470 \ 30 = 49 and 1470 Mod 30 = 0, making this the first handler of row 49.
        ShowUnitInfo(49, 0)
    End Sub
    Private Sub PictureBoxField1472_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1472.MouseEnter
        ShowUnitInfo(49, 1)
    End Sub
    Private Sub PictureBoxField1473_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1473.MouseEnter
        ShowUnitInfo(49, 2)
    End Sub
    Private Sub PictureBoxField1474_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1474.MouseEnter
        ShowUnitInfo(49, 3)
    End Sub
    Private Sub PictureBoxField1475_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1475.MouseEnter
        ' Box 1475: 1474 - 1470 = 4. The quotient changes only at multiples of 30 in the
        ' box-minus-one value, so it stays 49 up to box 1500.
        ShowUnitInfo(49, 4)
    End Sub
    Private Sub PictureBoxField1476_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1476.MouseEnter
        ShowUnitInfo(49, 5)
    End Sub
    Private Sub PictureBoxField1477_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1477.MouseEnter
        ShowUnitInfo(49, 6)
    End Sub
    Private Sub PictureBoxField1478_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1478.MouseEnter
        ShowUnitInfo(49, 7)
    End Sub
    Private Sub PictureBoxField1479_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1479.MouseEnter
        ' Box 1479: 1478 = 49 * 30 + 8, so the handler sits at column 8 of row 49.
        ShowUnitInfo(49, 8)
    End Sub
    Private Sub PictureBoxField1480_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1480.MouseEnter
        ShowUnitInfo(49, 9)
    End Sub
    Private Sub PictureBoxField1481_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1481.MouseEnter
        ShowUnitInfo(49, 10)
    End Sub
    Private Sub PictureBoxField1482_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1482.MouseEnter
        ShowUnitInfo(49, 11)
    End Sub
    Private Sub PictureBoxField1483_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1483.MouseEnter
        ' Box 1483 maps to (49, 12). Re-entering the same box after leaving it raises MouseEnter
        ' again, so this call repeats on each visit.
        ShowUnitInfo(49, 12)
    End Sub
    Private Sub PictureBoxField1484_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1484.MouseEnter
        ShowUnitInfo(49, 13)
    End Sub
    Private Sub PictureBoxField1485_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1485.MouseEnter
        ShowUnitInfo(49, 14)
    End Sub
    Private Sub PictureBoxField1486_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1486.MouseEnter
        ShowUnitInfo(49, 15)
    End Sub
    Private Sub PictureBoxField1487_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1487.MouseEnter
        ' Box 1487: 1486 Mod 30 = 16, since 1486 - 1470 = 16.
        ShowUnitInfo(49, 16)
    End Sub
    Private Sub PictureBoxField1488_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1488.MouseEnter
        ShowUnitInfo(49, 17)
    End Sub
    Private Sub PictureBoxField1489_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1489.MouseEnter
        ShowUnitInfo(49, 18)
    End Sub
    Private Sub PictureBoxField1490_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1490.MouseEnter
        ShowUnitInfo(49, 19)
    End Sub
    Private Sub PictureBoxField1491_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1491.MouseEnter
        ' Box 1491 gives (49, 20). Pairs in this row share the first argument, so the literal (49,
        ' appears in exactly the 30 handlers from 1471 to 1500.
        ShowUnitInfo(49, 20)
    End Sub
    Private Sub PictureBoxField1492_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1492.MouseEnter
        ShowUnitInfo(49, 21)
    End Sub
    Private Sub PictureBoxField1493_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1493.MouseEnter
        ShowUnitInfo(49, 22)
    End Sub
    Private Sub PictureBoxField1494_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1494.MouseEnter
        ShowUnitInfo(49, 23)
    End Sub
    Private Sub PictureBoxField1495_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1495.MouseEnter
        ' Box 1495: 1494 - 1470 = 24, so the pair is (49, 24).
        ShowUnitInfo(49, 24)
    End Sub
    Private Sub PictureBoxField1496_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1496.MouseEnter
        ShowUnitInfo(49, 25)
    End Sub
    Private Sub PictureBoxField1497_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1497.MouseEnter
        ShowUnitInfo(49, 26)
    End Sub
    Private Sub PictureBoxField1498_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1498.MouseEnter
        ShowUnitInfo(49, 27)
    End Sub
    Private Sub PictureBoxField1499_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1499.MouseEnter
        ' Box 1499 gives (49, 28); the following handler for box 1500 holds the last column of
        ' this row.
        ShowUnitInfo(49, 28)
    End Sub
    Private Sub PictureBoxField1500_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1500.MouseEnter
        ' Box 1500 is column 29 of row 49: 49 * 30 + 29 + 1 = 1500.
        ShowUnitInfo(49, 29)
    End Sub

    ''' <summary>
    ''' Row 50 starts here: 50 * 30 + 0 + 1 = 1501.
    ''' </summary>
    Private Sub PictureBoxField1501_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1501.MouseEnter
        ' Box 1501: 1500 = 50 * 30, so the remainder is 0 and the quotient is 50; no handler
        ' before box 1568 calls ShowBaseInfo.
        ShowUnitInfo(50, 0)
    End Sub
    Private Sub PictureBoxField1502_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1502.MouseEnter
        ShowUnitInfo(50, 1)
    End Sub
    Private Sub PictureBoxField1503_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1503.MouseEnter
        ShowUnitInfo(50, 2)
    End Sub
    Private Sub PictureBoxField1504_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1504.MouseEnter
        ShowUnitInfo(50, 3)
    End Sub
    Private Sub PictureBoxField1505_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1505.MouseEnter
        ' Box 1505: 1504 - 1500 = 4, matching the literal (50, 4).
        ShowUnitInfo(50, 4)
    End Sub
    Private Sub PictureBoxField1506_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1506.MouseEnter
        ShowUnitInfo(50, 5)
    End Sub
    Private Sub PictureBoxField1507_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1507.MouseEnter
        ShowUnitInfo(50, 6)
    End Sub
    Private Sub PictureBoxField1508_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1508.MouseEnter
        ShowUnitInfo(50, 7)
    End Sub
    Private Sub PictureBoxField1509_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1509.MouseEnter
        ' Box 1509: 1508 \ 30 = 50 with remainder 8, so the pair is (50, 8).
        ShowUnitInfo(50, 8)
    End Sub
    Private Sub PictureBoxField1510_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1510.MouseEnter
        ShowUnitInfo(50, 9)
    End Sub
    Private Sub PictureBoxField1511_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1511.MouseEnter
        ShowUnitInfo(50, 10)
    End Sub
    Private Sub PictureBoxField1512_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1512.MouseEnter
        ShowUnitInfo(50, 11)
    End Sub
    Private Sub PictureBoxField1513_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1513.MouseEnter
        ' Box 1513 gives (50, 12); changing the row width from 30 would mean rewriting every
        ' literal pair here, since none of them is computed.
        ShowUnitInfo(50, 12)
    End Sub
    Private Sub PictureBoxField1514_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1514.MouseEnter
        ShowUnitInfo(50, 13)
    End Sub
    Private Sub PictureBoxField1515_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1515.MouseEnter
        ShowUnitInfo(50, 14)
    End Sub
    Private Sub PictureBoxField1516_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1516.MouseEnter
        ShowUnitInfo(50, 15)
    End Sub
    Private Sub PictureBoxField1517_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1517.MouseEnter
        ' Box 1517: 1516 - 1500 = 16, so the pair is (50, 16).
        ShowUnitInfo(50, 16)
    End Sub
    Private Sub PictureBoxField1518_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1518.MouseEnter
        ShowUnitInfo(50, 17)
    End Sub
    Private Sub PictureBoxField1519_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1519.MouseEnter
        ShowUnitInfo(50, 18)
    End Sub
    Private Sub PictureBoxField1520_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1520.MouseEnter
        ShowUnitInfo(50, 19)
    End Sub
    Private Sub PictureBoxField1521_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1521.MouseEnter
        ' Box 1521: 1520 Mod 30 = 20. This handler differs from its neighbours only in the box
        ' name and the second literal.
        ShowUnitInfo(50, 20)
    End Sub
    Private Sub PictureBoxField1522_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1522.MouseEnter
        ShowUnitInfo(50, 21)
    End Sub
    Private Sub PictureBoxField1523_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1523.MouseEnter
        ShowUnitInfo(50, 22)
    End Sub
    Private Sub PictureBoxField1524_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1524.MouseEnter
        ShowUnitInfo(50, 23)
    End Sub
    Private Sub PictureBoxField1525_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1525.MouseEnter
        ' Box 1525 gives (50, 24); 1525 - 1 = 1524 = 50 * 30 + 24.
        ShowUnitInfo(50, 24)
    End Sub
    Private Sub PictureBoxField1526_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1526.MouseEnter
        ShowUnitInfo(50, 25)
    End Sub
    Private Sub PictureBoxField1527_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1527.MouseEnter
        ShowUnitInfo(50, 26)
    End Sub
    Private Sub PictureBoxField1528_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1528.MouseEnter
        ShowUnitInfo(50, 27)
    End Sub
    Private Sub PictureBoxField1529_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1529.MouseEnter
        ShowUnitInfo(50, 28)
    End Sub
    Private Sub PictureBoxField1530_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1530.MouseEnter
        ' Box 1530 ends row 50 at column 29, and 1530 equals 51 * 30, so box 1531 wraps to (51,
        ' 0).
        ShowUnitInfo(50, 29)
    End Sub

    ''' <summary>
    ''' Row 51 starts here: 51 * 30 + 0 + 1 = 1531.
    ''' </summary>
    Private Sub PictureBoxField1531_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1531.MouseEnter
        ' Box 1531: 1530 \ 30 = 51 and 1530 Mod 30 = 0.
        ShowUnitInfo(51, 0)
    End Sub
    Private Sub PictureBoxField1532_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1532.MouseEnter
        ShowUnitInfo(51, 1)
    End Sub
    Private Sub PictureBoxField1533_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1533.MouseEnter
        ShowUnitInfo(51, 2)
    End Sub
    Private Sub PictureBoxField1534_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1534.MouseEnter
        ShowUnitInfo(51, 3)
    End Sub
    Private Sub PictureBoxField1535_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1535.MouseEnter
        ' Box 1535: 1534 - 1530 = 4. Box 1505, 30 numbers earlier, passes (50, 4), one step back
        ' in the first argument.
        ShowUnitInfo(51, 4)
    End Sub
    Private Sub PictureBoxField1536_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1536.MouseEnter
        ShowUnitInfo(51, 5)
    End Sub
    Private Sub PictureBoxField1537_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1537.MouseEnter
        ShowUnitInfo(51, 6)
    End Sub
    Private Sub PictureBoxField1538_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1538.MouseEnter
        ShowUnitInfo(51, 7)
    End Sub
    Private Sub PictureBoxField1539_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1539.MouseEnter
        ' Box 1539 maps to (51, 8), from 1538 = 51 * 30 + 8.
        ShowUnitInfo(51, 8)
    End Sub
    Private Sub PictureBoxField1540_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1540.MouseEnter
        ShowUnitInfo(51, 9)
    End Sub
    Private Sub PictureBoxField1541_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1541.MouseEnter
        ShowUnitInfo(51, 10)
    End Sub
    Private Sub PictureBoxField1542_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1542.MouseEnter
        ShowUnitInfo(51, 11)
    End Sub
    Private Sub PictureBoxField1543_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1543.MouseEnter
        ' Box 1543: 1542 Mod 30 = 12. This handler has no base call, so hovering this square does
        ' not reach ShowBaseInfo.
        ShowUnitInfo(51, 12)
    End Sub
    Private Sub PictureBoxField1544_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1544.MouseEnter
        ShowUnitInfo(51, 13)
    End Sub
    Private Sub PictureBoxField1545_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1545.MouseEnter
        ShowUnitInfo(51, 14)
    End Sub
    Private Sub PictureBoxField1546_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1546.MouseEnter
        ShowUnitInfo(51, 15)
    End Sub
    Private Sub PictureBoxField1547_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1547.MouseEnter
        ' Box 1547 gives (51, 16); 1546 - 1530 = 16.
        ShowUnitInfo(51, 16)
    End Sub
    Private Sub PictureBoxField1548_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1548.MouseEnter
        ShowUnitInfo(51, 17)
    End Sub
    Private Sub PictureBoxField1549_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1549.MouseEnter
        ShowUnitInfo(51, 18)
    End Sub
    Private Sub PictureBoxField1550_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1550.MouseEnter
        ShowUnitInfo(51, 19)
    End Sub
    Private Sub PictureBoxField1551_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1551.MouseEnter
        ' Box 1551: 1550 \ 30 = 51 with remainder 20, so the pair is (51, 20).
        ShowUnitInfo(51, 20)
    End Sub
    Private Sub PictureBoxField1552_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1552.MouseEnter
        ShowUnitInfo(51, 21)
    End Sub
    Private Sub PictureBoxField1553_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1553.MouseEnter
        ShowUnitInfo(51, 22)
    End Sub
    Private Sub PictureBoxField1554_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1554.MouseEnter
        ShowUnitInfo(51, 23)
    End Sub
    Private Sub PictureBoxField1555_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1555.MouseEnter
        ' Box 1555 maps to (51, 24); the same column in row 52 is box 1585, the last handler here.
        ShowUnitInfo(51, 24)
    End Sub
    Private Sub PictureBoxField1556_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1556.MouseEnter
        ShowUnitInfo(51, 25)
    End Sub
    Private Sub PictureBoxField1557_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1557.MouseEnter
        ShowUnitInfo(51, 26)
    End Sub
    Private Sub PictureBoxField1558_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1558.MouseEnter
        ShowUnitInfo(51, 27)
    End Sub
    Private Sub PictureBoxField1559_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1559.MouseEnter
        ShowUnitInfo(51, 28)
    End Sub
    Private Sub PictureBoxField1560_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1560.MouseEnter
        ' Box 1560: 1559 Mod 30 = 29, and 1560 = 52 * 30, so the handler after this one begins row
        ' 52.
        ShowUnitInfo(51, 29)
    End Sub
    ''' <summary>
    ''' Row 52 starts here: 52 * 30 + 0 + 1 = 1561. Two squares in this row also carry a base.
    ''' </summary>
    Private Sub PictureBoxField1561_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1561.MouseEnter
        ' Box 1561: 1560 \ 30 = 52 with remainder 0; this row is the only one here whose handlers
        ' include ShowBaseInfo calls.
        ShowUnitInfo(52, 0)
    End Sub
    Private Sub PictureBoxField1562_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1562.MouseEnter
        ShowUnitInfo(52, 1)
    End Sub
    Private Sub PictureBoxField1563_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1563.MouseEnter
        ShowUnitInfo(52, 2)
    End Sub
    Private Sub PictureBoxField1564_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1564.MouseEnter
        ShowUnitInfo(52, 3)
    End Sub
    Private Sub PictureBoxField1565_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1565.MouseEnter
        ' Box 1565: 1564 - 1560 = 4, giving (52, 4), a square with only the unit call.
        ShowUnitInfo(52, 4)
    End Sub
    Private Sub PictureBoxField1566_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1566.MouseEnter
        ShowUnitInfo(52, 5)
    End Sub
    Private Sub PictureBoxField1567_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1567.MouseEnter
        ' Box 1567 gives (52, 6). It sits just before the first base square, box 1568, and calls
        ' ShowUnitInfo alone.
        ShowUnitInfo(52, 6)
    End Sub
    ''' <summary>
    ''' This is the first of the two base squares: 52 * 30 + 7 + 1 = 1568. Entering it shows both
    ''' the unit info and the base info.
    ''' </summary>
    Private Sub PictureBoxField1568_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1568.MouseEnter
        ' Unit info still runs on a base square, so a unit standing on the base is reported just
        ' as it is on any other square.
        ShowUnitInfo(52, 7)
        ' Both calls must name the same square. The base info is bound to this handler rather than
        ' looked up from the pair. Moving the base to another square means moving this call to the
        ' handler whose number matches the new square under the 30-per-row rule.
        ShowBaseInfo(52, 7)
    End Sub
    ''' <summary>
    ''' Box 1569: 1568 - 1560 = 8. Past the base square the handlers return to a single ShowUnitInfo
    ''' call.
    ''' </summary>
    Private Sub PictureBoxField1569_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1569.MouseEnter
        ShowUnitInfo(52, 8)
    End Sub
    Private Sub PictureBoxField1570_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1570.MouseEnter
        ShowUnitInfo(52, 9)
    End Sub
    Private Sub PictureBoxField1571_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1571.MouseEnter
        ShowUnitInfo(52, 10)
    End Sub
    Private Sub PictureBoxField1572_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1572.MouseEnter
        ' Box 1572 maps to (52, 11), from 1571 = 52 * 30 + 11.
        ShowUnitInfo(52, 11)
    End Sub
    Private Sub PictureBoxField1573_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1573.MouseEnter
        ShowUnitInfo(52, 12)
    End Sub
    Private Sub PictureBoxField1574_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1574.MouseEnter
        ShowUnitInfo(52, 13)
    End Sub
    Private Sub PictureBoxField1575_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1575.MouseEnter
        ShowUnitInfo(52, 14)
    End Sub
    Private Sub PictureBoxField1576_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1576.MouseEnter
        ' Box 1576: 1575 Mod 30 = 15. The two base squares at columns 7 and 22 are 15 columns
        ' apart, and this square lies between them.
        ShowUnitInfo(52, 15)
    End Sub
    Private Sub PictureBoxField1577_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1577.MouseEnter
        ShowUnitInfo(52, 16)
    End Sub
    Private Sub PictureBoxField1578_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1578.MouseEnter
        ShowUnitInfo(52, 17)
    End Sub
    Private Sub PictureBoxField1579_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1579.MouseEnter
        ShowUnitInfo(52, 18)
    End Sub
    Private Sub PictureBoxField1580_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1580.MouseEnter
        ' Box 1580 gives (52, 19); 1579 - 1560 = 19.
        ShowUnitInfo(52, 19)
    End Sub
    Private Sub PictureBoxField1581_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1581.MouseEnter
        ShowUnitInfo(52, 20)
    End Sub
    Private Sub PictureBoxField1582_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1582.MouseEnter
        ' Box 1582: 1581 Mod 30 = 21, the last square with only the unit call before the second
        ' base square at column 22.
        ShowUnitInfo(52, 21)
    End Sub
    ''' <summary>
    ''' This is the second base square: 52 * 30 + 22 + 1 = 1583.
    ''' </summary>
    Private Sub PictureBoxField1583_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1583.MouseEnter
        ' As on the other base square, unit info is shown first, then base info, on every entry.
        ShowUnitInfo(52, 22)
        ' The pair must match the one passed to ShowUnitInfo above. A mismatch would show base
        ' info for a square other than the one under the pointer.
        ShowBaseInfo(52, 22)
    End Sub
    ''' <summary>
    ''' Box 1584: 1583 - 1560 = 23. After the second base square the pattern goes back to one call
    ''' per handler.
    ''' </summary>
    Private Sub PictureBoxField1584_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1584.MouseEnter
        ShowUnitInfo(52, 23)
    End Sub
    ''' <summary>
    ''' Box 1585 is the highest box handled here, and at column 24 it is not a row end, so no wrap
    ''' applies to it.
    ''' </summary>
    Private Sub PictureBoxField1585_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1585.MouseEnter
        ' Box 1585 maps to 52 * 30 + 24 + 1, which is row 52, column 24.
        ShowUnitInfo(52, 24)
    End Sub
End Class
