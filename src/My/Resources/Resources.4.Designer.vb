Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    Partial Friend Module Resources
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0531() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0531", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0532() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0532", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0533() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0533", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0534() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0534", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0535() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0535", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0536() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0536", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0537() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0537", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0538() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0538", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0539() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0539", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0540() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0540", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0541() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0541", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0542() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0542", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0543() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0543", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0544() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0544", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0545() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0545", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0546() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0546", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0547() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0547", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0548() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0548", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0549() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0549", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0550() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0550", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0551() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0551", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0552() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0552", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0553() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0553", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0554() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0554", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0555() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0555", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0556() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0556", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0557() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0557", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0558() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0558", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0559() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0559", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0600", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0601", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0602() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0602", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0603() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0603", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0604() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0604", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0605() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0605", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0606() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0606", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0607() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0607", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0608() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0608", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0609() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0609", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0610", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0611", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0612() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0612", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0613() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0613", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0614() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0614", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0615() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0615", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0616() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0616", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0617() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0617", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0618() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0618", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0619() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0619", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0620() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0620", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0621() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0621", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0622() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0622", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0623() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0623", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0624() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0624", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0625() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0625", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0626() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0626", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0627() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0627", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0628() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0628", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0629() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0629", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0630() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0630", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0631() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0631", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0632() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0632", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0633() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0633", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0634() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0634", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0635() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0635", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0636() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0636", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0637() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0637", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0638() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0638", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0639() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0639", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0640() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0640", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0641() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0641", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0642() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0642", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0643() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0643", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0644() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0644", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0645() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0645", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0646() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0646", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0647() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0647", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0648() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0648", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0649() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0649", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0650() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0650", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0651() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0651", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0652() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0652", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0653() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0653", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0654() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0654", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0655() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0655", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0656() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0656", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0657() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0657", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0658() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0658", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0659() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0659", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0700", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0701", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0702() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0702", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0703() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0703", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0704() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0704", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0705() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0705", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0706() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0706", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0707() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0707", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0708() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0708", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0709() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0709", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0710", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0711", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0712() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0712", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0713() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0713", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0714() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0714", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0715() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0715", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0716() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0716", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0717() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0717", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0718() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0718", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0719() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0719", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0720() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0720", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0721() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0721", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0722() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0722", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Clock0723() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock0723", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
