Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("myMemory_Game.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property _1907_Rolls_Royce_Silver_Ghost() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1907_Rolls_Royce_Silver_Ghost", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1909_Ford_Model_T() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1909_Ford_Model_T", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1909_Opel_Coupe() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1909_Opel_Coupe", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1910_American_Underslung() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1910_American_Underslung", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1911_Daimler() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1911_Daimler", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1911_Ford_Model_T_Touring_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1911_Ford_Model_T_Touring_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1911_Marmon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1911_Marmon", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1911_Maxwell_Roadster() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1911_Maxwell_Roadster", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1911_Renault() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1911_Renault", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1912_Packard_Landaulet() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1912_Packard_Landaulet", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1912MercerRaceabout() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1912MercerRaceabout", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1912MercerRaceabout1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1912MercerRaceabout1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1913_Cadillac() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1913_Cadillac", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1913_Cadillac1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1913_Cadillac1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1914() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1914", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1928_Mercedes_Benz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1928_Mercedes-Benz", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1929_Bentley() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1929_Bentley", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bugatti() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bugatti", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Itala() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Itala", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property White() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("White", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
