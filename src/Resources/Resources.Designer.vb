Namespace My.Resources
    
    '''<summary>
    '''  Yerelleştirilmiş dizeleri vb. aramak için kullanılan, kesin türlendirilmiş bir kaynak sınıfı.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Public Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Bu sınıfın kullandığı önbelleğe alınmış ResourceManager örneğini döndürür.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ValdeVia.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Bu kesin türlendirilmiş kaynak sınıfını kullanan tüm kaynak aramaları için geçerli iş parçacığının CurrentUICulture özelliğini geçersiz kılar.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Public ReadOnly Property _error() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_error", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Agirlik128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Agirlik128", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property Agirlik256() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Agirlik256", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property anket16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("anket16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property appstore() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("appstore", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property banka16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("banka16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property banka24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("banka24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property banka32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("banka32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property banka64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("banka64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property basarili() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("basarili", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property basarisiz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("basarisiz", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property bekleyen16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bekleyen16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property bekleyen32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bekleyen32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property bilgi() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("bilgi", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Public ReadOnly Property calculator16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("calculator16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property calculator24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("calculator24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property calculator32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("calculator32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property calculator64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("calculator64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property chat16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chat16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property chat24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chat24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property chat32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chat32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property chat64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chat64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property check16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("check16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property check24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("check24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property check32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("check32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property check64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("check64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property Close16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Close16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property Close24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Close24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property Close32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Close32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property Close48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Close48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property connected16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("connected16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property connected24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("connected24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property connected32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("connected32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property copy16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("copy16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property copy24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("copy24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property copy32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("copy32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property copy64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("copy64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property CRM16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CRM16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property CRM24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CRM24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property CRM32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CRM32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property CRM48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CRM48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property denetim16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("denetim16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property denetim24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("denetim24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property denetim32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("denetim32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property denetim64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("denetim64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property departman16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("departman16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property departman24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("departman24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property departman32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("departman32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property departman64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("departman64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property depo16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("depo16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property depo24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("depo24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property depo32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("depo32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property dosya16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dosya16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property earsiv() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("earsiv", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property efatura() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("efatura", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property ekle16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ekle16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property export16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("export16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property export24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("export24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property export32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("export32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property exportExcel16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exportExcel16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property exportExcel24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exportExcel24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property exportExcel32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exportExcel32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property exportExcel48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exportExcel48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property exportPdf16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exportPdf16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property exportPdf24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exportPdf24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property exportPdf32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exportPdf32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property exportPdf48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exportPdf48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property exportWord16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exportWord16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property exportWord24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exportWord24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property exportWord32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exportWord32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property exportWord48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exportWord48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property facebook_96px() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("facebook_96px", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property facebook16renkli() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("facebook16renkli", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property facebook24renkli() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("facebook24renkli", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property facebook32renkli() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("facebook32renkli", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property facebook64renkli() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("facebook64renkli", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property fatura16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fatura16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property fatura24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fatura24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property fatura32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fatura32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property fatura48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fatura48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property finans16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("finans16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property finans24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("finans24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property finans32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("finans32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property folder_16px() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("folder_16px", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property folder_24px() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("folder_24px", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property folder_32px() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("folder_32px", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property gonder16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gonder16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property google_play() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("google_play", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property gorusme16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gorusme16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property gorusme24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gorusme24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property guncelleme() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("guncelleme", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Public ReadOnly Property hareketler16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hareketler16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property hareketler24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hareketler24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property hareketler32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hareketler32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property hizmet16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hizmet16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property hizmet24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hizmet24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property hizmet32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hizmet32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property hizmet64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hizmet64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property import16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("import16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property import24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("import24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property import32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("import32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property info() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("info", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property info1() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("info1", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property information_16x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("information_16x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property instagram_96px() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("instagram_96px", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property instagram16renkli() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("instagram16renkli", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property instagram24renkli() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("instagram24renkli", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property instagram32renkli() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("instagram32renkli", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property instagram64renkli() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("instagram64renkli", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property irsaliye16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("irsaliye16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property irsaliye24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("irsaliye24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property irsaliye32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("irsaliye32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property irsaliye64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("irsaliye64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property isemirleri16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("isemirleri16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property isemirleri32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("isemirleri32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property isemri16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("isemri16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property isemri24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("isemri24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property isemri32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("isemri32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property isemri64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("isemri64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property isemriduzenle16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("isemriduzenle16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property isemriduzenle24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("isemriduzenle24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property isemriduzenle32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("isemriduzenle32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property isemriduzenle64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("isemriduzenle64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property IsEmriIptal16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IsEmriIptal16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property IsEmriIptal24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IsEmriIptal24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property IsEmriIptal32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IsEmriIptal32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property IsEmriIptal64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IsEmriIptal64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property isemrikapat16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("isemrikapat16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property isemrikapat24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("isemrikapat24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property isemrikapat32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("isemrikapat32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property isemrikapat64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("isemrikapat64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property IsEmriYayindanKaldir16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IsEmriYayindanKaldir16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property IsEmriYayindanKaldir24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IsEmriYayindanKaldir24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property IsEmriYayindanKaldir32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IsEmriYayindanKaldir32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property IsEmriYayindanKaldir64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IsEmriYayindanKaldir64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property ısilislem16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ısilislem16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property ısilislem24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ısilislem24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property ısilislem32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ısilislem32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property ısilislem64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ısilislem64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property istek24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("istek24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property istekekrani() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("istekekrani", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property iszekasi16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iszekasi16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property iszekasi24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iszekasi24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property iszekasi32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iszekasi32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property iszekasi64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iszekasi64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property kapat16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kapat16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property kapat24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kapat24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property kapat32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kapat32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property kapat64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kapat64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property kasa16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kasa16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property kasa24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kasa24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property kasa32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kasa32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property kilitekrani() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kilitekrani", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property kontrol48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kontrol48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property kullanici16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kullanici16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property kullanici24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kullanici24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property kullanici32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kullanici32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property kullanici48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kullanici48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property kurumsalraporlama16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kurumsalraporlama16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property kurumsalraporlama24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kurumsalraporlama24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property kurumsalraporlama32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kurumsalraporlama32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property kurumsalraporlama64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kurumsalraporlama64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property linkedin_96px() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("linkedin_96px", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property linkedin16renkli() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("linkedin16renkli", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property linkedin24renkli() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("linkedin24renkli", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property linkedin32renkli() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("linkedin32renkli", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property linkedin64renkli() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("linkedin64renkli", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property lisans16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lisans16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property lisansekrani() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lisansekrani", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property Mail16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Mail16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property Mail24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Mail24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property Mail32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Mail32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property Mail48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Mail48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property MailGelen16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MailGelen16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property MailGelen24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MailGelen24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property MailGelen32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MailGelen32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property MailGiden16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MailGiden16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property MailGiden24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MailGiden24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property MailGiden32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MailGiden32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property maliyet16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("maliyet16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property maliyet24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("maliyet24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property maliyet32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("maliyet32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property maliyet64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("maliyet64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property malzeme_talep16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("malzeme_talep16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property malzeme_talep24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("malzeme_talep24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property malzeme_talep32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("malzeme_talep32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property Mobil_Mockup() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Mobil_Mockup", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property mrp16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mrp16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property mrp24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mrp24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property mrp32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mrp32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property mrp64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mrp64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property musteri16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("musteri16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property musteri24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("musteri24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property musteri32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("musteri32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property musteri48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("musteri48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property musteritalep16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("musteritalep16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property musteritalep24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("musteritalep24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property musteritalep32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("musteritalep32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property musteritalep64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("musteritalep64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property Not16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Not16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property Not24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Not24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property Not32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Not32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property Not48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Not48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property notif128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("notif128", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property notif16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("notif16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property notif24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("notif24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property notif256() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("notif256", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property notif32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("notif32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property notif64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("notif64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property onayicon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("onayicon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property onlinemutabakat16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("onlinemutabakat16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property onlinemutabakat24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("onlinemutabakat24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property onlinemutabakat32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("onlinemutabakat32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property onlinemutabakat64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("onlinemutabakat64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property operasyonugerial16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("operasyonugerial16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property operasyonugerial24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("operasyonugerial24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property operasyonugerial32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("operasyonugerial32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property operasyonugerial64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("operasyonugerial64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property operasyonYayindanKaldir16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("operasyonYayindanKaldir16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property operasyonYayindanKaldir24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("operasyonYayindanKaldir24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property operasyonYayindanKaldir32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("operasyonYayindanKaldir32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property operasyonYayindanKaldir64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("operasyonYayindanKaldir64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property parcasac() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("parcasac", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property parti16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("parti16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property parti24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("parti24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property parti32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("parti32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property parti64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("parti64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property pdks16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pdks16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property pdks24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pdks24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property pdks32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pdks32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property pdks64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pdks64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property planlama16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("planlama16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property planlama24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("planlama24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property planlama32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("planlama32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property Product16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Product16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property Product24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Product24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property Product32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Product32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property Product48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Product48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property raf16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("raf16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property raf24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("raf24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property raf32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("raf32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property recete16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("recete16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property recete24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("recete24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property recete32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("recete32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property Refresh16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Refresh16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property Refresh24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Refresh24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property Refresh32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Refresh32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property Refresh48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Refresh48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property refreshallpivottable_16x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("refreshallpivottable_16x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property resetlayout16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("resetlayout16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property resetlayout24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("resetlayout24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property resetlayout32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("resetlayout32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property resetlayout64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("resetlayout64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property ResimYok() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ResimYok", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property route16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("route16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property route24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("route24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property route32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("route32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property route64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("route64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property satinalma16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("satinalma16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property satinalma24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("satinalma24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property satinalma32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("satinalma32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property save_16x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("save_16x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property save_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("save_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property savelayout16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("savelayout16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property savelayout24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("savelayout24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property savelayout32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("savelayout32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property savelayout64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("savelayout64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property senkronize16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("senkronize16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property senkronize24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("senkronize24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property senkronize32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("senkronize32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property senkronize64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("senkronize64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property siparis16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("siparis16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property sonkodgetir16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sonkodgetir16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property sonkodgetir24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sonkodgetir24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property sonkodgetir32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sonkodgetir32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property sonkodgetir64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sonkodgetir64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property surumnot16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("surumnot16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property surumnot24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("surumnot24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property surumnot32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("surumnot32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property surumnot64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("surumnot64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property svgbasarili() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("svgbasarili", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Public ReadOnly Property svgbasarisiz() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("svgbasarisiz", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Public ReadOnly Property svgbilgi() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("svgbilgi", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Public ReadOnly Property talep16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("talep16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property talep24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("talep24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property talep32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("talep32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property tarih16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tarih16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property teklif16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("teklif16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property teklif24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("teklif24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property teklif32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("teklif32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property Telefon16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Telefon16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property Telefon24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Telefon24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property Telefon32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Telefon32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property teslimat16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("teslimat16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property teslimat24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("teslimat24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property teslimat32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("teslimat32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property obredex_tech_gif() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("obredex_tech_gif", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property tfonai() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tfonai", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property tfonbackground() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tfonbackground", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property tfonkarsilama() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tfonkarsilama", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property tfonsistem() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tfonsistem", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property tfontech() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tfontech", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property tfontechbeyaz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tfontechbeyaz", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property tfontechbeyazyesil() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("tfontechbeyazyesil", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Public ReadOnly Property tfontechhakkinda() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tfontechhakkinda", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property tfontechico() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("tfontechico", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        Public ReadOnly Property tfontechlogo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tfontechlogo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property toplanti16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("toplanti16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property toplanticevap16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("toplanticevap16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property toplantikarar16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("toplantikarar16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property twitter_96px() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("twitter_96px", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property uncheck16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("uncheck16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property uncheck24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("uncheck24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property uncheck32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("uncheck32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property uncheck64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("uncheck64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property update() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("update", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property uretim16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("uretim16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property uretim32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("uretim32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property uretimemri16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("uretimemri16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property uretimemri24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("uretimemri24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property uretimemri32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("uretimemri32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property uretimemri64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("uretimemri64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property urun16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("urun16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property urun24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("urun24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property urun32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("urun32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property urun48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("urun48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property uyari() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("uyari", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property webrenkli16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("webrenkli16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property webrenkli24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("webrenkli24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property webrenkli32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("webrenkli32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property webrenkli64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("webrenkli64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property website_96px() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("website_96px", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property whatsapp16renkli() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("whatsapp16renkli", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property whatsapp24renkli() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("whatsapp24renkli", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property whatsapp32renkli() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("whatsapp32renkli", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property whatsapp64renkli() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("whatsapp64renkli", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property yenihizmet16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("yenihizmet16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property yenihizmet24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("yenihizmet24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property yenihizmet32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("yenihizmet32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property yenihizmet64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("yenihizmet64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property yenistok16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("yenistok16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property yenistok24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("yenistok24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property yenistok32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("yenistok32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property yenistok64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("yenistok64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property youtube_96px() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("youtube_96px", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property Ziyaret16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ziyaret16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property Ziyaret24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ziyaret24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property Ziyaret32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ziyaret32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
