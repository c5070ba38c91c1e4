Option Strict On
Option Explicit On


Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0145() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0145", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0146() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0146", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0147() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0147", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0148() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0148", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0149() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0149", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0150", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0151() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0151", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0152() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0152", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0153() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0153", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0154() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0154", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0155() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0155", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0156() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0156", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0157() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0157", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0158() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0158", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0159() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0159", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0200", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0201", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0202() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0202", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0203() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0203", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0204() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0204", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0205() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0205", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0206() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0206", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0207() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0207", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0208() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0208", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0209() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0209", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0210", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0211", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0212() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0212", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0213() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0213", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0214() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0214", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0215() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0215", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0216() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0216", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0217() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0217", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0218() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0218", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0219() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0219", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0220() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0220", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0221() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0221", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0222() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0222", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0223() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0223", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0224() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0224", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0225() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0225", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0226() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0226", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0227() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0227", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0228() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0228", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0229() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0229", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0230() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0230", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0231() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0231", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0232() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0232", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0233() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0233", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0234() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0234", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0235() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0235", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0236() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0236", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0237() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0237", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0238() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0238", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0239() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0239", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0240() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0240", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0241() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0241", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0242() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0242", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0243() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0243", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0244() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0244", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0245() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0245", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0246() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0246", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0247() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0247", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0248() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0248", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0249() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0249", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0250() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0250", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0251() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0251", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0252() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0252", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0253() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0253", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0254() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0254", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0255() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0255", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0256() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0256", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0257() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0257", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0258() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0258", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0259() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0259", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0300", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0301", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0302() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0302", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0303() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0303", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0304() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0304", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0305() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0305", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0306() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0306", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0307() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0307", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0308() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0308", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0309() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0309", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0310", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0311", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0312() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0312", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0313() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0313", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0314() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0314", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0315() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0315", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0316() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0316", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0317() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0317", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0318() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0318", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0319() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0319", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0320() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0320", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0321() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0321", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0322() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0322", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0323() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0323", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0324() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0324", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0325() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0325", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0326() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0326", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0327() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0327", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0328() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0328", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0329() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0329", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0330() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0330", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0331() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0331", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0332() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0332", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0333() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0333", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0334() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0334", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0335() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0335", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0336() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0336", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock0337() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0337", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
