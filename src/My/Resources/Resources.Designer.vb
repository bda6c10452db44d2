Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  このクラスで使用されているキャッシュされた ResourceManager インスタンスを返します。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("PRJ_TsutiSakusei.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  すべてについて、現在のスレッドの CurrentUICulture プロパティをオーバーライドします
        '''  現在のスレッドの CurrentUICulture プロパティをオーバーライドします。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        '''<summary>
        '''  Ａ３ に類似したローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Ａ３() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ａ３", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  I_タイトルアイコン_通知表指導要録 に類似したローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property I_タイトルアイコン_通知表指導要録() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("I_タイトルアイコン_通知表指導要録", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  T_ヘッダー に類似したローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property T_ヘッダー() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T_ヘッダー", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  修了証 に類似したローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 修了証() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("修了証", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  学習 に類似したローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 学習() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("学習", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  学習_生活 に類似したローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 学習_生活() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("学習_生活", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  生活 に類似したローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 生活() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("生活", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  罫線0B に類似したローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 罫線0B() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("罫線0B", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  罫線0IH に類似したローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 罫線0IH() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("罫線0IH", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  罫線0IV に類似したローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 罫線0IV() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("罫線0IV", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  罫線0L に類似したローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 罫線0L() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("罫線0L", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  罫線0LbRt に類似したローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 罫線0LbRt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("罫線0LbRt", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  罫線0LtRb に類似したローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 罫線0LtRb() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("罫線0LtRb", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  罫線0R に類似したローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 罫線0R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("罫線0R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  罫線0T に類似したローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 罫線0T() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("罫線0T", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  罫線1B に類似したローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 罫線1B() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("罫線1B", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  罫線1IH に類似したローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 罫線1IH() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("罫線1IH", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  罫線1IV に類似したローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 罫線1IV() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("罫線1IV", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  罫線1L に類似したローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 罫線1L() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("罫線1L", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  罫線1LbRt に類似したローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 罫線1LbRt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("罫線1LbRt", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  罫線1LtRb に類似したローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 罫線1LtRb() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("罫線1LtRb", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  罫線1R に類似したローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 罫線1R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("罫線1R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  罫線1T に類似したローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 罫線1T() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("罫線1T", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  表紙 に類似したローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 表紙() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("表紙", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
