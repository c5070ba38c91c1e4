Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0338() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0338", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0339() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0339", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0340() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0340", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0341() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0341", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0342() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0342", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0343() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0343", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0344() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0344", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0345() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0345", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0346() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0346", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0347() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0347", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0348() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0348", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0349() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0349", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0350() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0350", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0351() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0351", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0352() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0352", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0353() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0353", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0354() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0354", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0355() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0355", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0356() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0356", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0357() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0357", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0358() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0358", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0359() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0359", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0400", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0402() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0402", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0403() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0403", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0404() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0404", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0405() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0405", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0406() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0406", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0407() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0407", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0408() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0408", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0409() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0409", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0410", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0411", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0412() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0412", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0413() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0413", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0414() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0414", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0415() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0415", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0416() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0416", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0417() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0417", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0418() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0418", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0419() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0419", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0420() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0420", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0421() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0421", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0422() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0422", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0423() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0423", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0424() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0424", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0425() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0425", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0426() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0426", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0427() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0427", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0428() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0428", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0429() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0429", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0430() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0430", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0431() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0431", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0432() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0432", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0433() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0433", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0434() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0434", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0435() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0435", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0436() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0436", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0437() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0437", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0438() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0438", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0439() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0439", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0440() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0440", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0441() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0441", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0442() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0442", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0443() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0443", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0444() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0444", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0445() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0445", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0446() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0446", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0447() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0447", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0448() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0448", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0449() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0449", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0450() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0450", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0451", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0452", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0453() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0453", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0454() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0454", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0455() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0455", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0456() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0456", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0457() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0457", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0458() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0458", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0459() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0459", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0500", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0503() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0503", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0504() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0504", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0505() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0505", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0506() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0506", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0507() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0507", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0508() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0508", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0509() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0509", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0510", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0511", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0512", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0513() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0513", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0514() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0514", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0515() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0515", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0516() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0516", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0517() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0517", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0518() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0518", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0519() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0519", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0520() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0520", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0521() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0521", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0522() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0522", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0523() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0523", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0524() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0524", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0525() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0525", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0526() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0526", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0527() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0527", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0528() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0528", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0529() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0529", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0530() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0530", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
