Namespace My.Resources
    
    '''<summary>
    '''  異なる型の文字列を検索するなどのために使用する、厳密に型指定されたリソース クラスです。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  このクラスで使用されているキャッシュされた ResourceManager インスタンスを返します。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("配送センター規模計算.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  すべてについて、現在のスレッドの CurrentUICulture プロパティをオーバーライドします
        '''  現在のスレッドの CurrentUICulture プロパティをオーバーライドします。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property A棟庇1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A棟庇1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property A棟庇2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A棟庇2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property A棟組1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A棟組1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property A棟組2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A棟組2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property B棟庇1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("B棟庇1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property B棟庇2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("B棟庇2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property B棟組1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("B棟組1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property B棟組2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("B棟組2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property PLプッシュバック棚イメージ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PLプッシュバック棚イメージ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property PL固定棚イメージ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PL固定棚イメージ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property PL固定棚仕様() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PL固定棚仕様", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property PL自動度倉庫イメージ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PL自動度倉庫イメージ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property PL荷姿() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PL荷姿", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property PL電動棚1イメージ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PL電動棚1イメージ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property PL電動棚1仕様() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PL電動棚1仕様", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property PL電動棚2イメージ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PL電動棚2イメージ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property PL電動棚2仕様() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PL電動棚2仕様", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Tera計算の概要() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tera計算の概要", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property センターフロー図() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("センターフロー図", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property バース_庇のタイプ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("バース_庇のタイプ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property フロー棚中量棚() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("フロー棚中量棚", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property メイン通路パターン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("メイン通路パターン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 一般的な出荷作業エリア2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("一般的な出荷作業エリア2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 一般的な出荷作業エリアフロー図() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("一般的な出荷作業エリアフロー図", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 作成中() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("作成中", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 作業員数計算() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("作業員数計算", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 入庫作業フロー図() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("入庫作業フロー図", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 内庇1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("内庇1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 内庇2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("内庇2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 内組1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("内組1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 内組2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("内組2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 出荷Box台車() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("出荷Box台車", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 出荷作業スペースフロー図() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("出荷作業スペースフロー図", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 出荷数と在庫数及び入荷数の関係() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("出荷数と在庫数及び入荷数の関係", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 出荷数と在庫数及び入荷数の関係1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("出荷数と在庫数及び入荷数の関係1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 天秤台車() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("天秤台車", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 建屋立面図() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("建屋立面図", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 建屋縦柱スパン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("建屋縦柱スパン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 建屋縦横比() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("建屋縦横比", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 格納機器イメージ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("格納機器イメージ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 管理者社員パート計算() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("管理者社員パート計算", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 自動倉庫イメージ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("自動倉庫イメージ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 自動倉庫外寸() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("自動倉庫外寸", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 説明１() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("説明１", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 資料無し() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("資料無し", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 非表示() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("非表示", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
