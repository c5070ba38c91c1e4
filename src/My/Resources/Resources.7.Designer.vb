Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1110", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1111", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1112() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1112", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1113() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1113", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1114() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1114", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1115() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1115", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1116() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1116", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1117() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1117", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1118() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1118", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1119() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1119", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1120() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1120", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1121() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1121", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1122() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1122", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1123() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1123", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1124() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1124", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1125() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1125", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1126() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1126", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1127() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1127", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1128", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1129() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1129", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1130() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1130", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1131() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1131", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1132() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1132", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1133() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1133", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1134() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1134", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1135() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1135", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1136() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1136", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1137() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1137", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1138() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1138", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1139() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1139", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1140() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1140", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1141() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1141", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1142() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1142", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1143() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1143", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1144() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1144", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1145() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1145", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1146() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1146", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1147() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1147", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1148() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1148", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1149() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1149", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1150", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1151() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1151", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1152() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1152", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1153() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1153", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1154() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1154", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1155() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1155", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1156() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1156", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1157() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1157", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1158() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1158", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1159() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1159", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1200", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1201", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1202() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1202", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1203() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1203", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1204() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1204", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1205() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1205", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1206() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1206", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1207() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1207", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1208() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1208", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1209() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1209", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1210", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1211", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1212() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1212", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1213() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1213", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1214() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1214", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1215() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1215", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1216() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1216", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1217() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1217", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1218() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1218", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1219() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1219", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1220() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1220", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1221() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1221", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1222() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1222", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1223() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1223", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1224() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1224", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1225() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1225", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1226() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1226", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1227() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1227", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1228() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1228", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1229() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1229", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1230() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1230", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1231() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1231", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1232() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1232", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1233() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1233", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1234() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1234", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1235() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1235", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1236() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1236", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1237() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1237", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1238() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1238", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1239() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1239", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1240() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1240", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1241() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1241", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1242() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1242", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1243() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1243", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1244() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1244", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1245() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1245", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1246() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1246", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1247() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1247", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1248() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1248", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1249() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1249", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1250() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1250", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1251() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1251", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1252() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1252", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1253() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1253", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1254() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1254", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1255() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1255", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1256() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1256", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1257() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1257", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1258() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1258", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock1259() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock1259", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Computer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Computer", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property Computer0() As String
            Get
                Return ResourceManager.GetString("Computer0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property Computer1() As String
            Get
                Return ResourceManager.GetString("Computer1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property Computer2() As String
            Get
                Return ResourceManager.GetString("Computer2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property Computer3() As String
            Get
                Return ResourceManager.GetString("Computer3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ComputerAction0() As String
            Get
                Return ResourceManager.GetString("ComputerAction0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ComputerAction1() As String
            Get
                Return ResourceManager.GetString("ComputerAction1", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
