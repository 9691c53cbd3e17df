Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Игра.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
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

        Friend ReadOnly Property _000022() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("000022", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2Е() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("2Е", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2И() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("2И", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2К() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("2К", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2У() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("2У", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2Я() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("2Я", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _3Б() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("3Б", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _3Д() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("3Д", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _3Ж() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("3Ж", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _3М() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("3М", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _3Ю() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("3Ю", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _454041() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("454041", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ананас_она_нас____а_мы_её_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ананас(она нас) , а мы её!", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property в() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("в", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property вилка() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("вилка", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property вышня() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("вышня", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property г() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("г", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property карандаш() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("карандаш", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property кепка() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("кепка", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property лампочка() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("лампочка", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property мяч() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("мяч", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property н() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("н", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property нар_часы() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("нар часы", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ножницы() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ножницы", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property о() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("о", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property пиз_башня() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("пиз башня", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property подсолнух() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("подсолнух", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Рисунок1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Рисунок1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property самолёт() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("самолёт", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property часы() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("часы", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ш() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ш", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property эф_башня() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("эф башня", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property яблыко() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("яблыко", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
