' Positions and opens the unit-placement dialog under a field cell, after marking which of seven
' unit classes that cell's base can afford. Each class label is checked against its own entry in
' UnitCosts, using the resources of the base that GetBaseNumber returns for the cell. The dialog
' is shown modally only after every label is styled.
Partial Module script

    ''' <summary>
    ''' The dialog is 200*sf2 square, centred horizontally on cell Field(Col, Row) and placed just
    ''' below its bottom edge; e.g. with sf2 = 1, cell left 300 and FieldSideLength 40, the dialog's
    ''' left is 300 - 100 + 20 = 220.
    ''' </summary>
    Sub ShowSetUnitDialog(Col, Row)
        'Location and ClientSize of UnitDialog
        FormSetUnit.SetBounds(Field(Col, Row).left - 100 * sf2 + FieldSideLength / 2, Field(Col, Row).top + FieldSideLength, 200 * sf2, 200 * sf2)
        '確保費が払えるときだけ色を濃く
        If Resources(GetBaseNumber(Col, Row)) >= UnitCosts(0) Then
            ' A class counts as affordable when resources are at least its cost, so an equal
            ' amount qualifies; UnitCosts indices 0 to 6 map in order to the FA, MA, SA, FD, MD,
            ' RD and T labels.
            FormSetUnit.LabelUnitClassFA.ForeColor = Color.Black
            FormSetUnit.LabelUnitClassFA.Cursor = Cursors.Hand
        Else
            FormSetUnit.LabelUnitClassFA.ForeColor = Color.Gray
            FormSetUnit.LabelUnitClassFA.Cursor = Cursors.Default
        End If
        If Resources(GetBaseNumber(Col, Row)) >= UnitCosts(1) Then
            FormSetUnit.LabelUnitClassMA.ForeColor = Color.Black
            FormSetUnit.LabelUnitClassMA.Cursor = Cursors.Hand
        Else
            FormSetUnit.LabelUnitClassMA.ForeColor = Color.Gray
            FormSetUnit.LabelUnitClassMA.Cursor = Cursors.Default
        End If
        If Resources(GetBaseNumber(Col, Row)) >= UnitCosts(2) Then
            FormSetUnit.LabelUnitClassSA.ForeColor = Color.Black
            FormSetUnit.LabelUnitClassSA.Cursor = Cursors.Hand
        Else
            FormSetUnit.LabelUnitClassSA.ForeColor = Color.Gray
            FormSetUnit.LabelUnitClassSA.Cursor = Cursors.Default
        End If
        If Resources(GetBaseNumber(Col, Row)) >= UnitCosts(3) Then
            FormSetUnit.LabelUnitClassFD.ForeColor = Color.Black
            FormSetUnit.LabelUnitClassFD.Cursor = Cursors.Hand
        Else
            FormSetUnit.LabelUnitClassFD.ForeColor = Color.Gray
            FormSetUnit.LabelUnitClassFD.Cursor = Cursors.Default
        End If
        If Resources(GetBaseNumber(Col, Row)) >= UnitCosts(4) Then
            FormSetUnit.LabelUnitClassMD.ForeColor = Color.Black
            FormSetUnit.LabelUnitClassMD.Cursor = Cursors.Hand
        Else
            FormSetUnit.LabelUnitClassMD.ForeColor = Color.Gray
            FormSetUnit.LabelUnitClassMD.Cursor = Cursors.Default
        End If
        If Resources(GetBaseNumber(Col, Row)) >= UnitCosts(5) Then
            FormSetUnit.LabelUnitClassRD.ForeColor = Color.Black
            FormSetUnit.LabelUnitClassRD.Cursor = Cursors.Hand
        Else
            FormSetUnit.LabelUnitClassRD.ForeColor = Color.Gray
            FormSetUnit.LabelUnitClassRD.Cursor = Cursors.Default
        End If
        If Resources(GetBaseNumber(Col, Row)) >= UnitCosts(6) Then
            FormSetUnit.LabelUnitClassT.ForeColor = Color.Black
            FormSetUnit.LabelUnitClassT.Cursor = Cursors.Hand
        Else
            FormSetUnit.LabelUnitClassT.ForeColor = Color.Gray
            FormSetUnit.LabelUnitClassT.Cursor = Cursors.Default
        End If

        ' ShowDialog blocks until the form closes, so all styling must be done before this call.
        FormSetUnit.ShowDialog()
    End Sub
End Module
