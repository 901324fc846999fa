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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Spurgear332.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property 図１() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("図１", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 図１1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("図１1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 図１C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("図１C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 図１R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("図１R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 図２() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("図２", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 図２1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("図２1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 図２２() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("図２２", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 図２平() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("図２平", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 図２平２() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("図２平２", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 図３() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("図３", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 図３２() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("図３２", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 図３２b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("図３２b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 図３b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("図３b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 図４() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("図４", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 図４b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("図４b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 図５() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("図５", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 図６() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("図６", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 図７() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("図７", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
