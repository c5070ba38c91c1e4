Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0724() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0724", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0725() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0725", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0726() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0726", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0727() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0727", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0728() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0728", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0729() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0729", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0730() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0730", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0731() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0731", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0732() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0732", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0733() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0733", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0734() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0734", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0735() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0735", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0736() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0736", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0737() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0737", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0738() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0738", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0739() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0739", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0740() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0740", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0741() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0741", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0742() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0742", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0743() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0743", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0744() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0744", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0745() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0745", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0746() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0746", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0747() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0747", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0748() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0748", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0749() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0749", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0750() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0750", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0751() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0751", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0752() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0752", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0753() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0753", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0754() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0754", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0755() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0755", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0756() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0756", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0757() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0757", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0758() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0758", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0759() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0759", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0800", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0801", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0802() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0802", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0803() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0803", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0804() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0804", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0805() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0805", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0806() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0806", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0807() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0807", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0808() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0808", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0809() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0809", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0810", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0811", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0812() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0812", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0813() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0813", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0814() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0814", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0815() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0815", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0816() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0816", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0817() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0817", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0818() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0818", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0819() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0819", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0820() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0820", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0821() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0821", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0822() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0822", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0823() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0823", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0824() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0824", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0825() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0825", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0826() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0826", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0827() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0827", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0828() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0828", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0829() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0829", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0830() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0830", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0831() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0831", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0832() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0832", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0833() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0833", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0834() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0834", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0835() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0835", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0836() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0836", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0837() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0837", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0838() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0838", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0839() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0839", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0840() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0840", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0841() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0841", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0842() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0842", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0843() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0843", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0844() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0844", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0845() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0845", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0846() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0846", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0847() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0847", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0848() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0848", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0849() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0849", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0850() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0850", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0851() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0851", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0852() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0852", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0853() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0853", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0854() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0854", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0855() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0855", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0856() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0856", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0857() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0857", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0858() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0858", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0859() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0859", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0900", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0901", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0902() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0902", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0903() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0903", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0904() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0904", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0905() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0905", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0906() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0906", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0907() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0907", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0908() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0908", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0909() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0909", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0910", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0911", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0912() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0912", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0913() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0913", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0914() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0914", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0915() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0915", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0916() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0916", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
