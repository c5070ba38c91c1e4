Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property State2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("State2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property State2e() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("State2e", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property State2m() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("State2m", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property State2s() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("State2s", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property State3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("State3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property State3s() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("State3s", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property State4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("State4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property State4m() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("State4m", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property State4s() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("State4s", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property State5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("State5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property State5m() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("State5m", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property State5s() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("State5s", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property State6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("State6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property State6_18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("State6_18", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property State6_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("State6_7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property State6_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("State6_8", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property State7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("State7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property State7e() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("State7e", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property State7m() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("State7m", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property State7s() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("State7s", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property State8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("State8", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property State8e() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("State8e", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property State8m() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("State8m", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property State8s() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("State8s", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property State9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("State9", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property State9s() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("State9s", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Status() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Status", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Status_hl() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Status_hl", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property SupplyRate0() As String
            Get
                Return ResourceManager.GetString("SupplyRate0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property SupplyRate1() As String
            Get
                Return ResourceManager.GetString("SupplyRate1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property SupplyRate2() As String
            Get
                Return ResourceManager.GetString("SupplyRate2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property SupplyRate3() As String
            Get
                Return ResourceManager.GetString("SupplyRate3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipAdvantage0() As String
            Get
                Return ResourceManager.GetString("ToolTipAdvantage0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipAdvantage1() As String
            Get
                Return ResourceManager.GetString("ToolTipAdvantage1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipAdvantage2() As String
            Get
                Return ResourceManager.GetString("ToolTipAdvantage2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipAdvantage3() As String
            Get
                Return ResourceManager.GetString("ToolTipAdvantage3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipAttackers0() As String
            Get
                Return ResourceManager.GetString("ToolTipAttackers0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipAttackers1() As String
            Get
                Return ResourceManager.GetString("ToolTipAttackers1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipAttackers2() As String
            Get
                Return ResourceManager.GetString("ToolTipAttackers2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipAttackers3() As String
            Get
                Return ResourceManager.GetString("ToolTipAttackers3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipAttributes0() As String
            Get
                Return ResourceManager.GetString("ToolTipAttributes0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipAttributes1() As String
            Get
                Return ResourceManager.GetString("ToolTipAttributes1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipAttributes2() As String
            Get
                Return ResourceManager.GetString("ToolTipAttributes2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipAttributes3() As String
            Get
                Return ResourceManager.GetString("ToolTipAttributes3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipBase0() As String
            Get
                Return ResourceManager.GetString("ToolTipBase0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipBase1() As String
            Get
                Return ResourceManager.GetString("ToolTipBase1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipBase2() As String
            Get
                Return ResourceManager.GetString("ToolTipBase2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipBase3() As String
            Get
                Return ResourceManager.GetString("ToolTipBase3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipDefenders0() As String
            Get
                Return ResourceManager.GetString("ToolTipDefenders0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipDefenders1() As String
            Get
                Return ResourceManager.GetString("ToolTipDefenders1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipDefenders2() As String
            Get
                Return ResourceManager.GetString("ToolTipDefenders2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipDefenders3() As String
            Get
                Return ResourceManager.GetString("ToolTipDefenders3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipDefensive0() As String
            Get
                Return ResourceManager.GetString("ToolTipDefensive0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipDefensive1() As String
            Get
                Return ResourceManager.GetString("ToolTipDefensive1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipDefensive2() As String
            Get
                Return ResourceManager.GetString("ToolTipDefensive2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipDefensive3() As String
            Get
                Return ResourceManager.GetString("ToolTipDefensive3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipDestroyed0() As String
            Get
                Return ResourceManager.GetString("ToolTipDestroyed0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipDestroyed1() As String
            Get
                Return ResourceManager.GetString("ToolTipDestroyed1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipDestroyed2() As String
            Get
                Return ResourceManager.GetString("ToolTipDestroyed2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipDestroyed3() As String
            Get
                Return ResourceManager.GetString("ToolTipDestroyed3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipDifficultyLevel0() As String
            Get
                Return ResourceManager.GetString("ToolTipDifficultyLevel0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipDifficultyLevel1() As String
            Get
                Return ResourceManager.GetString("ToolTipDifficultyLevel1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipDifficultyLevel2() As String
            Get
                Return ResourceManager.GetString("ToolTipDifficultyLevel2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipDifficultyLevel3() As String
            Get
                Return ResourceManager.GetString("ToolTipDifficultyLevel3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipEnergy0() As String
            Get
                Return ResourceManager.GetString("ToolTipEnergy0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipEnergy1() As String
            Get
                Return ResourceManager.GetString("ToolTipEnergy1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipEnergy2() As String
            Get
                Return ResourceManager.GetString("ToolTipEnergy2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipEnergy3() As String
            Get
                Return ResourceManager.GetString("ToolTipEnergy3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipExitGame0() As String
            Get
                Return ResourceManager.GetString("ToolTipExitGame0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipExitGame1() As String
            Get
                Return ResourceManager.GetString("ToolTipExitGame1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipExitGame2() As String
            Get
                Return ResourceManager.GetString("ToolTipExitGame2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipExitGame3() As String
            Get
                Return ResourceManager.GetString("ToolTipExitGame3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipField0() As String
            Get
                Return ResourceManager.GetString("ToolTipField0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipField1() As String
            Get
                Return ResourceManager.GetString("ToolTipField1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipField2() As String
            Get
                Return ResourceManager.GetString("ToolTipField2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipField3() As String
            Get
                Return ResourceManager.GetString("ToolTipField3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipFields0() As String
            Get
                Return ResourceManager.GetString("ToolTipFields0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipFields1() As String
            Get
                Return ResourceManager.GetString("ToolTipFields1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipFields2() As String
            Get
                Return ResourceManager.GetString("ToolTipFields2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipFields3() As String
            Get
                Return ResourceManager.GetString("ToolTipFields3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipFinishTurn0() As String
            Get
                Return ResourceManager.GetString("ToolTipFinishTurn0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipFinishTurn1() As String
            Get
                Return ResourceManager.GetString("ToolTipFinishTurn1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipFinishTurn2() As String
            Get
                Return ResourceManager.GetString("ToolTipFinishTurn2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipFinishTurn3() As String
            Get
                Return ResourceManager.GetString("ToolTipFinishTurn3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipGameMode0() As String
            Get
                Return ResourceManager.GetString("ToolTipGameMode0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipGameMode1() As String
            Get
                Return ResourceManager.GetString("ToolTipGameMode1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipGameMode2() As String
            Get
                Return ResourceManager.GetString("ToolTipGameMode2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipGameMode3() As String
            Get
                Return ResourceManager.GetString("ToolTipGameMode3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipHelp0() As String
            Get
                Return ResourceManager.GetString("ToolTipHelp0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipHelp1() As String
            Get
                Return ResourceManager.GetString("ToolTipHelp1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipHelp2() As String
            Get
                Return ResourceManager.GetString("ToolTipHelp2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipHelp3() As String
            Get
                Return ResourceManager.GetString("ToolTipHelp3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipHelpWindow0() As String
            Get
                Return ResourceManager.GetString("ToolTipHelpWindow0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipHelpWindow1() As String
            Get
                Return ResourceManager.GetString("ToolTipHelpWindow1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipHelpWindow2() As String
            Get
                Return ResourceManager.GetString("ToolTipHelpWindow2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipHelpWindow3() As String
            Get
                Return ResourceManager.GetString("ToolTipHelpWindow3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipMiniUnitInfo0() As String
            Get
                Return ResourceManager.GetString("ToolTipMiniUnitInfo0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipMiniUnitInfo1() As String
            Get
                Return ResourceManager.GetString("ToolTipMiniUnitInfo1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipMiniUnitInfo2() As String
            Get
                Return ResourceManager.GetString("ToolTipMiniUnitInfo2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipMiniUnitInfo3() As String
            Get
                Return ResourceManager.GetString("ToolTipMiniUnitInfo3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipMobility0() As String
            Get
                Return ResourceManager.GetString("ToolTipMobility0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipMobility1() As String
            Get
                Return ResourceManager.GetString("ToolTipMobility1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipMobility2() As String
            Get
                Return ResourceManager.GetString("ToolTipMobility2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipMobility3() As String
            Get
                Return ResourceManager.GetString("ToolTipMobility3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipMoreDestroyed0() As String
            Get
                Return ResourceManager.GetString("ToolTipMoreDestroyed0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipMoreDestroyed1() As String
            Get
                Return ResourceManager.GetString("ToolTipMoreDestroyed1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipMoreDestroyed2() As String
            Get
                Return ResourceManager.GetString("ToolTipMoreDestroyed2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipMoreDestroyed3() As String
            Get
                Return ResourceManager.GetString("ToolTipMoreDestroyed3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipOffensive0() As String
            Get
                Return ResourceManager.GetString("ToolTipOffensive0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipOffensive1() As String
            Get
                Return ResourceManager.GetString("ToolTipOffensive1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipOffensive2() As String
            Get
                Return ResourceManager.GetString("ToolTipOffensive2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipOffensive3() As String
            Get
                Return ResourceManager.GetString("ToolTipOffensive3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipResourceIncrease0() As String
            Get
                Return ResourceManager.GetString("ToolTipResourceIncrease0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipResourceIncrease1() As String
            Get
                Return ResourceManager.GetString("ToolTipResourceIncrease1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipResourceIncrease2() As String
            Get
                Return ResourceManager.GetString("ToolTipResourceIncrease2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipResourceIncrease3() As String
            Get
                Return ResourceManager.GetString("ToolTipResourceIncrease3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipResources0() As String
            Get
                Return ResourceManager.GetString("ToolTipResources0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipResources1() As String
            Get
                Return ResourceManager.GetString("ToolTipResources1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipResources2() As String
            Get
                Return ResourceManager.GetString("ToolTipResources2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipResources3() As String
            Get
                Return ResourceManager.GetString("ToolTipResources3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipSound0() As String
            Get
                Return ResourceManager.GetString("ToolTipSound0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipSound1() As String
            Get
                Return ResourceManager.GetString("ToolTipSound1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipSound2() As String
            Get
                Return ResourceManager.GetString("ToolTipSound2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipSound3() As String
            Get
                Return ResourceManager.GetString("ToolTipSound3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipStatus0() As String
            Get
                Return ResourceManager.GetString("ToolTipStatus0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipStatus1() As String
            Get
                Return ResourceManager.GetString("ToolTipStatus1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipStatus2() As String
            Get
                Return ResourceManager.GetString("ToolTipStatus2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipStatus3() As String
            Get
                Return ResourceManager.GetString("ToolTipStatus3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipUnits0() As String
            Get
                Return ResourceManager.GetString("ToolTipUnits0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipUnits1() As String
            Get
                Return ResourceManager.GetString("ToolTipUnits1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipUnits2() As String
            Get
                Return ResourceManager.GetString("ToolTipUnits2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ToolTipUnits3() As String
            Get
                Return ResourceManager.GetString("ToolTipUnits3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property Turn0_1() As String
            Get
                Return ResourceManager.GetString("Turn0_1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property Turn0_2() As String
            Get
                Return ResourceManager.GetString("Turn0_2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property Turn1() As String
            Get
                Return ResourceManager.GetString("Turn1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property Turn2() As String
            Get
                Return ResourceManager.GetString("Turn2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property Turn3() As String
            Get
                Return ResourceManager.GetString("Turn3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property TwoPlayersMode0() As String
            Get
                Return ResourceManager.GetString("TwoPlayersMode0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property TwoPlayersMode1() As String
            Get
                Return ResourceManager.GetString("TwoPlayersMode1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property TwoPlayersMode2() As String
            Get
                Return ResourceManager.GetString("TwoPlayersMode2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property TwoPlayersMode3() As String
            Get
                Return ResourceManager.GetString("TwoPlayersMode3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnassociatedBase0() As String
            Get
                Return ResourceManager.GetString("UnassociatedBase0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnassociatedBase1() As String
            Get
                Return ResourceManager.GetString("UnassociatedBase1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnassociatedBase2() As String
            Get
                Return ResourceManager.GetString("UnassociatedBase2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnassociatedBase3() As String
            Get
                Return ResourceManager.GetString("UnassociatedBase3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionAttacker0() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionAttacker0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionAttacker1() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionAttacker1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionAttacker2() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionAttacker2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionAttacker3() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionAttacker3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionDefender0() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionDefender0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionDefender1() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionDefender1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionDefender2() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionDefender2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionDefender3() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionDefender3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionFA0() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionFA0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionFA1() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionFA1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionFA2() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionFA2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionFA3() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionFA3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionFD0() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionFD0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionFD1() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionFD1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionFD2() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionFD2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionFD3() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionFD3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionMA0() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionMA0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionMA1() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionMA1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionMA2() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionMA2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionMA3() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionMA3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionMD0() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionMD0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionMD1() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionMD1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionMD2() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionMD2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionMD3() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionMD3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionRD0() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionRD0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionRD1() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionRD1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionRD2() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionRD2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionRD3() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionRD3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionSA0() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionSA0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionSA1() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionSA1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionSA2() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionSA2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionSA3() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionSA3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionTransporter0() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionTransporter0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionTransporter1() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionTransporter1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionTransporter2() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionTransporter2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassDescriptionTransporter3() As String
            Get
                Return ResourceManager.GetString("UnitClassDescriptionTransporter3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassFA0() As String
            Get
                Return ResourceManager.GetString("UnitClassFA0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassFA1() As String
            Get
                Return ResourceManager.GetString("UnitClassFA1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassFA2() As String
            Get
                Return ResourceManager.GetString("UnitClassFA2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassFA3() As String
            Get
                Return ResourceManager.GetString("UnitClassFA3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassFD0() As String
            Get
                Return ResourceManager.GetString("UnitClassFD0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassFD1() As String
            Get
                Return ResourceManager.GetString("UnitClassFD1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassFD2() As String
            Get
                Return ResourceManager.GetString("UnitClassFD2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassFD3() As String
            Get
                Return ResourceManager.GetString("UnitClassFD3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassMA0() As String
            Get
                Return ResourceManager.GetString("UnitClassMA0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassMA1() As String
            Get
                Return ResourceManager.GetString("UnitClassMA1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassMA2() As String
            Get
                Return ResourceManager.GetString("UnitClassMA2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassMA3() As String
            Get
                Return ResourceManager.GetString("UnitClassMA3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassMD0() As String
            Get
                Return ResourceManager.GetString("UnitClassMD0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassMD1() As String
            Get
                Return ResourceManager.GetString("UnitClassMD1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassMD2() As String
            Get
                Return ResourceManager.GetString("UnitClassMD2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassMD3() As String
            Get
                Return ResourceManager.GetString("UnitClassMD3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassRD0() As String
            Get
                Return ResourceManager.GetString("UnitClassRD0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassRD1() As String
            Get
                Return ResourceManager.GetString("UnitClassRD1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassRD2() As String
            Get
                Return ResourceManager.GetString("UnitClassRD2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassRD3() As String
            Get
                Return ResourceManager.GetString("UnitClassRD3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassSA0() As String
            Get
                Return ResourceManager.GetString("UnitClassSA0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassSA1() As String
            Get
                Return ResourceManager.GetString("UnitClassSA1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassSA2() As String
            Get
                Return ResourceManager.GetString("UnitClassSA2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassSA3() As String
            Get
                Return ResourceManager.GetString("UnitClassSA3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassT0() As String
            Get
                Return ResourceManager.GetString("UnitClassT0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassT1() As String
            Get
                Return ResourceManager.GetString("UnitClassT1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassT2() As String
            Get
                Return ResourceManager.GetString("UnitClassT2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitClassT3() As String
            Get
                Return ResourceManager.GetString("UnitClassT3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitInfo0() As String
            Get
                Return ResourceManager.GetString("UnitInfo0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitInfo1() As String
            Get
                Return ResourceManager.GetString("UnitInfo1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitInfo2() As String
            Get
                Return ResourceManager.GetString("UnitInfo2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitInfo3() As String
            Get
                Return ResourceManager.GetString("UnitInfo3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property Units0() As String
            Get
                Return ResourceManager.GetString("Units0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property Units1() As String
            Get
                Return ResourceManager.GetString("Units1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property Units2() As String
            Get
                Return ResourceManager.GetString("Units2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property Units3() As String
            Get
                Return ResourceManager.GetString("Units3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitSet0() As String
            Get
                Return ResourceManager.GetString("UnitSet0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitSet1() As String
            Get
                Return ResourceManager.GetString("UnitSet1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitSet2() As String
            Get
                Return ResourceManager.GetString("UnitSet2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UnitSet3() As String
            Get
                Return ResourceManager.GetString("UnitSet3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property Welcome0() As String
            Get
                Return ResourceManager.GetString("Welcome0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property Welcome1() As String
            Get
                Return ResourceManager.GetString("Welcome1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property Welcome2() As String
            Get
                Return ResourceManager.GetString("Welcome2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property Welcome3() As String
            Get
                Return ResourceManager.GetString("Welcome3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property WrittenIn0() As String
            Get
                Return ResourceManager.GetString("WrittenIn0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property WrittenIn1() As String
            Get
                Return ResourceManager.GetString("WrittenIn1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property WrittenIn2() As String
            Get
                Return ResourceManager.GetString("WrittenIn2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property WrittenIn3() As String
            Get
                Return ResourceManager.GetString("WrittenIn3", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
