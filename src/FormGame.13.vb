' Turns clicks on a grid of picture boxes into calls to Script.Action, each carrying a row and a
' column index. Each of the 264 handlers is bound through Handles to one control, from
' PictureBoxField1343 to PictureBoxField1606. Each one passes a constant pair derived from that
' control's number, covering row 44 column 22 through row 53 column 15. The handlers keep no state
' and share nothing with each other, so whatever a click changes happens inside Script.Action.
' Clicks arrive in whatever order the user makes them, and each handler makes one call with no
' checks before it.
Option Explicit On
Option Strict On

Partial Public Class FormGame
    Inherits Form

#Region "フィールドクリック時のイベントハンドラ"

    ''' <summary>
    ''' Each handler sends a fixed row and column that follow from the number in the control name.
    ''' For PictureBoxFieldN the call is Script.Action((N - 1) \ 30, (N - 1) Mod 30). The pair is
    ''' written as literals, so only the name decides it: moving a picture box on the form or
    ''' reordering the Controls collection does not change which square it reports. A control that
    ''' is added or renumbered needs its pair recomputed from this rule, or clicks on it will act on
    ''' a different square.
    ''' </summary>
    Private Sub PictureBoxField1343_Click(sender As Object, e As EventArgs) Handles PictureBoxField1343.Click
        ' 1343 - 1 = 1342 = 44 * 30 + 22, which gives row 44, column 22.
        Script.Action(44, 22)
    End Sub
    ''' <summary>
    ''' The Handles clause requires a WithEvents field named PictureBoxField1344 on this form. If
    ''' the control is renamed or removed without editing this clause, the form no longer compiles.
    ''' </summary>
    Private Sub PictureBoxField1344_Click(sender As Object, e As EventArgs) Handles PictureBoxField1344.Click
        ' 1344 - 1 = 1343 = 44 * 30 + 23. The column goes up by exactly one from the previous
        ' handler while the row stays 44, as it does for every consecutive pair of names inside
        ' one row.
        Script.Action(44, 23)
    End Sub
    ''' <summary>
    ''' sender and e are ignored, and only the literal pair identifies the square. One method shared
    ''' by several controls through a longer Handles list could not tell the cells apart unless it
    ''' read sender.
    ''' </summary>
    Private Sub PictureBoxField1345_Click(sender As Object, e As EventArgs) Handles PictureBoxField1345.Click
        ' The subtraction of 1 matters. Without it, 1345 = 44 * 30 + 25 would give column 25, one
        ' square to the right of the (44, 24) sent here. A name that is a multiple of 30, such as
        ' 1380, would also land on column 0 of the next row instead of column 29 of its own.
        Script.Action(44, 24)
    End Sub
    ''' <summary>
    ''' This runs on the UI thread and calls Script.Action synchronously, so the handler does not
    ''' return until that call does.
    ''' </summary>
    Private Sub PictureBoxField1346_Click(sender As Object, e As EventArgs) Handles PictureBoxField1346.Click
        ' Row 44 enters this region part way along. Only its columns 22 to 29, the eight names
        ' 1343 to 1350, have handlers here.
        Script.Action(44, 25)
    End Sub
    ''' <summary>
    ''' Click carries no pointer position. The square is chosen by which picture box raised the
    ''' event, never by where inside it the pointer was.
    ''' </summary>
    Private Sub PictureBoxField1347_Click(sender As Object, e As EventArgs) Handles PictureBoxField1347.Click
        ' When recomputing a row, use integer division. With /, the value 1346 / 30 is about
        ' 44.87, and converting it to an integer rounds to 45, one row too far. 1346 \ 30
        ' truncates to the correct 44.
        Script.Action(44, 26)
    End Sub
    ''' <summary>
    ''' Deleting this method leaves PictureBoxField1348 with no Click handler from this code. A
    ''' click on it then calls nothing and raises no error, so square (44, 27) simply stops
    ''' responding.
    ''' </summary>
    Private Sub PictureBoxField1348_Click(sender As Object, e As EventArgs) Handles PictureBoxField1348.Click
        Script.Action(44, 27)
    End Sub
    Private Sub PictureBoxField1349_Click(sender As Object, e As EventArgs) Handles PictureBoxField1349.Click
        ' 1349 - 1 = 1348 = 44 * 30 + 28, the second to last column of row 44.
        Script.Action(44, 28)
    End Sub
    ''' <summary>
    ''' The names are consecutive, so no new name fits between two existing ones. The next free
    ''' name, 1607, maps under the same rule to 1606 = 53 * 30 + 16, that is (53, 16).
    ''' </summary>
    Private Sub PictureBoxField1350_Click(sender As Object, e As EventArgs) Handles PictureBoxField1350.Click
        ' 1350 - 1 = 1349 = 44 * 30 + 29. Column 29 is the highest index used, so a row holds 30
        ' cells, numbered 0 to 29.
        Script.Action(44, 29)
    End Sub
    ''' <summary>
    ''' Row 45 is the first row this region handles in full: names 1351 to 1380, thirty handlers,
    ''' columns 0 to 29.
    ''' </summary>
    Private Sub PictureBoxField1351_Click(sender As Object, e As EventArgs) Handles PictureBoxField1351.Click
        ' 1351 - 1 = 1350 = 45 * 30 + 0. Every 30 controls the column wraps to 0 and the row goes
        ' up by one. A row length other than 30 would shift every mapping after this point.
        Script.Action(45, 0)
    End Sub
    Private Sub PictureBoxField1352_Click(sender As Object, e As EventArgs) Handles PictureBoxField1352.Click
        ' 1352 - 1 = 1351 = 45 * 30 + 1. The quotient 45 becomes the row and the remainder 1 the
        ' column. The remainder is always below 30, so two different names never produce the same
        ' pair.
        Script.Action(45, 1)
    End Sub
    Private Sub PictureBoxField1353_Click(sender As Object, e As EventArgs) Handles PictureBoxField1353.Click
        Script.Action(45, 2)
    End Sub
    Private Sub PictureBoxField1354_Click(sender As Object, e As EventArgs) Handles PictureBoxField1354.Click
        ' Every call here passes the row first and the column second. Swapping them for this
        ' square would send (3, 45), a column value that none of these handlers ever produces.
        Script.Action(45, 3)
    End Sub
    Private Sub PictureBoxField1355_Click(sender As Object, e As EventArgs) Handles PictureBoxField1355.Click
        Script.Action(45, 4)
    End Sub
    Private Sub PictureBoxField1356_Click(sender As Object, e As EventArgs) Handles PictureBoxField1356.Click
        ' 1356 - 1 = 1355 = 45 * 30 + 5. Within row 45 the column is also N - 1351, here 1356 -
        ' 1351 = 5.
        Script.Action(45, 5)
    End Sub
    Private Sub PictureBoxField1357_Click(sender As Object, e As EventArgs) Handles PictureBoxField1357.Click
        Script.Action(45, 6)
    End Sub
    Private Sub PictureBoxField1358_Click(sender As Object, e As EventArgs) Handles PictureBoxField1358.Click
        ' If a second method also listed PictureBoxField1358.Click in its Handles clause, both
        ' methods would run on every click, and Script.Action would be called once for each of
        ' them.
        Script.Action(45, 7)
    End Sub
    Private Sub PictureBoxField1359_Click(sender As Object, e As EventArgs) Handles PictureBoxField1359.Click
        Script.Action(45, 8)
    End Sub
    Private Sub PictureBoxField1360_Click(sender As Object, e As EventArgs) Handles PictureBoxField1360.Click
        ' With Option Strict On, late binding is not allowed, so Script.Action must resolve at
        ' compile time. Renaming or removing Action shows up as a compile error in each of these
        ' handlers rather than as a failure on the first click.
        Script.Action(45, 9)
    End Sub
    Private Sub PictureBoxField1361_Click(sender As Object, e As EventArgs) Handles PictureBoxField1361.Click
        Script.Action(45, 10)
    End Sub
    Private Sub PictureBoxField1362_Click(sender As Object, e As EventArgs) Handles PictureBoxField1362.Click
        ' The method is Private, so only FormGame itself can call it. Since sender and e are never
        ' read, a direct call such as PictureBoxField1362_Click(Nothing, EventArgs.Empty) sends
        ' the same (45, 11) as a real click.
        Script.Action(45, 11)
    End Sub
    Private Sub PictureBoxField1363_Click(sender As Object, e As EventArgs) Handles PictureBoxField1363.Click
        Script.Action(45, 12)
    End Sub
    Private Sub PictureBoxField1364_Click(sender As Object, e As EventArgs) Handles PictureBoxField1364.Click
        ' 1364 - 1 = 1363 = 45 * 30 + 13, the fourteenth cell of row 45 when counting from column
        ' 0.
        Script.Action(45, 13)
    End Sub
    Private Sub PictureBoxField1365_Click(sender As Object, e As EventArgs) Handles PictureBoxField1365.Click
        Script.Action(45, 14)
    End Sub
    Private Sub PictureBoxField1366_Click(sender As Object, e As EventArgs) Handles PictureBoxField1366.Click
        ' Rounding division fails at the halfway points. (1366 - 1) / 30 is 45.5, which CInt
        ' rounds to the even value 46. By contrast, 1365 \ 30 gives the correct row 45, and 1365
        ' Mod 30 gives the column 15.
        Script.Action(45, 15)
    End Sub
    Private Sub PictureBoxField1367_Click(sender As Object, e As EventArgs) Handles PictureBoxField1367.Click
        Script.Action(45, 16)
    End Sub
    Private Sub PictureBoxField1368_Click(sender As Object, e As EventArgs) Handles PictureBoxField1368.Click
        ' 1368 - 1 = 1367 = 45 * 30 + 17.
        Script.Action(45, 17)
    End Sub
    Private Sub PictureBoxField1369_Click(sender As Object, e As EventArgs) Handles PictureBoxField1369.Click
        Script.Action(45, 18)
    End Sub
    Private Sub PictureBoxField1370_Click(sender As Object, e As EventArgs) Handles PictureBoxField1370.Click
        ' Both arguments are constants, so no arithmetic happens at run time. A click here costs
        ' only the call into Script.Action.
        Script.Action(45, 19)
    End Sub
    Private Sub PictureBoxField1371_Click(sender As Object, e As EventArgs) Handles PictureBoxField1371.Click
        Script.Action(45, 20)
    End Sub
    Private Sub PictureBoxField1372_Click(sender As Object, e As EventArgs) Handles PictureBoxField1372.Click
        ' Nothing here catches exceptions. If Script.Action throws for (45, 21), the exception
        ' leaves this handler and goes to the form's event dispatch on the UI thread, and no other
        ' square is acted on in its place.
        Script.Action(45, 21)
    End Sub
    Private Sub PictureBoxField1373_Click(sender As Object, e As EventArgs) Handles PictureBoxField1373.Click
        Script.Action(45, 22)
    End Sub
    Private Sub PictureBoxField1374_Click(sender As Object, e As EventArgs) Handles PictureBoxField1374.Click
        ' 1374 - 1 = 1373 = 45 * 30 + 23.
        Script.Action(45, 23)
    End Sub
    Private Sub PictureBoxField1375_Click(sender As Object, e As EventArgs) Handles PictureBoxField1375.Click
        Script.Action(45, 24)
    End Sub
    Private Sub PictureBoxField1376_Click(sender As Object, e As EventArgs) Handles PictureBoxField1376.Click
        ' Each click is its own event, so two quick clicks on PictureBoxField1376 produce two
        ' calls with the same (45, 25). Nothing here filters out a repeated click on a square.
        Script.Action(45, 25)
    End Sub
    Private Sub PictureBoxField1377_Click(sender As Object, e As EventArgs) Handles PictureBoxField1377.Click
        Script.Action(45, 26)
    End Sub
    Private Sub PictureBoxField1378_Click(sender As Object, e As EventArgs) Handles PictureBoxField1378.Click
        ' 1378 - 1 = 1377 = 45 * 30 + 27.
        Script.Action(45, 27)
    End Sub
    Private Sub PictureBoxField1379_Click(sender As Object, e As EventArgs) Handles PictureBoxField1379.Click
        Script.Action(45, 28)
    End Sub
    ''' <summary>
    ''' Every name that is a multiple of 30 ends a row: 1380 = 46 * 30, and subtracting 1 leaves 45
    ''' * 30 + 29.
    ''' </summary>
    Private Sub PictureBoxField1380_Click(sender As Object, e As EventArgs) Handles PictureBoxField1380.Click
        ' 1380 - 1 = 1379 = 45 * 30 + 29, the last cell of row 45.
        Script.Action(45, 29)
    End Sub
    ''' <summary>
    ''' Every name one above a multiple of 30 starts a row at column 0, as 1381 = 46 * 30 + 1 does
    ''' here.
    ''' </summary>
    Private Sub PictureBoxField1381_Click(sender As Object, e As EventArgs) Handles PictureBoxField1381.Click
        ' 1381 - 1 = 1380 = 46 * 30, so row 46 starts at column 0.
        Script.Action(46, 0)
    End Sub
    Private Sub PictureBoxField1382_Click(sender As Object, e As EventArgs) Handles PictureBoxField1382.Click
        Script.Action(46, 1)
    End Sub
    Private Sub PictureBoxField1383_Click(sender As Object, e As EventArgs) Handles PictureBoxField1383.Click
        Script.Action(46, 2)
    End Sub
    Private Sub PictureBoxField1384_Click(sender As Object, e As EventArgs) Handles PictureBoxField1384.Click
        ' Row 46 covers names 46 * 30 + 1 to 47 * 30, that is 1381 to 1410, and this handler is
        ' the fourth of them: 1384 - 1 = 1383 = 46 * 30 + 3.
        Script.Action(46, 3)
    End Sub
    Private Sub PictureBoxField1385_Click(sender As Object, e As EventArgs) Handles PictureBoxField1385.Click
        Script.Action(46, 4)
    End Sub
    Private Sub PictureBoxField1386_Click(sender As Object, e As EventArgs) Handles PictureBoxField1386.Click
        Script.Action(46, 5)
    End Sub
    Private Sub PictureBoxField1387_Click(sender As Object, e As EventArgs) Handles PictureBoxField1387.Click
        Script.Action(46, 6)
    End Sub
    Private Sub PictureBoxField1388_Click(sender As Object, e As EventArgs) Handles PictureBoxField1388.Click
        ' 1388 - 1 = 1387 = 46 * 30 + 7.
        Script.Action(46, 7)
    End Sub
    Private Sub PictureBoxField1389_Click(sender As Object, e As EventArgs) Handles PictureBoxField1389.Click
        Script.Action(46, 8)
    End Sub
    Private Sub PictureBoxField1390_Click(sender As Object, e As EventArgs) Handles PictureBoxField1390.Click
        ' 1390 - 1 = 1389 = 46 * 30 + 9. A name ending in 0 does not mean column 0; only a name
        ' just past a multiple of 30 does.
        Script.Action(46, 9)
    End Sub
    Private Sub PictureBoxField1391_Click(sender As Object, e As EventArgs) Handles PictureBoxField1391.Click
        Script.Action(46, 10)
    End Sub
    Private Sub PictureBoxField1392_Click(sender As Object, e As EventArgs) Handles PictureBoxField1392.Click
        Script.Action(46, 11)
    End Sub
    Private Sub PictureBoxField1393_Click(sender As Object, e As EventArgs) Handles PictureBoxField1393.Click
        Script.Action(46, 12)
    End Sub
    Private Sub PictureBoxField1394_Click(sender As Object, e As EventArgs) Handles PictureBoxField1394.Click
        ' 1394 - 1 = 1393 = 46 * 30 + 13.
        Script.Action(46, 13)
    End Sub
    Private Sub PictureBoxField1395_Click(sender As Object, e As EventArgs) Handles PictureBoxField1395.Click
        Script.Action(46, 14)
    End Sub
    Private Sub PictureBoxField1396_Click(sender As Object, e As EventArgs) Handles PictureBoxField1396.Click
        Script.Action(46, 15)
    End Sub
    Private Sub PictureBoxField1397_Click(sender As Object, e As EventArgs) Handles PictureBoxField1397.Click
        Script.Action(46, 16)
    End Sub
    Private Sub PictureBoxField1398_Click(sender As Object, e As EventArgs) Handles PictureBoxField1398.Click
        ' 1398 - 1 = 1397 = 46 * 30 + 17.
        Script.Action(46, 17)
    End Sub
    Private Sub PictureBoxField1399_Click(sender As Object, e As EventArgs) Handles PictureBoxField1399.Click
        Script.Action(46, 18)
    End Sub
    ''' <summary>
    ''' Crossing a round hundred changes nothing in the pattern: 1400 - 1 = 1399 = 46 * 30 + 19,
    ''' still in the middle of row 46.
    ''' </summary>
    Private Sub PictureBoxField1400_Click(sender As Object, e As EventArgs) Handles PictureBoxField1400.Click
        Script.Action(46, 19)
    End Sub
    Private Sub PictureBoxField1401_Click(sender As Object, e As EventArgs) Handles PictureBoxField1401.Click
        Script.Action(46, 20)
    End Sub
    Private Sub PictureBoxField1402_Click(sender As Object, e As EventArgs) Handles PictureBoxField1402.Click
        Script.Action(46, 21)
    End Sub
    Private Sub PictureBoxField1403_Click(sender As Object, e As EventArgs) Handles PictureBoxField1403.Click
        ' 1403 - 1 = 1402 = 46 * 30 + 22.
        Script.Action(46, 22)
    End Sub
    Private Sub PictureBoxField1404_Click(sender As Object, e As EventArgs) Handles PictureBoxField1404.Click
        Script.Action(46, 23)
    End Sub
    Private Sub PictureBoxField1405_Click(sender As Object, e As EventArgs) Handles PictureBoxField1405.Click
        Script.Action(46, 24)
    End Sub
    Private Sub PictureBoxField1406_Click(sender As Object, e As EventArgs) Handles PictureBoxField1406.Click
        ' 1406 - 1 = 1405 = 46 * 30 + 25.
        Script.Action(46, 25)
    End Sub
    Private Sub PictureBoxField1407_Click(sender As Object, e As EventArgs) Handles PictureBoxField1407.Click
        Script.Action(46, 26)
    End Sub
    Private Sub PictureBoxField1408_Click(sender As Object, e As EventArgs) Handles PictureBoxField1408.Click
        Script.Action(46, 27)
    End Sub
    Private Sub PictureBoxField1409_Click(sender As Object, e As EventArgs) Handles PictureBoxField1409.Click
        Script.Action(46, 28)
    End Sub
    ''' <summary>
    ''' Within row 46 the column is N - 1381, so this name gives 1410 - 1381 = 29, matching the
    ''' remainder from the division.
    ''' </summary>
    Private Sub PictureBoxField1410_Click(sender As Object, e As EventArgs) Handles PictureBoxField1410.Click
        ' 1410 - 1 = 1409 = 46 * 30 + 29, which closes row 46.
        Script.Action(46, 29)
    End Sub
    ''' <summary>
    ''' Row 47 starts here and runs through 1440, the next multiple of 30. All thirty of its
    ''' handlers follow in name order.
    ''' </summary>
    Private Sub PictureBoxField1411_Click(sender As Object, e As EventArgs) Handles PictureBoxField1411.Click
        ' 1411 - 1 = 1410 = 47 * 30, the first cell of row 47.
        Script.Action(47, 0)
    End Sub
    Private Sub PictureBoxField1412_Click(sender As Object, e As EventArgs) Handles PictureBoxField1412.Click
        Script.Action(47, 1)
    End Sub
    Private Sub PictureBoxField1413_Click(sender As Object, e As EventArgs) Handles PictureBoxField1413.Click
        ' 1413 - 1 = 1412 = 47 * 30 + 2.
        Script.Action(47, 2)
    End Sub
    Private Sub PictureBoxField1414_Click(sender As Object, e As EventArgs) Handles PictureBoxField1414.Click
        Script.Action(47, 3)
    End Sub
    Private Sub PictureBoxField1415_Click(sender As Object, e As EventArgs) Handles PictureBoxField1415.Click
        Script.Action(47, 4)
    End Sub
    Private Sub PictureBoxField1416_Click(sender As Object, e As EventArgs) Handles PictureBoxField1416.Click
        ' If code assigned a different picture box to the PictureBoxField1416 field, Handles would
        ' move this handler to the new control. That control would then report (47, 5), and the
        ' one it replaced would stop reporting it.
        Script.Action(47, 5)
    End Sub
    Private Sub PictureBoxField1417_Click(sender As Object, e As EventArgs) Handles PictureBoxField1417.Click
        Script.Action(47, 6)
    End Sub
    Private Sub PictureBoxField1418_Click(sender As Object, e As EventArgs) Handles PictureBoxField1418.Click
        Script.Action(47, 7)
    End Sub
    Private Sub PictureBoxField1419_Click(sender As Object, e As EventArgs) Handles PictureBoxField1419.Click
        Script.Action(47, 8)
    End Sub
    Private Sub PictureBoxField1420_Click(sender As Object, e As EventArgs) Handles PictureBoxField1420.Click
        ' 1420 - 1 = 1419 = 47 * 30 + 9.
        Script.Action(47, 9)
    End Sub
    Private Sub PictureBoxField1421_Click(sender As Object, e As EventArgs) Handles PictureBoxField1421.Click
        Script.Action(47, 10)
    End Sub
    Private Sub PictureBoxField1422_Click(sender As Object, e As EventArgs) Handles PictureBoxField1422.Click
        Script.Action(47, 11)
    End Sub
    Private Sub PictureBoxField1423_Click(sender As Object, e As EventArgs) Handles PictureBoxField1423.Click
        Script.Action(47, 12)
    End Sub
    Private Sub PictureBoxField1424_Click(sender As Object, e As EventArgs) Handles PictureBoxField1424.Click
        ' 1424 - 1 = 1423 = 47 * 30 + 13.
        Script.Action(47, 13)
    End Sub
    Private Sub PictureBoxField1425_Click(sender As Object, e As EventArgs) Handles PictureBoxField1425.Click
        Script.Action(47, 14)
    End Sub
    Private Sub PictureBoxField1426_Click(sender As Object, e As EventArgs) Handles PictureBoxField1426.Click
        Script.Action(47, 15)
    End Sub
    Private Sub PictureBoxField1427_Click(sender As Object, e As EventArgs) Handles PictureBoxField1427.Click
        ' 1427 - 1 = 1426 = 47 * 30 + 16.
        Script.Action(47, 16)
    End Sub
    Private Sub PictureBoxField1428_Click(sender As Object, e As EventArgs) Handles PictureBoxField1428.Click
        Script.Action(47, 17)
    End Sub
    Private Sub PictureBoxField1429_Click(sender As Object, e As EventArgs) Handles PictureBoxField1429.Click
        Script.Action(47, 18)
    End Sub
    Private Sub PictureBoxField1430_Click(sender As Object, e As EventArgs) Handles PictureBoxField1430.Click
        ' 1430 - 1 = 1429 = 47 * 30 + 19.
        Script.Action(47, 19)
    End Sub
    Private Sub PictureBoxField1431_Click(sender As Object, e As EventArgs) Handles PictureBoxField1431.Click
        Script.Action(47, 20)
    End Sub
    Private Sub PictureBoxField1432_Click(sender As Object, e As EventArgs) Handles PictureBoxField1432.Click
        Script.Action(47, 21)
    End Sub
    Private Sub PictureBoxField1433_Click(sender As Object, e As EventArgs) Handles PictureBoxField1433.Click
        ' 1433 - 1 = 1432 = 47 * 30 + 22.
        Script.Action(47, 22)
    End Sub
    Private Sub PictureBoxField1434_Click(sender As Object, e As EventArgs) Handles PictureBoxField1434.Click
        Script.Action(47, 23)
    End Sub
    Private Sub PictureBoxField1435_Click(sender As Object, e As EventArgs) Handles PictureBoxField1435.Click
        Script.Action(47, 24)
    End Sub
    Private Sub PictureBoxField1436_Click(sender As Object, e As EventArgs) Handles PictureBoxField1436.Click
        ' 1436 - 1 = 1435 = 47 * 30 + 25.
        Script.Action(47, 25)
    End Sub
    Private Sub PictureBoxField1437_Click(sender As Object, e As EventArgs) Handles PictureBoxField1437.Click
        Script.Action(47, 26)
    End Sub
    Private Sub PictureBoxField1438_Click(sender As Object, e As EventArgs) Handles PictureBoxField1438.Click
        Script.Action(47, 27)
    End Sub
    Private Sub PictureBoxField1439_Click(sender As Object, e As EventArgs) Handles PictureBoxField1439.Click
        Script.Action(47, 28)
    End Sub
    ''' <summary>
    ''' 1440 = 48 * 30 exactly, so this multiple of 30 is where row 47 runs out.
    ''' </summary>
    Private Sub PictureBoxField1440_Click(sender As Object, e As EventArgs) Handles PictureBoxField1440.Click
        ' 1440 - 1 = 1439 = 47 * 30 + 29, which closes row 47.
        Script.Action(47, 29)
    End Sub
    ''' <summary>
    ''' Row 48, names 1441 to 1470, follows the same thirty-step layout with no gap after row 47.
    ''' </summary>
    Private Sub PictureBoxField1441_Click(sender As Object, e As EventArgs) Handles PictureBoxField1441.Click
        ' 1441 - 1 = 1440 = 48 * 30, the first cell of row 48.
        Script.Action(48, 0)
    End Sub
    Private Sub PictureBoxField1442_Click(sender As Object, e As EventArgs) Handles PictureBoxField1442.Click
        Script.Action(48, 1)
    End Sub
    Private Sub PictureBoxField1443_Click(sender As Object, e As EventArgs) Handles PictureBoxField1443.Click
        Script.Action(48, 2)
    End Sub
    Private Sub PictureBoxField1444_Click(sender As Object, e As EventArgs) Handles PictureBoxField1444.Click
        Script.Action(48, 3)
    End Sub
    Private Sub PictureBoxField1445_Click(sender As Object, e As EventArgs) Handles PictureBoxField1445.Click
        ' 1445 - 1 = 1444 = 48 * 30 + 4.
        Script.Action(48, 4)
    End Sub
    Private Sub PictureBoxField1446_Click(sender As Object, e As EventArgs) Handles PictureBoxField1446.Click
        Script.Action(48, 5)
    End Sub
    Private Sub PictureBoxField1447_Click(sender As Object, e As EventArgs) Handles PictureBoxField1447.Click
        Script.Action(48, 6)
    End Sub
    Private Sub PictureBoxField1448_Click(sender As Object, e As EventArgs) Handles PictureBoxField1448.Click
        Script.Action(48, 7)
    End Sub
    ''' <summary>
    ''' The rule only holds for names from 1 upward. A name of 0 would give -1 \ 30 = 0 and -1 Mod
    ''' 30 = -1, a negative column. Every name here is far above that, starting at 1343.
    ''' </summary>
    Private Sub PictureBoxField1449_Click(sender As Object, e As EventArgs) Handles PictureBoxField1449.Click
        ' A cell inside a row works the same way: 1449 - 1 = 1448 = 48 * 30 + 8, which gives row
        ' 48, column 8.
        Script.Action(48, 8)
    End Sub
    Private Sub PictureBoxField1450_Click(sender As Object, e As EventArgs) Handles PictureBoxField1450.Click
        Script.Action(48, 9)
    End Sub
    Private Sub PictureBoxField1451_Click(sender As Object, e As EventArgs) Handles PictureBoxField1451.Click
        Script.Action(48, 10)
    End Sub
    Private Sub PictureBoxField1452_Click(sender As Object, e As EventArgs) Handles PictureBoxField1452.Click
        ' 1452 - 1 = 1451 = 48 * 30 + 11.
        Script.Action(48, 11)
    End Sub
    Private Sub PictureBoxField1453_Click(sender As Object, e As EventArgs) Handles PictureBoxField1453.Click
        Script.Action(48, 12)
    End Sub
    Private Sub PictureBoxField1454_Click(sender As Object, e As EventArgs) Handles PictureBoxField1454.Click
        Script.Action(48, 13)
    End Sub
    Private Sub PictureBoxField1455_Click(sender As Object, e As EventArgs) Handles PictureBoxField1455.Click
        Script.Action(48, 14)
    End Sub
    Private Sub PictureBoxField1456_Click(sender As Object, e As EventArgs) Handles PictureBoxField1456.Click
        ' 1456 - 1 = 1455 = 48 * 30 + 15.
        Script.Action(48, 15)
    End Sub
    Private Sub PictureBoxField1457_Click(sender As Object, e As EventArgs) Handles PictureBoxField1457.Click
        Script.Action(48, 16)
    End Sub
    Private Sub PictureBoxField1458_Click(sender As Object, e As EventArgs) Handles PictureBoxField1458.Click
        Script.Action(48, 17)
    End Sub
    Private Sub PictureBoxField1459_Click(sender As Object, e As EventArgs) Handles PictureBoxField1459.Click
        Script.Action(48, 18)
    End Sub
    Private Sub PictureBoxField1460_Click(sender As Object, e As EventArgs) Handles PictureBoxField1460.Click
        ' 1460 - 1 = 1459 = 48 * 30 + 19.
        Script.Action(48, 19)
    End Sub
    Private Sub PictureBoxField1461_Click(sender As Object, e As EventArgs) Handles PictureBoxField1461.Click
        Script.Action(48, 20)
    End Sub
    Private Sub PictureBoxField1462_Click(sender As Object, e As EventArgs) Handles PictureBoxField1462.Click
        Script.Action(48, 21)
    End Sub
    Private Sub PictureBoxField1463_Click(sender As Object, e As EventArgs) Handles PictureBoxField1463.Click
        Script.Action(48, 22)
    End Sub
    Private Sub PictureBoxField1464_Click(sender As Object, e As EventArgs) Handles PictureBoxField1464.Click
        ' 1464 - 1 = 1463 = 48 * 30 + 23.
        Script.Action(48, 23)
    End Sub
    Private Sub PictureBoxField1465_Click(sender As Object, e As EventArgs) Handles PictureBoxField1465.Click
        Script.Action(48, 24)
    End Sub
    Private Sub PictureBoxField1466_Click(sender As Object, e As EventArgs) Handles PictureBoxField1466.Click
        Script.Action(48, 25)
    End Sub
    Private Sub PictureBoxField1467_Click(sender As Object, e As EventArgs) Handles PictureBoxField1467.Click
        Script.Action(48, 26)
    End Sub
    Private Sub PictureBoxField1468_Click(sender As Object, e As EventArgs) Handles PictureBoxField1468.Click
        ' 1468 - 1 = 1467 = 48 * 30 + 27.
        Script.Action(48, 27)
    End Sub
    Private Sub PictureBoxField1469_Click(sender As Object, e As EventArgs) Handles PictureBoxField1469.Click
        Script.Action(48, 28)
    End Sub
    ''' <summary>
    ''' 1470 = 49 * 30. Like 1410 and 1440 before it, this multiple of 30 is the last name in its
    ''' row.
    ''' </summary>
    Private Sub PictureBoxField1470_Click(sender As Object, e As EventArgs) Handles PictureBoxField1470.Click
        ' 1470 - 1 = 1469 = 48 * 30 + 29, which closes row 48.
        Script.Action(48, 29)
    End Sub
    ''' <summary>
    ''' Row 49 runs from 1471 to 1500, thirty handlers with columns 0 to 29.
    ''' </summary>
    Private Sub PictureBoxField1471_Click(sender As Object, e As EventArgs) Handles PictureBoxField1471.Click
        ' 1471 - 1 = 1470 = 49 * 30, the first cell of row 49.
        Script.Action(49, 0)
    End Sub
    Private Sub PictureBoxField1472_Click(sender As Object, e As EventArgs) Handles PictureBoxField1472.Click
        Script.Action(49, 1)
    End Sub
    Private Sub PictureBoxField1473_Click(sender As Object, e As EventArgs) Handles PictureBoxField1473.Click
        Script.Action(49, 2)
    End Sub
    Private Sub PictureBoxField1474_Click(sender As Object, e As EventArgs) Handles PictureBoxField1474.Click
        Script.Action(49, 3)
    End Sub
    Private Sub PictureBoxField1475_Click(sender As Object, e As EventArgs) Handles PictureBoxField1475.Click
        ' 1475 - 1 = 1474 = 49 * 30 + 4.
        Script.Action(49, 4)
    End Sub
    Private Sub PictureBoxField1476_Click(sender As Object, e As EventArgs) Handles PictureBoxField1476.Click
        Script.Action(49, 5)
    End Sub
    Private Sub PictureBoxField1477_Click(sender As Object, e As EventArgs) Handles PictureBoxField1477.Click
        Script.Action(49, 6)
    End Sub
    Private Sub PictureBoxField1478_Click(sender As Object, e As EventArgs) Handles PictureBoxField1478.Click
        Script.Action(49, 7)
    End Sub
    Private Sub PictureBoxField1479_Click(sender As Object, e As EventArgs) Handles PictureBoxField1479.Click
        ' 1479 - 1 = 1478 = 49 * 30 + 8.
        Script.Action(49, 8)
    End Sub
    Private Sub PictureBoxField1480_Click(sender As Object, e As EventArgs) Handles PictureBoxField1480.Click
        Script.Action(49, 9)
    End Sub
    Private Sub PictureBoxField1481_Click(sender As Object, e As EventArgs) Handles PictureBoxField1481.Click
        Script.Action(49, 10)
    End Sub
    Private Sub PictureBoxField1482_Click(sender As Object, e As EventArgs) Handles PictureBoxField1482.Click
        Script.Action(49, 11)
    End Sub
    Private Sub PictureBoxField1483_Click(sender As Object, e As EventArgs) Handles PictureBoxField1483.Click
        ' 1483 - 1 = 1482 = 49 * 30 + 12. The twelve cells before it in the row are names 1471 to
        ' 1482.
        Script.Action(49, 12)
    End Sub
    Private Sub PictureBoxField1484_Click(sender As Object, e As EventArgs) Handles PictureBoxField1484.Click
        Script.Action(49, 13)
    End Sub
    Private Sub PictureBoxField1485_Click(sender As Object, e As EventArgs) Handles PictureBoxField1485.Click
        Script.Action(49, 14)
    End Sub
    Private Sub PictureBoxField1486_Click(sender As Object, e As EventArgs) Handles PictureBoxField1486.Click
        Script.Action(49, 15)
    End Sub
    Private Sub PictureBoxField1487_Click(sender As Object, e As EventArgs) Handles PictureBoxField1487.Click
        ' 1487 - 1 = 1486 = 49 * 30 + 16.
        Script.Action(49, 16)
    End Sub
    Private Sub PictureBoxField1488_Click(sender As Object, e As EventArgs) Handles PictureBoxField1488.Click
        Script.Action(49, 17)
    End Sub
    Private Sub PictureBoxField1489_Click(sender As Object, e As EventArgs) Handles PictureBoxField1489.Click
        Script.Action(49, 18)
    End Sub
    Private Sub PictureBoxField1490_Click(sender As Object, e As EventArgs) Handles PictureBoxField1490.Click
        Script.Action(49, 19)
    End Sub
    Private Sub PictureBoxField1491_Click(sender As Object, e As EventArgs) Handles PictureBoxField1491.Click
        ' 1491 - 1 = 1490 = 49 * 30 + 20.
        Script.Action(49, 20)
    End Sub
    Private Sub PictureBoxField1492_Click(sender As Object, e As EventArgs) Handles PictureBoxField1492.Click
        Script.Action(49, 21)
    End Sub
    Private Sub PictureBoxField1493_Click(sender As Object, e As EventArgs) Handles PictureBoxField1493.Click
        Script.Action(49, 22)
    End Sub
    Private Sub PictureBoxField1494_Click(sender As Object, e As EventArgs) Handles PictureBoxField1494.Click
        Script.Action(49, 23)
    End Sub
    Private Sub PictureBoxField1495_Click(sender As Object, e As EventArgs) Handles PictureBoxField1495.Click
        ' 1495 - 1 = 1494 = 49 * 30 + 24.
        Script.Action(49, 24)
    End Sub
    Private Sub PictureBoxField1496_Click(sender As Object, e As EventArgs) Handles PictureBoxField1496.Click
        Script.Action(49, 25)
    End Sub
    Private Sub PictureBoxField1497_Click(sender As Object, e As EventArgs) Handles PictureBoxField1497.Click
        Script.Action(49, 26)
    End Sub
    Private Sub PictureBoxField1498_Click(sender As Object, e As EventArgs) Handles PictureBoxField1498.Click
        Script.Action(49, 27)
    End Sub
    Private Sub PictureBoxField1499_Click(sender As Object, e As EventArgs) Handles PictureBoxField1499.Click
        ' 1499 - 1 = 1498 = 49 * 30 + 28.
        Script.Action(49, 28)
    End Sub
    ''' <summary>
    ''' 1500 = 50 * 30 and is also a round hundred. The row boundary comes from the 30, never from
    ''' the hundreds in the name.
    ''' </summary>
    Private Sub PictureBoxField1500_Click(sender As Object, e As EventArgs) Handles PictureBoxField1500.Click
        ' 1500 - 1 = 1499 = 49 * 30 + 29, which closes row 49.
        Script.Action(49, 29)
    End Sub
    ''' <summary>
    ''' Row 50 runs from 1501 to 1530.
    ''' </summary>
    Private Sub PictureBoxField1501_Click(sender As Object, e As EventArgs) Handles PictureBoxField1501.Click
        ' 1501 - 1 = 1500 = 50 * 30, the first cell of row 50.
        Script.Action(50, 0)
    End Sub
    Private Sub PictureBoxField1502_Click(sender As Object, e As EventArgs) Handles PictureBoxField1502.Click
        Script.Action(50, 1)
    End Sub
    Private Sub PictureBoxField1503_Click(sender As Object, e As EventArgs) Handles PictureBoxField1503.Click
        Script.Action(50, 2)
    End Sub
    Private Sub PictureBoxField1504_Click(sender As Object, e As EventArgs) Handles PictureBoxField1504.Click
        Script.Action(50, 3)
    End Sub
    Private Sub PictureBoxField1505_Click(sender As Object, e As EventArgs) Handles PictureBoxField1505.Click
        ' 1505 - 1 = 1504 = 50 * 30 + 4.
        Script.Action(50, 4)
    End Sub
    Private Sub PictureBoxField1506_Click(sender As Object, e As EventArgs) Handles PictureBoxField1506.Click
        Script.Action(50, 5)
    End Sub
    Private Sub PictureBoxField1507_Click(sender As Object, e As EventArgs) Handles PictureBoxField1507.Click
        Script.Action(50, 6)
    End Sub
    Private Sub PictureBoxField1508_Click(sender As Object, e As EventArgs) Handles PictureBoxField1508.Click
        Script.Action(50, 7)
    End Sub
    Private Sub PictureBoxField1509_Click(sender As Object, e As EventArgs) Handles PictureBoxField1509.Click
        ' 1509 - 1 = 1508 = 50 * 30 + 8.
        Script.Action(50, 8)
    End Sub
    Private Sub PictureBoxField1510_Click(sender As Object, e As EventArgs) Handles PictureBoxField1510.Click
        Script.Action(50, 9)
    End Sub
    Private Sub PictureBoxField1511_Click(sender As Object, e As EventArgs) Handles PictureBoxField1511.Click
        Script.Action(50, 10)
    End Sub
    Private Sub PictureBoxField1512_Click(sender As Object, e As EventArgs) Handles PictureBoxField1512.Click
        Script.Action(50, 11)
    End Sub
    Private Sub PictureBoxField1513_Click(sender As Object, e As EventArgs) Handles PictureBoxField1513.Click
        ' 1513 - 1 = 1512 = 50 * 30 + 12.
        Script.Action(50, 12)
    End Sub
    Private Sub PictureBoxField1514_Click(sender As Object, e As EventArgs) Handles PictureBoxField1514.Click
        Script.Action(50, 13)
    End Sub
    Private Sub PictureBoxField1515_Click(sender As Object, e As EventArgs) Handles PictureBoxField1515.Click
        ' The reverse mapping is N = row * 30 + column + 1. Row 50, column 14 gives 1500 + 14 + 1
        ' = 1515, the name this handler uses.
        Script.Action(50, 14)
    End Sub
    Private Sub PictureBoxField1516_Click(sender As Object, e As EventArgs) Handles PictureBoxField1516.Click
        Script.Action(50, 15)
    End Sub
    Private Sub PictureBoxField1517_Click(sender As Object, e As EventArgs) Handles PictureBoxField1517.Click
        Script.Action(50, 16)
    End Sub
    Private Sub PictureBoxField1518_Click(sender As Object, e As EventArgs) Handles PictureBoxField1518.Click
        ' 1518 - 1 = 1517 = 50 * 30 + 17.
        Script.Action(50, 17)
    End Sub
    Private Sub PictureBoxField1519_Click(sender As Object, e As EventArgs) Handles PictureBoxField1519.Click
        Script.Action(50, 18)
    End Sub
    Private Sub PictureBoxField1520_Click(sender As Object, e As EventArgs) Handles PictureBoxField1520.Click
        Script.Action(50, 19)
    End Sub
    Private Sub PictureBoxField1521_Click(sender As Object, e As EventArgs) Handles PictureBoxField1521.Click
        Script.Action(50, 20)
    End Sub
    Private Sub PictureBoxField1522_Click(sender As Object, e As EventArgs) Handles PictureBoxField1522.Click
        ' 1522 - 1 = 1521 = 50 * 30 + 21.
        Script.Action(50, 21)
    End Sub
    Private Sub PictureBoxField1523_Click(sender As Object, e As EventArgs) Handles PictureBoxField1523.Click
        Script.Action(50, 22)
    End Sub
    Private Sub PictureBoxField1524_Click(sender As Object, e As EventArgs) Handles PictureBoxField1524.Click
        Script.Action(50, 23)
    End Sub
    Private Sub PictureBoxField1525_Click(sender As Object, e As EventArgs) Handles PictureBoxField1525.Click
        Script.Action(50, 24)
    End Sub
    Private Sub PictureBoxField1526_Click(sender As Object, e As EventArgs) Handles PictureBoxField1526.Click
        ' 1526 - 1 = 1525 = 50 * 30 + 25.
        Script.Action(50, 25)
    End Sub
    Private Sub PictureBoxField1527_Click(sender As Object, e As EventArgs) Handles PictureBoxField1527.Click
        Script.Action(50, 26)
    End Sub
    Private Sub PictureBoxField1528_Click(sender As Object, e As EventArgs) Handles PictureBoxField1528.Click
        Script.Action(50, 27)
    End Sub
    Private Sub PictureBoxField1529_Click(sender As Object, e As EventArgs) Handles PictureBoxField1529.Click
        Script.Action(50, 28)
    End Sub
    ''' <summary>
    ''' 1530 = 51 * 30, the multiple of 30 that ends row 50.
    ''' </summary>
    Private Sub PictureBoxField1530_Click(sender As Object, e As EventArgs) Handles PictureBoxField1530.Click
        ' 1530 - 1 = 1529 = 50 * 30 + 29, which closes row 50.
        Script.Action(50, 29)
    End Sub
    ''' <summary>
    ''' Row 51 runs from 1531 to 1560.
    ''' </summary>
    Private Sub PictureBoxField1531_Click(sender As Object, e As EventArgs) Handles PictureBoxField1531.Click
        ' 1531 - 1 = 1530 = 51 * 30, the first cell of row 51.
        Script.Action(51, 0)
    End Sub
    Private Sub PictureBoxField1532_Click(sender As Object, e As EventArgs) Handles PictureBoxField1532.Click
        Script.Action(51, 1)
    End Sub
    Private Sub PictureBoxField1533_Click(sender As Object, e As EventArgs) Handles PictureBoxField1533.Click
        Script.Action(51, 2)
    End Sub
    Private Sub PictureBoxField1534_Click(sender As Object, e As EventArgs) Handles PictureBoxField1534.Click
        Script.Action(51, 3)
    End Sub
    Private Sub PictureBoxField1535_Click(sender As Object, e As EventArgs) Handles PictureBoxField1535.Click
        ' 1535 - 1 = 1534 = 51 * 30 + 4.
        Script.Action(51, 4)
    End Sub
    Private Sub PictureBoxField1536_Click(sender As Object, e As EventArgs) Handles PictureBoxField1536.Click
        Script.Action(51, 5)
    End Sub
    Private Sub PictureBoxField1537_Click(sender As Object, e As EventArgs) Handles PictureBoxField1537.Click
        Script.Action(51, 6)
    End Sub
    Private Sub PictureBoxField1538_Click(sender As Object, e As EventArgs) Handles PictureBoxField1538.Click
        Script.Action(51, 7)
    End Sub
    Private Sub PictureBoxField1539_Click(sender As Object, e As EventArgs) Handles PictureBoxField1539.Click
        ' 1539 - 1 = 1538 = 51 * 30 + 8.
        Script.Action(51, 8)
    End Sub
    Private Sub PictureBoxField1540_Click(sender As Object, e As EventArgs) Handles PictureBoxField1540.Click
        Script.Action(51, 9)
    End Sub
    Private Sub PictureBoxField1541_Click(sender As Object, e As EventArgs) Handles PictureBoxField1541.Click
        Script.Action(51, 10)
    End Sub
    Private Sub PictureBoxField1542_Click(sender As Object, e As EventArgs) Handles PictureBoxField1542.Click
        Script.Action(51, 11)
    End Sub
    Private Sub PictureBoxField1543_Click(sender As Object, e As EventArgs) Handles PictureBoxField1543.Click
        ' 1543 - 1 = 1542 = 51 * 30 + 12.
        Script.Action(51, 12)
    End Sub
    Private Sub PictureBoxField1544_Click(sender As Object, e As EventArgs) Handles PictureBoxField1544.Click
        Script.Action(51, 13)
    End Sub
    Private Sub PictureBoxField1545_Click(sender As Object, e As EventArgs) Handles PictureBoxField1545.Click
        Script.Action(51, 14)
    End Sub
    Private Sub PictureBoxField1546_Click(sender As Object, e As EventArgs) Handles PictureBoxField1546.Click
        Script.Action(51, 15)
    End Sub
    Private Sub PictureBoxField1547_Click(sender As Object, e As EventArgs) Handles PictureBoxField1547.Click
        ' 1547 - 1 = 1546 = 51 * 30 + 16.
        Script.Action(51, 16)
    End Sub
    Private Sub PictureBoxField1548_Click(sender As Object, e As EventArgs) Handles PictureBoxField1548.Click
        Script.Action(51, 17)
    End Sub
    Private Sub PictureBoxField1549_Click(sender As Object, e As EventArgs) Handles PictureBoxField1549.Click
        Script.Action(51, 18)
    End Sub
    Private Sub PictureBoxField1550_Click(sender As Object, e As EventArgs) Handles PictureBoxField1550.Click
        Script.Action(51, 19)
    End Sub
    Private Sub PictureBoxField1551_Click(sender As Object, e As EventArgs) Handles PictureBoxField1551.Click
        ' 1551 - 1 = 1550 = 51 * 30 + 20.
        Script.Action(51, 20)
    End Sub
    Private Sub PictureBoxField1552_Click(sender As Object, e As EventArgs) Handles PictureBoxField1552.Click
        Script.Action(51, 21)
    End Sub
    Private Sub PictureBoxField1553_Click(sender As Object, e As EventArgs) Handles PictureBoxField1553.Click
        Script.Action(51, 22)
    End Sub
    Private Sub PictureBoxField1554_Click(sender As Object, e As EventArgs) Handles PictureBoxField1554.Click
        Script.Action(51, 23)
    End Sub
    Private Sub PictureBoxField1555_Click(sender As Object, e As EventArgs) Handles PictureBoxField1555.Click
        ' 1555 - 1 = 1554 = 51 * 30 + 24.
        Script.Action(51, 24)
    End Sub
    Private Sub PictureBoxField1556_Click(sender As Object, e As EventArgs) Handles PictureBoxField1556.Click
        Script.Action(51, 25)
    End Sub
    Private Sub PictureBoxField1557_Click(sender As Object, e As EventArgs) Handles PictureBoxField1557.Click
        Script.Action(51, 26)
    End Sub
    Private Sub PictureBoxField1558_Click(sender As Object, e As EventArgs) Handles PictureBoxField1558.Click
        Script.Action(51, 27)
    End Sub
    Private Sub PictureBoxField1559_Click(sender As Object, e As EventArgs) Handles PictureBoxField1559.Click
        ' 1559 - 1 = 1558 = 51 * 30 + 28.
        Script.Action(51, 28)
    End Sub
    ''' <summary>
    ''' 1560 = 52 * 30, the multiple of 30 that ends row 51.
    ''' </summary>
    Private Sub PictureBoxField1560_Click(sender As Object, e As EventArgs) Handles PictureBoxField1560.Click
        ' 1560 - 1 = 1559 = 51 * 30 + 29, which closes row 51.
        Script.Action(51, 29)
    End Sub
    ''' <summary>
    ''' Row 52 runs from 1561 to 1590, the last row this region covers in full.
    ''' </summary>
    Private Sub PictureBoxField1561_Click(sender As Object, e As EventArgs) Handles PictureBoxField1561.Click
        ' 1561 - 1 = 1560 = 52 * 30, the first cell of row 52.
        Script.Action(52, 0)
    End Sub
    Private Sub PictureBoxField1562_Click(sender As Object, e As EventArgs) Handles PictureBoxField1562.Click
        Script.Action(52, 1)
    End Sub
    Private Sub PictureBoxField1563_Click(sender As Object, e As EventArgs) Handles PictureBoxField1563.Click
        Script.Action(52, 2)
    End Sub
    Private Sub PictureBoxField1564_Click(sender As Object, e As EventArgs) Handles PictureBoxField1564.Click
        Script.Action(52, 3)
    End Sub
    Private Sub PictureBoxField1565_Click(sender As Object, e As EventArgs) Handles PictureBoxField1565.Click
        ' 1565 - 1 = 1564 = 52 * 30 + 4.
        Script.Action(52, 4)
    End Sub
    Private Sub PictureBoxField1566_Click(sender As Object, e As EventArgs) Handles PictureBoxField1566.Click
        Script.Action(52, 5)
    End Sub
    Private Sub PictureBoxField1567_Click(sender As Object, e As EventArgs) Handles PictureBoxField1567.Click
        Script.Action(52, 6)
    End Sub
    Private Sub PictureBoxField1568_Click(sender As Object, e As EventArgs) Handles PictureBoxField1568.Click
        Script.Action(52, 7)
    End Sub
    Private Sub PictureBoxField1569_Click(sender As Object, e As EventArgs) Handles PictureBoxField1569.Click
        ' 1569 - 1 = 1568 = 52 * 30 + 8.
        Script.Action(52, 8)
    End Sub
    Private Sub PictureBoxField1570_Click(sender As Object, e As EventArgs) Handles PictureBoxField1570.Click
        Script.Action(52, 9)
    End Sub
    Private Sub PictureBoxField1571_Click(sender As Object, e As EventArgs) Handles PictureBoxField1571.Click
        Script.Action(52, 10)
    End Sub
    Private Sub PictureBoxField1572_Click(sender As Object, e As EventArgs) Handles PictureBoxField1572.Click
        Script.Action(52, 11)
    End Sub
    Private Sub PictureBoxField1573_Click(sender As Object, e As EventArgs) Handles PictureBoxField1573.Click
        ' 1573 - 1 = 1572 = 52 * 30 + 12.
        Script.Action(52, 12)
    End Sub
    Private Sub PictureBoxField1574_Click(sender As Object, e As EventArgs) Handles PictureBoxField1574.Click
        Script.Action(52, 13)
    End Sub
    Private Sub PictureBoxField1575_Click(sender As Object, e As EventArgs) Handles PictureBoxField1575.Click
        Script.Action(52, 14)
    End Sub
    Private Sub PictureBoxField1576_Click(sender As Object, e As EventArgs) Handles PictureBoxField1576.Click
        Script.Action(52, 15)
    End Sub
    Private Sub PictureBoxField1577_Click(sender As Object, e As EventArgs) Handles PictureBoxField1577.Click
        ' 1577 - 1 = 1576 = 52 * 30 + 16.
        Script.Action(52, 16)
    End Sub
    Private Sub PictureBoxField1578_Click(sender As Object, e As EventArgs) Handles PictureBoxField1578.Click
        Script.Action(52, 17)
    End Sub
    Private Sub PictureBoxField1579_Click(sender As Object, e As EventArgs) Handles PictureBoxField1579.Click
        Script.Action(52, 18)
    End Sub
    Private Sub PictureBoxField1580_Click(sender As Object, e As EventArgs) Handles PictureBoxField1580.Click
        Script.Action(52, 19)
    End Sub
    Private Sub PictureBoxField1581_Click(sender As Object, e As EventArgs) Handles PictureBoxField1581.Click
        ' 1581 - 1 = 1580 = 52 * 30 + 20.
        Script.Action(52, 20)
    End Sub
    Private Sub PictureBoxField1582_Click(sender As Object, e As EventArgs) Handles PictureBoxField1582.Click
        Script.Action(52, 21)
    End Sub
    Private Sub PictureBoxField1583_Click(sender As Object, e As EventArgs) Handles PictureBoxField1583.Click
        Script.Action(52, 22)
    End Sub
    Private Sub PictureBoxField1584_Click(sender As Object, e As EventArgs) Handles PictureBoxField1584.Click
        Script.Action(52, 23)
    End Sub
    Private Sub PictureBoxField1585_Click(sender As Object, e As EventArgs) Handles PictureBoxField1585.Click
        ' 1585 - 1 = 1584 = 52 * 30 + 24.
        Script.Action(52, 24)
    End Sub
    Private Sub PictureBoxField1586_Click(sender As Object, e As EventArgs) Handles PictureBoxField1586.Click
        Script.Action(52, 25)
    End Sub
    Private Sub PictureBoxField1587_Click(sender As Object, e As EventArgs) Handles PictureBoxField1587.Click
        Script.Action(52, 26)
    End Sub
    Private Sub PictureBoxField1588_Click(sender As Object, e As EventArgs) Handles PictureBoxField1588.Click
        Script.Action(52, 27)
    End Sub
    Private Sub PictureBoxField1589_Click(sender As Object, e As EventArgs) Handles PictureBoxField1589.Click
        ' 1589 - 1 = 1588 = 52 * 30 + 28.
        Script.Action(52, 28)
    End Sub
    ''' <summary>
    ''' 1590 = 53 * 30, the multiple of 30 that ends row 52.
    ''' </summary>
    Private Sub PictureBoxField1590_Click(sender As Object, e As EventArgs) Handles PictureBoxField1590.Click
        ' 1590 - 1 = 1589 = 52 * 30 + 29, which closes row 52.
        Script.Action(52, 29)
    End Sub
    ''' <summary>
    ''' Row 53 is only partly handled here: names 1591 to 1606, columns 0 to 15, sixteen handlers.
    ''' </summary>
    Private Sub PictureBoxField1591_Click(sender As Object, e As EventArgs) Handles PictureBoxField1591.Click
        ' 1591 - 1 = 1590 = 53 * 30, the first cell of row 53.
        Script.Action(53, 0)
    End Sub
    Private Sub PictureBoxField1592_Click(sender As Object, e As EventArgs) Handles PictureBoxField1592.Click
        Script.Action(53, 1)
    End Sub
    Private Sub PictureBoxField1593_Click(sender As Object, e As EventArgs) Handles PictureBoxField1593.Click
        Script.Action(53, 2)
    End Sub
    Private Sub PictureBoxField1594_Click(sender As Object, e As EventArgs) Handles PictureBoxField1594.Click
        Script.Action(53, 3)
    End Sub
    Private Sub PictureBoxField1595_Click(sender As Object, e As EventArgs) Handles PictureBoxField1595.Click
        ' 1595 - 1 = 1594 = 53 * 30 + 4.
        Script.Action(53, 4)
    End Sub
    Private Sub PictureBoxField1596_Click(sender As Object, e As EventArgs) Handles PictureBoxField1596.Click
        Script.Action(53, 5)
    End Sub
    Private Sub PictureBoxField1597_Click(sender As Object, e As EventArgs) Handles PictureBoxField1597.Click
        Script.Action(53, 6)
    End Sub
    Private Sub PictureBoxField1598_Click(sender As Object, e As EventArgs) Handles PictureBoxField1598.Click
        Script.Action(53, 7)
    End Sub
    Private Sub PictureBoxField1599_Click(sender As Object, e As EventArgs) Handles PictureBoxField1599.Click
        ' 1599 - 1 = 1598 = 53 * 30 + 8.
        Script.Action(53, 8)
    End Sub
    Private Sub PictureBoxField1600_Click(sender As Object, e As EventArgs) Handles PictureBoxField1600.Click
        Script.Action(53, 9)
    End Sub
    Private Sub PictureBoxField1601_Click(sender As Object, e As EventArgs) Handles PictureBoxField1601.Click
        Script.Action(53, 10)
    End Sub
    Private Sub PictureBoxField1602_Click(sender As Object, e As EventArgs) Handles PictureBoxField1602.Click
        Script.Action(53, 11)
    End Sub
    Private Sub PictureBoxField1603_Click(sender As Object, e As EventArgs) Handles PictureBoxField1603.Click
        ' 1603 - 1 = 1602 = 53 * 30 + 12.
        Script.Action(53, 12)
    End Sub
    Private Sub PictureBoxField1604_Click(sender As Object, e As EventArgs) Handles PictureBoxField1604.Click
        Script.Action(53, 13)
    End Sub
    Private Sub PictureBoxField1605_Click(sender As Object, e As EventArgs) Handles PictureBoxField1605.Click
        Script.Action(53, 14)
    End Sub
    ''' <summary>
    ''' The handlers add up to 8 in row 44, 30 in each of rows 45 to 52 and 16 in row 53. That gives
    ''' 8 + 240 + 16 = 264, the same as 1606 - 1343 + 1.
    ''' </summary>
    Private Sub PictureBoxField1606_Click(sender As Object, e As EventArgs) Handles PictureBoxField1606.Click
        ' 1606 - 1 = 1605 = 53 * 30 + 15, which gives row 53, column 15. This is the last pair
        ' this region sends.
        Script.Action(53, 15)
    End Sub

#End Region

End Class
